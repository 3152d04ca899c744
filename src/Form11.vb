Public Class Form11

    ''' <summary>
    ''' Loads every pairing exercise into the typed table. It also sets the starting button state:
    ''' Insert is on and Save is off. Button4 later reads the Save button's state as its "nothing
    ''' pending" flag.
    ''' </summary>
    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_αντιστοίχησης)
        Button1.Enabled = True
        Button2.Enabled = False
    End Sub

    ''' <summary>
    ''' Starts a new exercise. Insert and Export are disabled and Save is enabled until Button2
    ''' runs, so the form stays in "new record pending" mode.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = False

        Ασκήσεις_αντιστοίχησηςBindingSource.AddNew()
        Ασκήσεις_αντιστοίχησηςBindingSource.MoveLast() ' Under Mono, AddNew leaves the old row current.
        TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub

    ''' <summary>
    ''' Validate pushes the text box contents into the row and EndEdit commits it. UpdateAll then
    ''' writes the changes. Fill reloads the table (ClearBeforeFill is set), so the grid shows the
    ''' stored key values.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Validate()
        Ασκήσεις_αντιστοίχησηςBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Ασκήσεις_αντιστοίχησηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_αντιστοίχησης)
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = True
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub


    Private Sub Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem.Click

        Me.Validate()
        WriteFocused(Me) ' Under Mono, Validate leaves the focused box unwritten.
        Ασκήσεις_αντιστοίχησηςBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Ασκήσεις_αντιστοίχησηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_αντιστοίχησης)
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        '-----------------  εξαγωγή σε Exel------------------
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application
        Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook
        Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim misValue As Object = System.Reflection.Missing.Value

        xlWorkBook = xlApp.Workbooks.Add(misValue)
        xlWorkSheet = xlWorkBook.ActiveSheet


        ' Sheet row 1 holds the grid headers, and grid row i goes to sheet row i+2. For example,
        ' the cell at grid (0,0) lands in sheet cell (2,1). If the grid has no rows, nothing is
        ' written, not even headers.
        For i = 0 To Me.Ασκήσεις_αντιστοίχησηςDataGridView.RowCount - 1
            For j As Integer = 0 To Me.Ασκήσεις_αντιστοίχησηςDataGridView.ColumnCount - 1
                For k As Integer = 1 To Me.Ασκήσεις_αντιστοίχησηςDataGridView.Columns.Count
                    xlWorkSheet.Cells(1, k) = Me.Ασκήσεις_αντιστοίχησηςDataGridView.Columns(k - 1).HeaderText
                    xlWorkSheet.Cells(i + 2, j + 1) = Me.Ασκήσεις_αντιστοίχησηςDataGridView(j, i).Value
                Next
            Next
        Next


        Dim folderPath As String = "C:\Export Excel Filles\Fast Quiz\Pairing Exercises"
        ' CreateDirectory returns quietly when the folder already exists, so the save below always
        ' has a target folder.
        System.IO.Directory.CreateDirectory(folderPath)

        Try
            ' delete excel if it exists in the folder
            If My.Computer.FileSystem.FileExists("C:\Export Excel Filles\Fast Quiz\Pairing Exercises\Pairing Exercises.xlsx") Then
                My.Computer.FileSystem.DeleteFile("C:\Export Excel Filles\Fast Quiz\Pairing Exercises\Pairing Exercises.xlsx")
            End If
            'save excel
            xlWorkSheet.SaveAs("C:\Export Excel Filles\Fast Quiz\Pairing Exercises\Pairing Exercises.xlsx")
        Finally
            xlWorkBook.Close(False)
            xlApp.Quit()

            ' The COM references are released after Quit so that the Excel instance is not kept alive
            ' by this process.
            releaseObject(xlApp)
            releaseObject(xlWorkBook)
            releaseObject(xlWorkSheet)
        End Try


        Dim answer As MsgBoxResult
        answer = MsgBox("Export Complete!" & Environment.NewLine & "The file was saved in position C:\Export Excel Filles\Fast Quiz\Pairing Exercises\Pairing Exercises.xlsx." & Environment.NewLine & "Would you like to open this file?", MsgBoxStyle.YesNo)
        If answer = MsgBoxResult.Yes Then
            Try
                Process.Start("C:\Export Excel Filles\Fast Quiz\Pairing Exercises\Pairing Exercises.xlsx")
            Catch er As System.ComponentModel.Win32Exception ' Under Mono, no program opens a document.
                System.Windows.Forms.MessageBox.Show(er.Message)
            End Try
        End If


    End Sub
    ''' <summary>
    ''' Errors from ReleaseComObject are swallowed. Because obj is ByVal, setting it to Nothing
    ''' clears only this local copy.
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


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' An enabled Save button means an inserted exercise has not been saved yet, so closing is
        ' refused.
        If Button2.Enabled = True Then
            MsgBox("Please save new exercise!")
        Else
            Me.Close()
        End If

    End Sub
End Class
