''' <summary>
''' Issue 2's jobs: the trial gate, Trial, Activate, InsertForm's Enter and Clear, and Form1, driven
''' through the forms' default instances as the program joins them.
''' </summary>
Public Class StartPathTests

    Public Sub New()
        Ui.Run(AddressOf Ui.Fresh)
    End Sub

    ''' <summary>Shows the main form as the program's start does; returns the message boxes' texts.</summary>
    Private Shared Function StartProgram() As List(Of String)
        Return Ui.Messages(Sub() My.MyProject.Forms.ActivationForm.Show())
    End Function

    <Fact>
    Public Sub FirstStartBeginsA30DayTrial()
        Ui.Run(Sub()
                   Assert.Empty(StartProgram())
                   Dim gate As ActivationForm = Ui.Open(Of ActivationForm)()
                   Assert.Equal(Date.Today.AddDays(30), Date.Parse(gate.explbl.Text).Date)
                   Assert.True(gate.btnTrial.Enabled)
                   Assert.True(My.Settings.checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub TrialStartedTwoMonthsBackIsFinished()
        Ui.Run(Sub()
                   ' As an earlier run's first start would have saved them.
                   Dim started As Date = Date.Today.AddMonths(-2)
                   My.Settings.day = started.Day
                   My.Settings.month = started.Month
                   My.Settings.year = started.Year
                   My.Settings.checked = True
                   Dim shown As List(Of String) = StartProgram()
                   Assert.StartsWith("Your trial period is finished.", Assert.Single(shown))
                   Assert.False(Ui.Open(Of ActivationForm)().btnTrial.Enabled)
                   Assert.True(My.Settings.expire)
               End Sub)
    End Sub

    <Fact>
    Public Sub TrialOpensInsertForm()
        Ui.Run(Sub()
                   StartProgram()
                   Dim gate As ActivationForm = Ui.Open(Of ActivationForm)()
                   gate.btnTrial.PerformClick()
                   Ui.Pump()
                   Assert.True(Ui.Open(Of InsertForm)().Visible)
                   Assert.True(gate.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub ActivateRefusesBadAndUnknownKeys()
        Ui.Run(Sub()
                   StartProgram()
                   Dim gate As ActivationForm = Ui.Open(Of ActivationForm)()
                   gate.txtKey.Text = "abc"
                   Assert.Equal({"Invalid activation key"}, Ui.Messages(AddressOf gate.btnActivate.PerformClick))
                   gate.txtKey.Text = "12345"
                   Assert.Equal({"Activation was unsuccessful"}, Ui.Messages(AddressOf gate.btnActivate.PerformClick))
                   Assert.False(My.Settings.active)
                   Assert.Null(Ui.Open(Of InsertForm)())
               End Sub)
    End Sub

    <Fact>
    Public Sub EnterSavesTheDetailsAndForm1ShowsThem()
        Ui.Run(Sub()
                   My.MyProject.Forms.InsertForm.Show()
                   Ui.Pump()
                   Dim details As InsertForm = Ui.Open(Of InsertForm)()
                   details.TextBox1.Text = "1st Lyceum"
                   details.TextBox2.Text = "B2"
                   details.TextBox3.Text = "Physics"
                   details.TextBox4.Text = "K. Papas"
                   details.Button2.PerformClick()
                   Ui.Pump()
                   Dim expected As String() = {"1st Lyceum", "B2", "Physics", "K. Papas"}
                   Dim main As Form1 = Ui.Open(Of Form1)()
                   Assert.Equal(expected, {main.Label5.Text, main.Label6.Text, main.Label7.Text, main.Label8.Text})
                   Assert.True(details.IsDisposed)
                   ' What the next start reads back from the saved file.
                   My.Settings.Reload()
                   Assert.Equal(expected, {My.Settings.School, My.Settings.Classroom, My.Settings.Lesson, My.Settings.Professor})
                   Assert.True(My.Settings.Start)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheFields()
        Ui.Run(Sub()
                   My.MyProject.Forms.InsertForm.Show()
                   Ui.Pump()
                   Dim details As InsertForm = Ui.Open(Of InsertForm)()
                   For Each box As TextBox In {details.TextBox1, details.TextBox2, details.TextBox3, details.TextBox4}
                       box.Text = "x"
                   Next
                   details.Button1.PerformClick()
                   Assert.Equal({"", "", "", ""}, {details.TextBox1.Text, details.TextBox2.Text, details.TextBox3.Text, details.TextBox4.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub LaterStartGoesStraightToForm1()
        Ui.Run(Sub()
                   ' As Enter saved them on an earlier run.
                   My.Settings.School = "1st Lyceum"
                   My.Settings.Start = True
                   My.MyProject.Forms.InsertForm.Show()
                   Ui.Pump()
                   Assert.Null(Ui.Open(Of InsertForm)())
                   Assert.Equal("1st Lyceum", Ui.Open(Of Form1)().Label5.Text)
               End Sub)
    End Sub

End Class
