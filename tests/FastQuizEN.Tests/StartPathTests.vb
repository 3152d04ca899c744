Imports System.Threading

''' <summary>
''' The start jobs: the trial gate, Trial, Activate, InsertForm's Enter and Clear, and Form1, driven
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
    Public Sub EnterIsSavedForTheNextStart()
        Dim first As String() = CType(RunProgram(AddressOf FirstRun), String())
        Dim nextStart As String() = CType(RunProgram(AddressOf NextRun), String())
        Assert.Equal({first(0), "1st Lyceum", "B2", "Physics", "K. Papas"}, nextStart)
    End Sub

    ''' <summary>
    ''' Starts the built program from its own entry point in a new AppDomain with its own
    ''' FastQuizEN.exe.config, as `mono FastQuizEN.exe` does (under the test runner neither is in
    ''' use); runs the step in that domain and waits for the program to end. Returns the step's result.
    ''' </summary>
    Private Shared Function RunProgram(ByVal stepToRun As CrossAppDomainDelegate) As Object
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FastQuizEN.exe")
        Dim domain As AppDomain = AppDomain.CreateDomain("FastQuizEN", Nothing, New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, .ConfigurationFile = exe & ".config"})
        Dim program As New Thread(Sub()
                                      Try
                                          domain.ExecuteAssembly(exe)
                                      Catch ex As AppDomainUnloadedException
                                          ' A failed step ends the domain with the program still running.
                                      End Try
                                  End Sub)
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        Try
            domain.DoCallBack(stepToRun)
            Assert.True(program.Join(TimeSpan.FromSeconds(30)), "the program did not end")
            Return domain.GetData("result")
        Finally
            AppDomain.Unload(domain)
        End Try
    End Function

    ''' <summary>Clicks Run Trial; returns the trial's end date shown.</summary>
    Private Shared Function RunTrial() As String
        Return OnForm(Of ActivationForm)(Function(f)
                                             f.btnTrial.PerformClick()
                                             Return f.explbl.Text
                                         End Function)
    End Function

    ''' <summary>Run Trial, Enter with the four details, then close the main window.</summary>
    Private Shared Sub FirstRun()
        Dim trialEnd As String = RunTrial()
        OnForm(Of InsertForm)(Function(f)
                                  f.TextBox1.Text = "1st Lyceum"
                                  f.TextBox2.Text = "B2"
                                  f.TextBox3.Text = "Physics"
                                  f.TextBox4.Text = "K. Papas"
                                  f.Button2.PerformClick()
                                  Return Nothing
                              End Function)
        OnForm(Of Form1)(Function(f)
                             f.Close()
                             Return Nothing
                         End Function)
        AppDomain.CurrentDomain.SetData("result", {trialEnd})
    End Sub

    ''' <summary>The next start: the trial's end date, then Run Trial and what the main window shows.</summary>
    Private Shared Sub NextRun()
        Dim trialEnd As String = RunTrial()
        AppDomain.CurrentDomain.SetData("result", OnForm(Of Form1)(Function(f)
                                                                       Dim shown As String() = {trialEnd, f.Label5.Text, f.Label6.Text, f.Label7.Text, f.Label8.Text}
                                                                       f.Close()
                                                                       Return shown
                                                                   End Function))
    End Sub

    ''' <summary>Waits for the running program to show a form of the type, then acts on it on the program's UI thread.</summary>
    Private Shared Function OnForm(Of T As Form)(ByVal act As Func(Of T, Object)) As Object
        For i As Integer = 1 To 300
            Dim shown As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso Not f.IsDisposed)
            If shown IsNot Nothing Then Return shown.Invoke(act, shown)
            Thread.Sleep(100)
        Next
        Throw New TimeoutException(GetType(T).Name & " never showed")
    End Function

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
