''' <summary>
''' The main window: shows the school details saved by InsertForm and opens every screen.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label5.Text = My.Settings.School
        Label6.Text = My.Settings.Classroom
        Label7.Text = My.Settings.Lesson
        Label8.Text = My.Settings.Professor
    End Sub

End Class
