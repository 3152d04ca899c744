''' <summary>
''' Form6 runs its flow through two bound tables: the true/false question rows drive the question
''' and answer controls, and the exam rows drive the student fields and score. Button1 and Button2
''' swap their Enabled states so that inserting a record and saving it must alternate. The countdown
''' state is the string field xrm, with Label4 holding the chosen total and Label5 showing the
''' seconds left.
''' </summary>
Public Class Form6

    ''' <summary>
    ''' Both tables are filled before anything else runs so the bound labels and text boxes have
    ''' rows to show. Save stays disabled until Insert has added an exam record, and the answer
    ''' controls stay hidden until scoring.
    ''' </summary>
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Ασκήσεις_Σωστού_ΛάθουςTableAdapter.Fill(Me._MyDatabase_2DataSet._Ασκήσεις_Σωστού_Λάθους)
        Me.Εισαγωγή_εξέτασηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_εξέτασης)
        Me.Button2.Enabled = False
        Me.RadioButton1.Checked = False
        Me.RadioButton2.Checked = False
        Me.RadioButton3.Checked = False
        Me.RadioButton4.Checked = False
        Me.RadioButton5.Checked = False
        Me.RadioButton6.Checked = False
        Me.RadioButton7.Checked = False
        Me.RadioButton8.Checked = False
        Me.Απάντηση_1Label.Visible = False
        Me.Απάντηση_2Label.Visible = False
        Me.Απάντηση_3Label.Visible = False
        Me.Απάντηση_4Label.Visible = False
        Me.Απάντηση_1CheckBox.Visible = False
        Me.Απάντηση_2CheckBox.Visible = False
        Me.Απάντηση_3CheckBox.Visible = False
        Me.Απάντηση_4CheckBox.Visible = False
        Me.ΕνότηταLabel1.Visible = False
        Me.ΕνότηταLabel3.Visible = False
        Me.ΟμάδαLabel1.Visible = False
        Me.ΟμάδαLabel3.Visible = False
        ' The Integer 120 is turned into text implicitly. The working copy xrm and the display
        ' Label5 both start from the same total.
        Label4.Text = 120
        xrm = Label4.Text
        Label5.Text = xrm
    End Sub
    Private Sub Επιλογή_ενότητας_ομάδαςToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Επιλογή_ενότητας_ομάδαςToolStripButton1.Click
        Try
            ' The question table is refilled with only the rows that match the typed course and
            ' chapter. If the query throws, the message is shown, and the reset below still runs,
            ' so the old answers never stay visible.
            Me.Ασκήσεις_Σωστού_ΛάθουςTableAdapter.Επιλογή_ενότητας_ομάδας(Me._MyDatabase_2DataSet._Ασκήσεις_Σωστού_Λάθους, Me.ΕνότηταToolStripTextBox1.Text, Me.ΟμάδαToolStripTextBox1.Text)
            ClearWhenEmpty(Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource) ' Under Mono, an emptied list leaves its bound controls showing the old row.
        Catch er As System.Exception
            System.Windows.Forms.MessageBox.Show(er.Message)
        End Try
        Me.Απάντηση_1Label.Visible = False
        Me.Απάντηση_2Label.Visible = False
        Me.Απάντηση_3Label.Visible = False
        Me.Απάντηση_4Label.Visible = False
        Me.Απάντηση_1CheckBox.Visible = False
        Me.Απάντηση_2CheckBox.Visible = False
        Me.Απάντηση_3CheckBox.Visible = False
        Me.Απάντηση_4CheckBox.Visible = False
        Me.ΕνότηταLabel1.Visible = False
        Me.ΕνότηταLabel3.Visible = False
        Me.ΟμάδαLabel1.Visible = False
        Me.ΟμάδαLabel3.Visible = False
        Me.RadioButton1.Checked = False
        Me.RadioButton2.Checked = False
        Me.RadioButton3.Checked = False
        Me.RadioButton4.Checked = False
        Me.RadioButton5.Checked = False
        Me.RadioButton6.Checked = False
        Me.RadioButton7.Checked = False
        Me.RadioButton8.Checked = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Validate pushes any edit still pending in a bound control. AddNew then positions the
        ' bound text boxes on a new exam row, and UpdateAll writes the dataset's pending changes.
        ' The new row is closed by the EndEdit in Button2_Click.
        Me.Validate()
        Me.Εισαγωγή_εξέτασηςBindingSource.AddNew()
        Me.Εισαγωγή_εξέτασηςBindingSource.MoveLast() ' Under Mono, AddNew leaves the old row current.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Απάντηση_1Label.Visible = False
        Me.Απάντηση_2Label.Visible = False
        Me.Απάντηση_3Label.Visible = False
        Me.Απάντηση_4Label.Visible = False
        Me.Απάντηση_1CheckBox.Visible = False
        Me.Απάντηση_2CheckBox.Visible = False
        Me.Απάντηση_3CheckBox.Visible = False
        Me.Απάντηση_4CheckBox.Visible = False
        Me.ΕνότηταLabel1.Visible = False
        Me.ΕνότηταLabel3.Visible = False
        Me.ΟμάδαLabel1.Visible = False
        Me.ΟμάδαLabel3.Visible = False
        Me.RadioButton1.Checked = False
        Me.RadioButton2.Checked = False
        Me.RadioButton3.Checked = False
        Me.RadioButton4.Checked = False
        Me.RadioButton5.Checked = False
        Me.RadioButton6.Checked = False
        Me.RadioButton7.Checked = False
        Me.RadioButton8.Checked = False
        ' Only Save is enabled from here. Button3_Click refuses to close the form while it stays
        ' enabled.
        Me.Button2.Enabled = True
        Me.Button1.Enabled = False

    End Sub
    ''' <summary>
    ''' sl1 to sl4 hold 0 or 25 points for each question, and sl5 holds their sum. They are
    ''' reassigned on every scoring run, so no earlier value carries over.
    ''' </summary>
    Dim sl1, sl2, sl3, sl4, sl5 As Integer
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The checks run in order: ID, then surname, then name. The first empty field shows its
        ' message, and nothing is scored or saved.
        If String.IsNullOrEmpty(Me.Κωδικός_μαθητήTextBox.Text) Then
            MsgBox("Enter ID Student")
        Else
            If String.IsNullOrEmpty(Me.ΕπώνυμοTextBox.Text) Then
                MsgBox("Enter Surname Student")
            Else
                If String.IsNullOrEmpty(Me.ΌνομαTextBox.Text) Then
                    MsgBox("Enter Name Student")
                Else
                    ' And binds tighter than Or, so this test means "some question has neither its
                    ' True nor its False button checked". Any one unanswered question blocks the
                    ' save.
                    If Me.RadioButton1.Checked = False And Me.RadioButton2.Checked = False Or Me.RadioButton3.Checked = False And Me.RadioButton4.Checked = False Or Me.RadioButton5.Checked = False And Me.RadioButton6.Checked = False Or Me.RadioButton7.Checked = False And Me.RadioButton8.Checked = False Then
                        MessageBox.Show("Please fill in the empty fields.")
                        Exit Sub
                    End If
                    ' Each answer check box is bound through CheckState to its answer column on
                    ' the current question row. Revealing them, with TRUE or FALSE as text, shows
                    ' the stored correct answer.
                    Me.Απάντηση_1Label.Visible = True
                    Me.Απάντηση_2Label.Visible = True
                    Me.Απάντηση_3Label.Visible = True
                    Me.Απάντηση_4Label.Visible = True
                    Me.Απάντηση_1CheckBox.Visible = True
                    If Me.Απάντηση_1CheckBox.Checked = True Then
                        Me.Απάντηση_1CheckBox.Text = "TRUE"
                    Else
                        Me.Απάντηση_1CheckBox.Text = "FALSE"
                    End If
                    Me.Απάντηση_2CheckBox.Visible = True
                    If Me.Απάντηση_2CheckBox.Checked = True Then
                        Me.Απάντηση_2CheckBox.Text = "TRUE"
                    Else
                        Me.Απάντηση_2CheckBox.Text = "FALSE"
                    End If
                    Me.Απάντηση_3CheckBox.Visible = True
                    If Me.Απάντηση_3CheckBox.Checked = True Then
                        Me.Απάντηση_3CheckBox.Text = "TRUE"
                    Else
                        Me.Απάντηση_3CheckBox.Text = "FALSE"
                    End If
                    Me.Απάντηση_4CheckBox.Visible = True
                    If Me.Απάντηση_4CheckBox.Checked = True Then
                        Me.Απάντηση_4CheckBox.Text = "TRUE"
                    Else
                        Me.Απάντηση_4CheckBox.Text = "FALSE"
                    End If
                    ' The left button of a pair means True and scores when the answer box is
                    ' checked. The right button means False and scores when it is unchecked. Any
                    ' other case gives 0.
                    If Me.RadioButton1.Checked = True And Me.Απάντηση_1CheckBox.Checked = True Then
                        sl1 = 25
                    Else : If Me.RadioButton2.Checked = True And Me.Απάντηση_1CheckBox.Checked = False Then
                            sl1 = 25
                        Else
                            sl1 = 0
                        End If
                    End If
                    If Me.RadioButton3.Checked = True And Me.Απάντηση_2CheckBox.Checked = True Then
                        sl2 = 25
                    Else : If Me.RadioButton4.Checked = True And Me.Απάντηση_2CheckBox.Checked = False Then
                            sl2 = 25
                        Else
                            sl2 = 0
                        End If
                    End If
                    If Me.RadioButton5.Checked = True And Me.Απάντηση_3CheckBox.Checked = True Then
                        sl3 = 25
                    Else : If Me.RadioButton6.Checked = True And Me.Απάντηση_3CheckBox.Checked = False Then
                            sl3 = 25
                        Else
                            sl3 = 0
                        End If
                    End If
                    If Me.RadioButton7.Checked = True And Me.Απάντηση_4CheckBox.Checked = True Then
                        sl4 = 25
                    Else : If Me.RadioButton8.Checked = True And Me.Απάντηση_4CheckBox.Checked = False Then
                            sl4 = 25
                        Else
                            sl4 = 0
                        End If
                    End If
                    ' For example, with questions 1 and 3 right and 2 and 4 wrong, the sum is 25 +
                    ' 0 + 25 + 0 = 50. Four right answers give the maximum of 100.
                    sl5 = sl1 + sl2 + sl3 + sl4
                    ' The total is written as text into the label bound to the exam row's
                    ' Σωστό-Λάθος column.
                    Me.Σωστό_ΛάθοςLabel2.Text = sl5
                    Me.ΕνότηταLabel1.Visible = True
                    Me.ΕνότηταLabel3.Visible = True
                    Me.ΟμάδαLabel1.Visible = True
                    Me.ΟμάδαLabel3.Visible = True
                    ' The course and chapter are copied from the current question row's labels
                    ' into the labels bound to the exam row. This records which question set the
                    ' score belongs to.
                    Me.ΕνότηταLabel3.Text = Me.ΕνότηταLabel2.Text
                    Me.ΟμάδαLabel3.Text = Me.ΟμάδαLabel2.Text
                    Me.Σωστό_ΛάθοςLabel2.DataBindings("Text").WriteValue() ' Under Mono, EndEdit doesn't pull a Label's value into the row.
                    Me.ΕνότηταLabel3.DataBindings("Text").WriteValue()
                    Me.ΟμάδαLabel3.DataBindings("Text").WriteValue()
                    ' EndEdit commits the bound edits to the current exam row. UpdateAll then
                    ' sends them to the database with inserts first, following the manager's
                    ' InsertUpdateDelete order.
                    Me.Validate()
                    Me.Εισαγωγή_εξέτασηςBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
                    ' Re-enabling Insert and disabling Save lets the Exit button close the form
                    ' again.
                    Me.Button2.Enabled = False
                    Me.Button1.Enabled = True
                End If
            End If
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' InputBox returns an empty string on Cancel. Button4_Click catches that empty value
        ' before starting the timer.
        xrm = InputBox("Change Time:", "Introduction New Time", Label4.Text)
        Label4.Text = xrm
        Label5.Text = xrm
    End Sub
    ''' <summary>
    ''' xrm holds the seconds left as text. Timer1_Tick compares it with 0 and subtracts 1 through
    ''' implicit conversion.
    ''' </summary>
    Dim xrm As String
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' An empty time never starts the timer. The user is asked for a new value instead.
        If xrm = "" Then
            Timer1.Enabled = False
            MsgBox("Please enter new time.")
            xrm = InputBox("Change Time:", "Introduction New Time", Label4.Text)
            Label4.Text = xrm
            Label5.Text = xrm
        Else
            Timer1.Enabled = True
            ' A 1000 ms interval makes each tick one second.
            Timer1.Interval = 1000
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Only the timer is stopped and xrm keeps its value, so START resumes from the same
        ' second.
        Timer1.Enabled = False
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The remaining time is reset to the total in Label4. A running timer is not stopped.
        xrm = Label4.Text
        Label5.Text = xrm
    End Sub

    ''' <summary>
    ''' The value is displayed before it is decremented. Starting from 3, the ticks show 3, 2, 1 and
    ''' then 0, and the fourth tick sees 0 and ends the countdown.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label5.Text = xrm
        If Not IsNumeric(xrm) Then
            Timer1.Enabled = False
            Exit Sub
        End If
        If xrm <= 0 Then
            Timer1.Enabled = False
            ' The countdown is reloaded from Label4, so the next START begins from the full total.
            xrm = Label4.Text
            ' Background play returns at once, so the message box appears while the sound is still
            ' playing.
            My.Computer.Audio.Play(My.Resources.EndTime, AudioPlayMode.Background)
            MsgBox("End Time!")
            Label5.Text = xrm
        Else
            xrm = xrm - 1
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' While Save is enabled, an inserted record has not been scored and saved yet, so closing
        ' is refused.
        If Button2.Enabled Then
            MsgBox("Please save examination!")
        Else
            Me.Close()
        End If
    End Sub

    Private Sub Form6_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        ' The timer is stopped so no Tick, sound or message box fires after the form has closed.
        Timer1.Enabled = False
    End Sub
End Class
