''' <summary>
''' Saves the four text fields to user settings and sets the Start flag, so that later launches skip
''' this form: Load checks the flag and either stays visible or opens Form1 and closes itself.
''' </summary>
Public Class InsertForm

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        My.Settings.School = TextBox1.Text
        My.Settings.Classroom = TextBox2.Text
        My.Settings.Lesson = TextBox3.Text
        My.Settings.Professor = TextBox4.Text
        ' Start must be set before Save so that the next launch's Load check sees it.
        My.Settings.Start = True
        My.Settings.Save()
        Form1.Show()
        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Clear()
        TextBox2.Clear()
        TextBox3.Clear()
        TextBox4.Clear()
    End Sub

    Private Sub InsertForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Start stays false until Enter has been clicked once.
        If My.Settings.Start = False Then
            Me.Show()
        Else
            Form1.Show()
            Me.Close()
        End If
    End Sub

End Class
