''' <summary>
''' Edits the student table one record at a time through bound text boxes and a grid, and turns the
''' image, save and export buttons on and off so a new record must be saved before export or a
''' general save is offered.
''' </summary>
Public Class Form7

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearPictureWhenEmpty(PhotoPictureBox) ' Under Mono, an empty picture value leaves the old picture showing.
        ' Loads every student row. Because ClearBeforeFill is set, any earlier filtered result is
        ' replaced.
        Me.Εισαγωγή_ΜαθητώνTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών)

        ' Starting state: only Insert is active. Export and Save Any Change keep their designer
        ' state, which is enabled.
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = False


    End Sub

    Private Sub FillByStudentToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByStudentToolStripButton.Click
        Try
            ' The three search box texts are passed as they are, and any query error is only shown
            ' in a message box. Each save handler later calls Fill again, which drops this
            ' filtered view.
            Me.Εισαγωγή_ΜαθητώνTableAdapter.FillByStudent(Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών, ΕπώνυμοToolStripTextBox.Text, ΌνομαToolStripTextBox.Text, ΤάξηToolStripTextBox.Text)
            ClearWhenEmpty(Me.Εισαγωγή_ΜαθητώνBindingSource) ' Under Mono, an emptied list leaves its bound controls showing the old row.
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

        ' The chosen file is shown in the picture box, whose Image property is bound to the photo
        ' column.
        PhotoPictureBox.ImageLocation = OpenFileDialog1.FileName

    End Sub

    ''' <summary>
    ''' Under Mono the picture loads in the background and the binding never takes it from the picture
    ''' box on its own, so it is written into the row once loaded.
    ''' </summary>
    Private Sub PictureBox_LoadCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles PhotoPictureBox.LoadCompleted
        CType(sender, PictureBox).DataBindings("Image").WriteValue()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.Validate()

        Button1.Enabled = True
        Εισαγωγή_ΜαθητώνBindingSource.AddNew()
        Εισαγωγή_ΜαθητώνBindingSource.MoveLast() ' Under Mono, AddNew leaves the old row current.

        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

        ' Export and Save Any Change are locked until Button3 stores the new row.
        Button2.Enabled = False
        Button3.Enabled = True
        Button4.Enabled = False
        Button5.Enabled = False

        ' Puts the caret in the ID box.
        Me.Κωδικός_μαθητήTextBox.Focus()

    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        ' In Visual Basic, a string compared with Nothing also matches an empty string, so a blank
        ' ID shows the prompt.
        If Κωδικός_μαθητήTextBox.Text = Nothing Then

            MsgBox("Please enter ID Student!")

        Else

            Me.Validate()
            Me.Εισαγωγή_ΜαθητώνBindingSource.EndEdit()
            ' Insert, update and delete order comes from the designer's TableAdapterManager
            ' setting.
            Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
            Me.Εισαγωγή_ΜαθητώνTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών)

            Button1.Enabled = False
            Button2.Enabled = True
            Button3.Enabled = False
            Button4.Enabled = True
            Button5.Enabled = True

        End If

    End Sub

    Private Sub Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.Click
        Me.Validate()
        WriteFocused(Me) ' Under Mono, Validate leaves the focused box unwritten.
        Me.Εισαγωγή_ΜαθητώνBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Εισαγωγή_ΜαθητώνTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών)


    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Validate()
        Me.Εισαγωγή_ΜαθητώνBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

        Me.Εισαγωγή_ΜαθητώνTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών)


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim excel As New Microsoft.Office.Interop.Excel.Application
        Dim wBook As Microsoft.Office.Interop.Excel.Workbook
        Dim wSheet As Microsoft.Office.Interop.Excel.Worksheet

        wBook = excel.Workbooks.Add()
        wSheet = wBook.ActiveSheet()

        Dim colIndex As Integer = 0
        Dim rowIndex As Integer = 0

        ' The grid's RowCount also counts the blank new-row line when user adds are allowed, which
        ' is the default.
        For rowIndex = 0 To Εισαγωγή_ΜαθητώνDataGridView.RowCount - 1

            For colIndex = 0 To Εισαγωγή_ΜαθητώνDataGridView.ColumnCount - 1

                For i = 1 To Εισαγωγή_ΜαθητώνDataGridView.Columns.Count
                    wSheet.Cells(1, i) = Εισαγωγή_ΜαθητώνDataGridView.Columns(i - 1).HeaderText
                    ' Headers go in sheet row 1 and data is offset by one row, so grid cell
                    ' (column 0, row 0) lands in sheet cell (2, 1).
                    wSheet.Cells(rowIndex + 2, colIndex + 1) = Εισαγωγή_ΜαθητώνDataGridView(colIndex, rowIndex).Value
                Next

            Next
        Next


        Try
            System.IO.Directory.CreateDirectory("C:\Export Excel Filles\Fast Quiz\Students Entry")
            ' An existing file is removed first, so SaveAs writes a new file instead of finding one
            ' already there.
            If FileIO.FileSystem.FileExists("C:\Export Excel Filles\Fast Quiz\Students Entry\Students Entry.xlsx") Then
                FileIO.FileSystem.DeleteFile("C:\Export Excel Filles\Fast Quiz\Students Entry\Students Entry.xlsx")
            End If

            wSheet.SaveAs("C:\Export Excel Filles\Fast Quiz\Students Entry\Students Entry.xlsx")
        Finally
            wBook.Close(False)
            excel.Quit()

            releaseObject(excel)
            releaseObject(wBook)
            releaseObject(wSheet)
        End Try

        Dim result As MsgBoxResult = MsgBox("Export Complete!" & System.Environment.NewLine & _
                                            "The file was saved in position C:\Export Excel Filles\Fast Quiz\Students Entry\Students Entry.xlsx" & System.Environment.NewLine & _
                                            "Would you like to open this file?",  _
                                            MsgBoxStyle.YesNo)
        If result = MsgBoxResult.Yes Then
            ' Opens the file with whatever program Windows associates with .xlsx.
            Try
                System.Diagnostics.Process.Start("C:\Export Excel Filles\Fast Quiz\Students Entry\Students Entry.xlsx")
            Catch er As System.ComponentModel.Win32Exception ' Under Mono, no program opens a document.
                System.Windows.Forms.MessageBox.Show(er.Message)
            End Try
        End If

    End Sub

    Private Sub releaseObject(ByVal obj As Object)
        Try
            ' Exceptions are swallowed, and the Finally block forces a collection whether or not
            ' the release succeeded.
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

End Class
