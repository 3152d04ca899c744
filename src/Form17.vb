''' <summary>
''' Button6 and Button7 are never enabled together after load: starting an exercise disables Button6
''' until Button7 saves it, and Button5 refuses to close while Button7 is enabled.
''' </summary>
Public Class Form17
    Private Sub Form17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearPictureWhenEmpty(Φωτο1PictureBox, Φωτο2PictureBox, Φωτο3PictureBox, Φωτο4PictureBox) ' Under Mono, an empty picture value leaves the old picture showing.
        ' ClearBeforeFill is set, so this load replaces any rows already in the table.
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_Φωτοκουίζ_1)
        Button6.Enabled = True
        Button7.Enabled = False
        ' Scrolls the maximized, auto-scrolling form back to its top-left corner.
        Me.AutoScrollPosition = New Point(0, 0)
        Me.ActiveControl = ΕνότηταTextBox
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Validate pushes the focused control's pending edit into the current row before the
        ' current row changes.
        Me.Validate()
        ' AddNew appends a blank row and makes it current, so the bound text boxes and pictures
        ' now edit it.
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.AddNew()
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.MoveLast() ' Under Mono, AddNew leaves the old row current.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Button6.Enabled = False
        Button7.Enabled = True
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Validate()
        ' EndEdit commits the row begun in Button6_Click, so UpdateAll also writes the row still
        ' being edited.
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' Refilling reloads the table as it is now stored in the database.
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_Φωτοκουίζ_1)
        Button6.Enabled = True
        Button7.Enabled = False
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub
    ''' <summary>
    ''' Saves like Button7, and resets the Button6 and Button7 states as it does.
    ''' </summary>
    Private Sub Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.Click
        Me.Validate()
        WriteFocused(Me) ' Under Mono, Validate leaves the focused box unwritten.
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_Φωτοκουίζ_1)
        Button6.Enabled = True
        Button7.Enabled = False

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The picture changes only in the FileOk handler, so cancelling the dialog leaves it as it
        ' was.
        OpenFileDialog1.ShowDialog()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OpenFileDialog2.ShowDialog()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OpenFileDialog3.ShowDialog()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        OpenFileDialog4.ShowDialog()
    End Sub
    ''' <summary>
    ''' ImageLocation loads the selected file into the bound picture box.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Φωτο1PictureBox.ImageLocation = Me.OpenFileDialog1.FileName
    End Sub
    Private Sub OpenFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        Φωτο2PictureBox.ImageLocation = Me.OpenFileDialog2.FileName
    End Sub
    Private Sub OpenFileDialog3_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog3.FileOk
        Φωτο3PictureBox.ImageLocation = Me.OpenFileDialog3.FileName
    End Sub
    Private Sub OpenFileDialog4_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog4.FileOk
        Φωτο4PictureBox.ImageLocation = Me.OpenFileDialog4.FileName
    End Sub

    ''' <summary>
    ''' Under Mono the picture loads in the background and the binding never takes it from the picture
    ''' box on its own, so it is written into the row once loaded.
    ''' </summary>
    Private Sub PictureBox_LoadCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles Φωτο1PictureBox.LoadCompleted, Φωτο2PictureBox.LoadCompleted, Φωτο3PictureBox.LoadCompleted, Φωτο4PictureBox.LoadCompleted
        CType(sender, PictureBox).DataBindings("Image").WriteValue()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Button7 is enabled only between starting a new exercise and saving it.
        If Button7.Enabled Then
            MsgBox("Please save new exercise!")
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Under Mono an image cell can't paint a row without a picture and throws; it shows no image.
    ''' </summary>
    Private Sub Ασκήσεις_Φωτοκουίζ_1DataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles Ασκήσεις_Φωτοκουίζ_1DataGridView.CellFormatting
        If e.Value Is DBNull.Value Then
            e.Value = Nothing
            e.FormattingApplied = True
        End If
    End Sub

End Class
