''' <summary>
''' Loads the exam-entry table into the typed DataSet when the form opens, and the text boxes, grid
''' and navigator all edit its rows through one shared BindingSource. Button1 adds a row, and
''' Button2 or the navigator's save button commits edits through TableAdapterManager and then
''' reloads the table. Button1 and Button2 take turns being enabled, so only one new entry is open
''' at a time. Button3 reads Button2's state to refuse closing while an entry is unsaved. Button4
''' copies the grid into a new Excel workbook at a fixed path.
''' </summary>
Public Class Form8

    Private Sub Form8_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Εισαγωγή_εξέτασηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_εξέτασης)
        Button1.Enabled = True
        ' Save starts disabled because there is no new entry to save until Button1 is pressed.
        Button2.Enabled = False
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        Button1.Enabled = False
        Button2.Enabled = True
        ' The new row becomes current, so every bound text box now edits it.
        Me.Εισαγωγή_εξέτασηςBindingSource.AddNew()
        Me.Εισαγωγή_εξέτασηςBindingSource.MoveLast() ' Under Mono, AddNew leaves the old row current.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Κωδικός_μαθητήTextBox.Focus()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' A student ID is required before writing.
        If Κωδικός_μαθητήTextBox.Text = Nothing Then
            MsgBox("Please enter ID Student!")
        Else
            Me.Validate()
            ' EndEdit commits the pending row edit to the DataTable, so UpdateAll sees it.
            Me.Εισαγωγή_εξέτασηςBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
            ' Refilling replaces rows with database values, so an auto-assigned exam ID shows up
            ' in the grid.
            Me.Εισαγωγή_εξέτασηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_εξέτασης)
            Button1.Enabled = True
            Button2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Performs the same save as Button2, including resetting the button states.
    ''' </summary>
    Private Sub Εισαγωγή_εξέτασηςBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles Εισαγωγή_εξέτασηςBindingNavigatorSaveItem.Click
        If Κωδικός_μαθητήTextBox.Text = Nothing Then
            MsgBox("Please enter ID Student!")
        Else
            Me.Validate()
            WriteFocused(Me) ' Under Mono, Validate leaves the focused box unwritten.
            Me.Εισαγωγή_εξέτασηςBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
            Me.Εισαγωγή_εξέτασηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_εξέτασης)
            Button1.Enabled = True
            Button2.Enabled = False
        End If
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim MissVal = System.Reflection.Missing.Value
        Dim excelApp = New Microsoft.Office.Interop.Excel.Application
        Dim excelBook = excelApp.Workbooks.Add(MissVal)
        Dim excelWorksheet = CType(excelBook.ActiveSheet, Microsoft.Office.Interop.Excel.Worksheet)
        Dim Ri As Integer
        Dim Ci As Integer
        ' Grid indexes start at 0 and sheet cells at 1, with row 1 kept for headers, so grid cell
        ' (Ci=0, Ri=0) lands in Cells(2, 1).
        For Ri = 0 To Εισαγωγή_εξέτασηςDataGridView.RowCount - 1
            For Ci = 0 To Εισαγωγή_εξέτασηςDataGridView.ColumnCount - 1
                For i As Integer = 1 To Εισαγωγή_εξέτασηςDataGridView.Columns.Count
                    excelWorksheet.Cells(1, i) = Εισαγωγή_εξέτασηςDataGridView.Columns(i - 1).HeaderText
                    excelWorksheet.Cells(Ri + 2, Ci + 1) = Εισαγωγή_εξέτασηςDataGridView.Item(Ci, Ri).Value
                Next
            Next
        Next
        Try
            ' CreateDirectory does nothing when the folder already exists.
            IO.Directory.CreateDirectory("C:\Export Excel Filles\Fast Quiz\Exams Entry")
            ' Any earlier export at this fixed path is removed before saving.
            If FileIO.FileSystem.FileExists("C:\Export Excel Filles\Fast Quiz\Exams Entry\Exams Entry.xlsx") = True Then FileIO.FileSystem.DeleteFile("C:\Export Excel Filles\Fast Quiz\Exams Entry\Exams Entry.xlsx")
            excelWorksheet.SaveAs("C:\Export Excel Filles\Fast Quiz\Exams Entry\Exams Entry.xlsx")
        Finally
            excelBook.Close(False)
            excelApp.Quit()
            releaseObject(excelApp)
            releaseObject(excelBook)
            releaseObject(excelWorksheet)
        End Try
        Dim result As MsgBoxResult = MsgBox("Export Complete!" & Environment.NewLine & "The file was saved in position C:\Export Excel Filles\Fast Quiz\Exams Entry\Exams Entry.xlsx" & Environment.NewLine & "Would you like to open this file?", MsgBoxStyle.YesNo)
        If result = MsgBoxResult.Yes Then
            Try
                System.Diagnostics.Process.Start("C:\Export Excel Filles\Fast Quiz\Exams Entry\Exams Entry.xlsx")
            Catch er As System.ComponentModel.Win32Exception ' Under Mono, no program opens a document.
                System.Windows.Forms.MessageBox.Show(er.Message)
            End Try
        End If
    End Sub
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            ' Runs whether or not the release succeeded.
            GC.Collect()
        End Try
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' An enabled Save button marks an entry added with Button1 but not yet saved.
        If Button2.Enabled = True Then
            MsgBox("Please save new entry!")
        Else
            Me.Close()
        End If
    End Sub

End Class
