Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs a timed multiple-choice exam over four questions with four choices each, drawing the
    ''' question rows from a section and group filter and storing each student's result as a new
    ''' exam record. Button1 adds a blank record and unlocks Button2. Button2 checks the student
    ''' fields and that every question has an answer, then scores and saves the record and shows the
    ''' answer-key checkboxes. Button2 is then disabled and Button1 re-enabled, so new records and
    ''' submissions alternate. The countdown shares xrm with Label2 (the time shown) and Label3 (the
    ''' start time), which the time buttons and Timer1 read and write.
    ''' </summary>
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Επιλογή_σωστούLabel2 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel2 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_1Label2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_2Label2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_4Label2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_3Label2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_1αLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_1βLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_1γLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_1δLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2αLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2βLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2γLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2δLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3αLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3βLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3γLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3δLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4αLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4βLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4γLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4δLabel2 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel3 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel3 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel1 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel1 As System.Windows.Forms.Label
    Dim xrm As String
    Dim eps1, eps2, eps3, eps4, sumeps As Integer

    ''' <summary>
    ''' Loads both tables, hides the answer key and the copied section and group labels, and locks
    ''' submission until Button1 has added a record.
    ''' </summary>
    Private Sub Form12_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Εισαγωγή_εξέτασηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_εξέτασης)
        Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_επιλογής_του_σωστού)

        Έλεγχος_1αCheckBox.Visible = False
        Έλεγχος_1βCheckBox.Visible = False
        Έλεγχος_1γCheckBox.Visible = False
        Έλεγχος_1δCheckBox.Visible = False


        Έλεγχος_2αCheckBox.Visible = False
        Έλεγχος_2βCheckBox.Visible = False
        Έλεγχος_2γCheckBox.Visible = False
        Έλεγχος_2δCheckBox.Visible = False

        Έλεγχος_3αCheckBox.Visible = False
        Έλεγχος_3βCheckBox.Visible = False
        Έλεγχος_3γCheckBox.Visible = False
        Έλεγχος_3δCheckBox.Visible = False

        Έλεγχος_4αCheckBox.Visible = False
        Έλεγχος_4βCheckBox.Visible = False
        Έλεγχος_4γCheckBox.Visible = False
        Έλεγχος_4δCheckBox.Visible = False


        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False

        Button2.Enabled = False

        ' Sets the default start time to 120 seconds. Label3 keeps the start value, and xrm and
        ' Label2 carry the running count.
        Label3.Text = 120
        xrm = Label3.Text
        Label2.Text = xrm
    End Sub


    Private Sub Επιλογή_ενότητας_ομάδαςToolStripButton_Click_1(sender As System.Object, e As System.EventArgs) Handles Επιλογή_ενότητας_ομάδαςToolStripButton.Click
        Try
            ' Runs the parameterised query with the toolbar text boxes as section and group. If it
            ' fails, only the message is shown, and the reset below still runs on whatever rows
            ' the table holds.
            Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter.Επιλογή_ενότητας_ομάδας(Me._MyDatabase_2DataSet.Ασκήσεις_επιλογής_του_σωστού, ΕνότηταToolStripTextBox.Text, ΟμάδαToolStripTextBox.Text)
            ClearWhenEmpty(Me.Ασκήσεις_επιλογής_του_σωστούBindingSource) ' Under Mono, an emptied list leaves its bound controls showing the old row.
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

        Έλεγχος_1αCheckBox.Visible = False
        Έλεγχος_1βCheckBox.Visible = False
        Έλεγχος_1γCheckBox.Visible = False
        Έλεγχος_1δCheckBox.Visible = False


        Έλεγχος_2αCheckBox.Visible = False
        Έλεγχος_2βCheckBox.Visible = False
        Έλεγχος_2γCheckBox.Visible = False
        Έλεγχος_2δCheckBox.Visible = False

        Έλεγχος_3αCheckBox.Visible = False
        Έλεγχος_3βCheckBox.Visible = False
        Έλεγχος_3γCheckBox.Visible = False
        Έλεγχος_3δCheckBox.Visible = False

        Έλεγχος_4αCheckBox.Visible = False
        Έλεγχος_4βCheckBox.Visible = False
        Έλεγχος_4γCheckBox.Visible = False
        Έλεγχος_4δCheckBox.Visible = False

        ' Clears every choice so the newly filtered questions start unanswered. Each group of four
        ' radio buttons belongs to one question, in order.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False

        RadioButton5.Checked = False
        RadioButton6.Checked = False
        RadioButton7.Checked = False
        RadioButton8.Checked = False

        RadioButton9.Checked = False
        RadioButton10.Checked = False
        RadioButton11.Checked = False
        RadioButton12.Checked = False

        RadioButton13.Checked = False
        RadioButton14.Checked = False
        RadioButton15.Checked = False
        RadioButton16.Checked = False


        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False

    End Sub

    ''' <summary>
    ''' Starts a new attempt: ends validation, adds a blank exam row through the binding source, and
    ''' writes pending changes. It then resets the screen the same way the filter button does.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        ' AddNew makes the blank row current, so the student and result fields edit this new
        ' record until Button2 saves it.
        Me.Εισαγωγή_εξέτασηςBindingSource.AddNew()
        Me.Εισαγωγή_εξέτασηςBindingSource.MoveLast() ' Under Mono, AddNew leaves the old row current.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

        ' Button2 can submit only after a record exists. Button1 stays off until Button2 finishes,
        ' which keeps one submission per added record.
        Button2.Enabled = True

        Έλεγχος_1αCheckBox.Visible = False
        Έλεγχος_1βCheckBox.Visible = False
        Έλεγχος_1γCheckBox.Visible = False
        Έλεγχος_1δCheckBox.Visible = False


        Έλεγχος_2αCheckBox.Visible = False
        Έλεγχος_2βCheckBox.Visible = False
        Έλεγχος_2γCheckBox.Visible = False
        Έλεγχος_2δCheckBox.Visible = False

        Έλεγχος_3αCheckBox.Visible = False
        Έλεγχος_3βCheckBox.Visible = False
        Έλεγχος_3γCheckBox.Visible = False
        Έλεγχος_3δCheckBox.Visible = False

        Έλεγχος_4αCheckBox.Visible = False
        Έλεγχος_4βCheckBox.Visible = False
        Έλεγχος_4γCheckBox.Visible = False
        Έλεγχος_4δCheckBox.Visible = False

        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False

        RadioButton5.Checked = False
        RadioButton6.Checked = False
        RadioButton7.Checked = False
        RadioButton8.Checked = False

        RadioButton9.Checked = False
        RadioButton10.Checked = False
        RadioButton11.Checked = False
        RadioButton12.Checked = False

        RadioButton13.Checked = False
        RadioButton14.Checked = False
        RadioButton15.Checked = False
        RadioButton16.Checked = False

        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False

        Button1.Enabled = False
        ' Scrolls back to the top so the student fields are in view.
        Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        ' The checks run in order and stop at the first failure, so only one message shows per
        ' click and nothing is scored or saved until all pass.
        If String.IsNullOrEmpty(Κωδικός_μαθητήTextBox.Text) = True Then
            MsgBox("Please enter ID student!")
        Else
            If String.IsNullOrEmpty(ΕπώνυμοTextBox.Text) = True Then
                MsgBox("Please enter Surname student!")
            Else
                If String.IsNullOrEmpty(ΌνομαTextBox.Text) = True Then
                    MsgBox("Please enter Name student!")
                Else
                    If RadioButton1.Checked = False And RadioButton2.Checked = False And RadioButton3.Checked = False And RadioButton4.Checked = False Then
                        MessageBox.Show("Please select a answer in first question!")
                    Else
                        If RadioButton5.Checked = False And RadioButton6.Checked = False And RadioButton7.Checked = False And RadioButton8.Checked = False Then
                            MessageBox.Show("Please select a answer in second question!")
                        Else
                            If RadioButton9.Checked = False And RadioButton10.Checked = False And RadioButton11.Checked = False And RadioButton12.Checked = False Then
                                MessageBox.Show("Please select a answer in third question!")
                            Else
                                If RadioButton13.Checked = False And RadioButton14.Checked = False And RadioButton15.Checked = False And RadioButton16.Checked = False Then
                                    MessageBox.Show("Please select a answer in fourth question!")
                                Else

                                    ' A question earns 25 only when the selected radio button's
                                    ' matching key checkbox is checked; otherwise it earns 0. For
                                    ' example, RadioButton2 selected with Έλεγχος_1βCheckBox
                                    ' checked gives eps1 = 25, but RadioButton2 with only
                                    ' Έλεγχος_1αCheckBox checked gives 0.
                                    If RadioButton1.Checked = True And Έλεγχος_1αCheckBox.Checked = True Then eps1 = 25 Else If RadioButton2.Checked = True And Έλεγχος_1βCheckBox.Checked = True Then eps1 = 25 Else If RadioButton3.Checked = True And Έλεγχος_1γCheckBox.Checked = True Then eps1 = 25 Else If RadioButton4.Checked = True And Έλεγχος_1δCheckBox.Checked = True Then eps1 = 25 Else eps1 = 0
                                    If RadioButton5.Checked = True And Έλεγχος_2αCheckBox.Checked = True Then eps2 = 25 Else If RadioButton6.Checked = True And Έλεγχος_2βCheckBox.Checked = True Then eps2 = 25 Else If RadioButton7.Checked = True And Έλεγχος_2γCheckBox.Checked = True Then eps2 = 25 Else If RadioButton8.Checked = True And Έλεγχος_2δCheckBox.Checked = True Then eps2 = 25 Else eps2 = 0
                                    If RadioButton9.Checked = True And Έλεγχος_3αCheckBox.Checked = True Then eps3 = 25 Else If RadioButton10.Checked = True And Έλεγχος_3βCheckBox.Checked = True Then eps3 = 25 Else If RadioButton11.Checked = True And Έλεγχος_3γCheckBox.Checked = True Then eps3 = 25 Else If RadioButton12.Checked = True And Έλεγχος_3δCheckBox.Checked = True Then eps3 = 25 Else eps3 = 0
                                    If RadioButton13.Checked = True And Έλεγχος_4αCheckBox.Checked = True Then eps4 = 25 Else If RadioButton14.Checked = True And Έλεγχος_4βCheckBox.Checked = True Then eps4 = 25 Else If RadioButton15.Checked = True And Έλεγχος_4γCheckBox.Checked = True Then eps4 = 25 Else If RadioButton16.Checked = True And Έλεγχος_4δCheckBox.Checked = True Then eps4 = 25 Else eps4 = 0
                                    ' The total is 0, 25, 50, 75 or 100. Two correct answers give
                                    ' 25 + 0 + 25 + 0 = 50.
                                    sumeps = eps1 + eps2 + eps3 + eps4

                                    Επιλογή_σωστούLabel2.Text = sumeps
                                    ΕνότηταLabel3.Text = ΕνότηταLabel2.Text
                                    ΟμάδαLabel3.Text = ΟμάδαLabel2.Text
                                    Επιλογή_σωστούLabel2.DataBindings("Text").WriteValue() ' Under Mono, EndEdit doesn't pull a Label's value into the row.
                                    ΕνότηταLabel3.DataBindings("Text").WriteValue()
                                    ΟμάδαLabel3.DataBindings("Text").WriteValue()

                                    ' Runs after the score and the section and group copies are
                                    ' set in their labels. Validate and EndEdit commit the current
                                    ' record's edits so that UpdateAll writes the finished row.
                                    Me.Validate()
                                    Me.Εισαγωγή_εξέτασηςBindingSource.EndEdit()
                                    Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

                                    ' Stops a second submission of the same record. It also lets
                                    ' Button7 close the form.
                                    Button2.Enabled = False

                                    Έλεγχος_1αCheckBox.Visible = True
                                    Έλεγχος_1βCheckBox.Visible = True
                                    Έλεγχος_1γCheckBox.Visible = True
                                    Έλεγχος_1δCheckBox.Visible = True


                                    Έλεγχος_2αCheckBox.Visible = True
                                    Έλεγχος_2βCheckBox.Visible = True
                                    Έλεγχος_2γCheckBox.Visible = True
                                    Έλεγχος_2δCheckBox.Visible = True

                                    Έλεγχος_3αCheckBox.Visible = True
                                    Έλεγχος_3βCheckBox.Visible = True
                                    Έλεγχος_3γCheckBox.Visible = True
                                    Έλεγχος_3δCheckBox.Visible = True

                                    Έλεγχος_4αCheckBox.Visible = True
                                    Έλεγχος_4βCheckBox.Visible = True
                                    Έλεγχος_4γCheckBox.Visible = True
                                    Έλεγχος_4δCheckBox.Visible = True

                                    ΕνότηταLabel1.Visible = True
                                    ΕνότηταLabel3.Visible = True
                                    ΟμάδαLabel1.Visible = True
                                    ΟμάδαLabel3.Visible = True

                                    ' Re-enabled so the next student can begin with a fresh
                                    ' record.
                                    Button1.Enabled = True
                                    Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Replaces both the start time and the running count. The prompt offers the currently shown
    ''' time as its default.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' InputBox returns an empty string when cancelled, which Button3 then treats as having no
        ' time set.
        xrm = InputBox("Change Time:", "Introduction New Time", Label2.Text)
        Label3.Text = xrm
        Label2.Text = xrm
    End Sub

    ''' <summary>
    ''' Starts the countdown only when a time exists. Otherwise it keeps the timer stopped and
    ''' prompts again, but does not start the timer even after a value is entered.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If xrm = "" Then 'δευτερόλεπτα
            Timer1.Enabled = False
            MsgBox("Please enter new time!")
            xrm = InputBox("Change Time:", "Introduction New Time", Label2.Text)
            Label2.Text = xrm
            Label3.Text = xrm
        Else
            Timer1.Enabled = True
            ' One tick per 1000 ms, so each tick removes one second.
            Timer1.Interval = 1000
        End If
    End Sub

    ''' <summary>
    ''' Pauses the countdown. xrm keeps its value, so Button3 resumes from there.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Restores the running count to the start value without changing whether the timer runs.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        xrm = Label3.Text
        Label2.Text = xrm
    End Sub

    ''' <summary>
    ''' Each tick shows the current count before decrementing it. Starting from 120, ticks display
    ''' 120 down to 0, and the 121st tick, which finds zero, ends the countdown.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Label2.Text = xrm
        ' Without a numeric count the timer stops until a valid time is set and Button3 starts it.
        If Not IsNumeric(xrm) Then
            Timer1.Enabled = False
            Exit Sub
        End If
        ' At zero the timer stops and the count is reloaded from Label3, so the next start runs
        ' the full time again.
        If xrm <= 0 Then
            Timer1.Enabled = False
            xrm = Label3.Text
            ' Background mode plays the sound while the message box is shown.
            My.Computer.Audio.Play(My.Resources.EndTime, AudioPlayMode.Background)
            MsgBox("End Time!")
            Label2.Text = xrm
        Else
            xrm = xrm - 1
        End If
    End Sub

    ''' <summary>
    ''' Stops the timer so it does not keep ticking while the form closes.
    ''' </summary>
    Private Sub Form12_Close(sender As System.Object, e As System.EventArgs) Handles MyBase.FormClosed
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Refuses to close while Button2 is enabled, meaning an added record has not yet been
    ''' submitted.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        If Button2.Enabled = True Then
            MsgBox("Please save examination!")
        Else
            Me.Close()
        End If
    End Sub
End Class
