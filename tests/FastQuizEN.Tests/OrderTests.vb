Imports System.Diagnostics
Imports System.IO
Imports System.Threading

''' <summary>
''' The order job: ActivationForm's Order button e-mails a request for an activation code. Each
''' test starts the SMTP stand-in (stubs/SmtpStandIn) on 127.0.0.1:587, points the SmtpHost
''' setting at this machine, and stops the stand-in at the end.
''' </summary>
Public Class OrderTests
    Implements IDisposable

    ' Under HOME, which run-tests.sh makes fresh for each run.
    Private Shared ReadOnly folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "smtp-standin")
    Private Shared certificate As String
    Private ReadOnly mail As String = Path.Combine(folder, Path.GetRandomFileName())
    Private ReadOnly standIn As Process

    Public Sub New()
        If certificate Is Nothing Then certificate = MakeCertificate()
        Dim listening As New ManualResetEventSlim()
        standIn = New Process With {.StartInfo = New ProcessStartInfo("mono",
            String.Format("""{0}"" ""{1}"" ""{2}""", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SmtpStandIn.exe"), certificate, mail)) With
            {.UseShellExecute = False, .RedirectStandardOutput = True}}
        AddHandler standIn.OutputDataReceived, Sub(s, e) If e.Data IsNot Nothing AndAlso e.Data.StartsWith("Listening") Then listening.Set()
        standIn.Start()
        standIn.BeginOutputReadLine()
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do Until listening.Wait(100)
            If standIn.HasExited OrElse Date.Now > deadline Then
                StopStandIn()
                Throw New InvalidOperationException("The SMTP stand-in did not start (port 587 taken, or not root?)")
            End If
        Loop
        Ui.Run(Sub()
                   Ui.Fresh()
                   ' The setting the Order button takes its mail host from, pointed at this machine.
                   ' (In the xunit runner Mono reads application settings from no config file of
                   ' the tests, so the test sets it; Fresh puts it back for the next test.)
                   My.Settings("SmtpHost") = "localhost"
               End Sub)
    End Sub

    Private Sub StopStandIn()
        If Not standIn.HasExited Then standIn.Kill()
        standIn.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopStandIn()
        standIn.Dispose()
    End Sub

    ''' <summary>
    ''' A self-signed localhost certificate as stubs/SmtpStandIn/start.sh makes it: the stand-in
    ''' loads the .pfx, and cert-sync trusts the .pem for Mono in this HOME, as SmtpClient checks it.
    ''' </summary>
    Private Shared Function MakeCertificate() As String
        Directory.CreateDirectory(folder)
        Dim pem As String = Path.Combine(folder, "cert.pem")
        Dim key As String = Path.Combine(folder, "key.pem")
        Dim pfx As String = Path.Combine(folder, "cert.pfx")
        Tool("openssl", String.Format("req -x509 -newkey rsa:2048 -nodes -days 2 -subj /CN=localhost -addext subjectAltName=DNS:localhost -keyout ""{0}"" -out ""{1}""", key, pem))
        Tool("openssl", String.Format("pkcs12 -export -in ""{0}"" -inkey ""{1}"" -out ""{2}"" -passout pass: -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1", pem, key, pfx))
        Tool("cert-sync", String.Format("--quiet --user ""{0}""", pem))
        Return pfx
    End Function

    Private Shared Sub Tool(ByVal file As String, ByVal arguments As String)
        Using p As Process = Process.Start(New ProcessStartInfo(file, arguments) With {.UseShellExecute = False, .RedirectStandardError = True})
            Dim errors As String = p.StandardError.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException(file & " " & arguments & " failed: " & errors)
        End Using
    End Sub

    ''' <summary>Starts the program as it starts (the first start, in the trial) and fills the order fields.</summary>
    Private Shared Function OrderForm(ByVal name As String) As ActivationForm
        Assert.Empty(Ui.Messages(Sub() My.MyProject.Forms.ActivationForm.Show()))
        Dim gate As ActivationForm = Ui.Open(Of ActivationForm)()
        gate.txtName.Text = name
        gate.txtSurname.Text = "Papadopoulou"
        gate.txtmail.Text = "maria@school.example"
        Return gate
    End Function

    <Fact>
    Public Sub OrderSendsTheRequest()
        Ui.Run(Sub()
                   My.Settings.algorithm = "GA-17"
                   Dim gate As ActivationForm = OrderForm("Maria")
                   Assert.StartsWith(" Your request sent.", Assert.Single(Ui.Messages(AddressOf gate.btnOrder.PerformClick)))
               End Sub)
        Dim message As String = File.ReadAllText(Assert.Single(Directory.GetFiles(mail)))
        Assert.Contains("Subject: New activation code request.", message)
        For Each part As String In {"Name:Maria", "Surname:Papadopoulou", "email: maria@school.example", "GenAlgr:GA-17", "MAC : " & New SecurityManager().GetSerial()}
            Assert.Contains(part, message)
        Next
    End Sub

    <Fact>
    Public Sub OrderWithoutNameAsksForItAndSendsNothing()
        Ui.Run(Sub()
                   Dim gate As ActivationForm = OrderForm("")
                   Assert.Equal({"Please enter your Name"}, Ui.Messages(AddressOf gate.btnOrder.PerformClick))
               End Sub)
        Assert.Empty(Directory.GetFiles(mail))
    End Sub

    <Fact>
    Public Sub OrderWithTheMailServerStoppedShowsTheException()
        StopStandIn()
        Ui.Run(Sub()
                   Dim gate As ActivationForm = OrderForm("Maria")
                   Assert.Contains("SmtpException", Assert.Single(Ui.Messages(AddressOf gate.btnOrder.PerformClick)))
               End Sub)
    End Sub

End Class
