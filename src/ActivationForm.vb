Imports System.Net
Imports System.Net.Mail
''' <summary>
''' Decides at load whether the program opens directly, runs as a trial or is blocked, and lets the
''' user activate with a key or e-mail a request for one.
''' </summary>
Public Class ActivationForm

    ''' <summary>
    ''' These hold today's date split into parts. They are compared field by field with the trial
    ''' start date saved in My.Settings.
    ''' </summary>
    Private day As Integer
    Private month As Integer
    Private year As Integer
    Private expDay As String

    Private Sub ActivationForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        day = My.Computer.Clock.LocalTime.Day
        month = My.Computer.Clock.LocalTime.Month
        year = My.Computer.Clock.LocalTime.Year

        Dim mySecMan As New SecurityManager
        Dim MAC As Long = mySecMan.GetSerial()
        ' Maclbl and Genlbl are hidden. They carry the serial and the algorithm setting into the
        ' body of the order e-mail.
        Maclbl.Text = MAC

        Dim Gnr As String = My.Settings.algorithm
        Genlbl.Text = Gnr

        ' Once activated, every later load skips the trial logic and goes straight to InsertForm.
        If My.Settings.active Then
            InsertForm.Show()
            Me.Close()

        Else
            ' On first run, today becomes the trial start date and checked is set so this branch
            ' runs only once. expday is stored for display only; the later checks compare against
            ' day, month and year.
            If Not My.Settings.checked And Not My.Settings.expire Then

                expDay = Date.Now.AddDays(30)

                My.Settings.day = (day)
                My.Settings.month = (month)
                My.Settings.year = (year)

                My.Settings.expday = (expDay)

                My.Settings.checked = True
                explbl.Text = CType(My.Settings.expday, String)
                btnTrial.Enabled = True

            ElseIf My.Settings.checked And Not My.Settings.expire Then


                ' The trial stays valid in the same month on or after the start day, or in the
                ' following month before the start day. For example, with a start of 15 March, 20
                ' March and 14 April pass, while 15 April falls through and expires.
                If year = My.Settings.year And month = My.Settings.month And day >= My.Settings.day Then

                    explbl.Text = CType(My.Settings.expday, String)
                    btnTrial.Enabled = True

                ElseIf year = My.Settings.year And month = My.Settings.month + 1 And day < My.Settings.day Then
                    explbl.Text = CType(My.Settings.expday, String)
                    btnTrial.Enabled = True

                ElseIf year = My.Settings.year + 1 And month = 1 And My.Settings.month = 12 And day < My.Settings.day Then


                    explbl.Text = CType(My.Settings.expday, String)
                    btnTrial.Enabled = True
                Else
                    btnTrial.Enabled = False
                    ' Setting expire stops both branches above from running on later loads, so the
                    ' trial stays disabled.
                    My.Settings.expire = True
                    explbl.Text = CType(My.Settings.expday, String)
                    MsgBox("Your trial period is finished." + Environment.NewLine + "Please order an activation code.")
                End If
            End If
        End If
    End Sub

    Private Sub btnTrial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrial.Click
        ' expire is checked again here as well as through the button's Enabled state.
        If Not My.Settings.expire Then

            InsertForm.Show()
            Me.Close()
        End If
    End Sub

    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click

        Dim keyLong As Long
        ' TryParse rejects empty, non-numeric or out-of-range text before the key reaches
        ' CheckKey.
        If Not Long.TryParse(txtKey.Text, keyLong) Then
            MsgBox("Invalid activation key")
        Else

            Dim securityMng As New SecurityManager
            If securityMng.CheckKey(keyLong) Then
                MsgBox("Activation was successful")
                InsertForm.Show()

                ' Setting active makes the next load open InsertForm at once.
                My.Settings.active = True
                Me.Close()
            Else
                MsgBox("Activation was unsuccessful")
            End If
        End If
    End Sub

    Private Sub btnOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrder.Click

        ' In VB, comparing a string with Nothing also matches an empty string, so blank fields are
        ' rejected. Whitespace-only text still passes.
        If txtName.Text = Nothing Then
            MsgBox("Please enter your Name")
        ElseIf txtSurname.Text = Nothing Then
            MsgBox("Please enter your Surname")
        ElseIf txtmail.Text = Nothing Then
            MsgBox("Please enter your Email")
        Else
            Try

                Dim SmtpServer As New SmtpClient()
                Dim mail As New MailMessage()


                SmtpServer.UseDefaultCredentials = False
                SmtpServer.Credentials = New Net.NetworkCredential("sender@mailer.example", "<SMTP_PASSWORD>")
                ' Port 587 with EnableSsl upgrades the connection through STARTTLS before the
                ' credentials are sent.
                SmtpServer.Port = 587
                SmtpServer.EnableSsl = True
                SmtpServer.Host = My.Settings.SmtpHost


                mail = New MailMessage()
                mail.From = New MailAddress("sender@mailer.example")
                mail.To.Add("orders@mailer.example")
                mail.Subject = "New activation code request."
                mail.IsBodyHtml = False
                mail.Body = "GenAlgr:" + Genlbl.Text + Environment.NewLine + " MAC : " + Maclbl.Text + Environment.NewLine + " Name:" + txtName.Text + Environment.NewLine + " Surname:" + txtSurname.Text + Environment.NewLine + " email: " + txtmail.Text


                SmtpServer.Send(mail)

                MsgBox(" Your request sent." + Environment.NewLine + " Please visit: http://quizsite.example " + Environment.NewLine + "Thank you for your order. You have successfully subscribed to the list of orders. We will inform you about how to pay and we will send you a software activation code when the market research has been completed and software licensed for commercial use.")
            Catch ex As Exception
                ' Any failure, from the connection, the login or an address format, is shown to
                ' the user as the full exception text.
                MsgBox(ex.ToString())
            End Try

        End If

    End Sub

End Class
