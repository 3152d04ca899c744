''' <summary>
''' Loads the fill-in-the-blank exercise table into the typed DataSet when the form opens, and the
''' text boxes, grid and navigator all edit that one shared table. An edit is driven by the enabled
''' state of the buttons. Button1 adds a row and locks insert and export. Button2 saves, reloads and
''' unlocks them. Exit reads Button2's state to refuse closing while an inserted exercise is
''' unsaved. Button3 copies the grid into a new Excel sheet, saves it at a fixed path, releases the
''' COM objects and offers to open the file.
''' </summary>
Public Class Form15

    Private Sub Form15_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The adapter has ClearBeforeFill set, so each Fill replaces the table's rows rather than
        ' appending to them.
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_συμπλήρωσης_κενού)
        Button1.Enabled = True
        ' Button2 starts disabled, so Exit is allowed until an insert begins.
        Button2.Enabled = False
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Validate()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.AddNew()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.MoveLast() ' Under Mono, AddNew leaves the old row current.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Button1.Enabled = False
        Button2.Enabled = True
        ' Export stays off until Button2 has saved the pending row.
        Button3.Enabled = False
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Validate()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' Reloading shows the rows as stored after the save.
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_συμπλήρωσης_κενού)
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = True
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub
    Private Sub Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.Click
        Me.Validate()
        WriteFocused(Me) ' Under Mono, Validate leaves the focused box unwritten.
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_συμπλήρωσης_κενού)
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = True
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim misValue As Object = System.Reflection.Missing.Value
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application
        Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook
        Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
        Try
            xlWorkBook = xlApp.Workbooks.Add(misValue)
            xlWorkSheet = xlWorkBook.ActiveSheet
            ' Excel cells are 1-based and row 1 holds headers, so grid cell (column 2, row 0) goes to
            ' sheet cell (2, 3). With zero rows the loops never run and even the headers are not
            ' written.
            For i = 0 To Ασκήσεις_συμπλήρωσης_κενούDataGridView.RowCount - 1
                For j = 0 To Ασκήσεις_συμπλήρωσης_κενούDataGridView.ColumnCount - 1
                    For k As Integer = 1 To Ασκήσεις_συμπλήρωσης_κενούDataGridView.Columns.Count
                        xlWorkSheet.Cells(1, k) = Ασκήσεις_συμπλήρωσης_κενούDataGridView.Columns(k - 1).HeaderText
                        xlWorkSheet.Cells(i + 2, j + 1) = Ασκήσεις_συμπλήρωσης_κενούDataGridView(j, i).Value
                    Next
                Next
            Next
            System.IO.Directory.CreateDirectory("C:\Export Excel Filles\Fast Quiz\Word Completion Exercise")
            ' Deleting any earlier file first lets SaveAs write a fresh file at the same fixed path
            ' each time.
            If (FileIO.FileSystem.FileExists("C:\Export Excel Filles\Fast Quiz\Word Completion Exercise\Word Completion Exercise.xlsx")) Then
                FileIO.FileSystem.DeleteFile("C:\Export Excel Filles\Fast Quiz\Word Completion Exercise\Word Completion Exercise.xlsx")
            End If
            xlWorkSheet.SaveAs("C:\Export Excel Filles\Fast Quiz\Word Completion Exercise\Word Completion Exercise.xlsx")
        Finally
            If xlWorkBook IsNot Nothing Then xlWorkBook.Close(False)
            xlApp.Quit()
            ' Each workbook, sheet and application wrapper is released so Excel can exit.
            releaseObject(xlApp)
            releaseObject(xlWorkBook)
            releaseObject(xlWorkSheet)
        End Try
        Dim response As Microsoft.VisualBasic.MsgBoxResult
        response = MsgBox("Export Complete!" & System.Environment.NewLine & "The file was saved in position C:\Export Excel Filles\Fast Quiz\Word Completion Exercise\Word Completion Exercise.xlsx" & System.Environment.NewLine & "Would you like to open this file?", MsgBoxStyle.YesNo)
        If response = vbYes Then
            Try
                System.Diagnostics.Process.Start("C:\Export Excel Filles\Fast Quiz\Word Completion Exercise\Word Completion Exercise.xlsx")
            Catch er As System.ComponentModel.Win32Exception ' Under Mono, no program opens a document.
                System.Windows.Forms.MessageBox.Show(er.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Setting obj to Nothing only clears this ByVal copy. Any error from ReleaseComObject is
    ''' swallowed, and a collection always runs.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' An enabled Button2 means an exercise was inserted but not yet saved through it.
        If Button2.Enabled Then
            MsgBox("Please save new exercise!")
        Else
            Me.Close()
        End If
    End Sub
End Class
