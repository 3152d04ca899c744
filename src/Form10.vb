''' <summary>
''' Drives one matching exam per cycle: Button1 inserts an empty exam row, the toolbar button loads
''' the exercise for a course and chapter, and Button2 scores the five typed numbers against the
''' exercise's answers and saves. The Enabled states of Button1 and Button2 act as the form's "exam
''' open" flag, and Exit reads that flag.
''' </summary>
Public Class Form10
    ''' <summary>
    ''' Points for each statement, set only by Button2_Click to either 20 or 0.
    ''' </summary>
    Dim ant1 As Integer
    Dim ant2 As Integer
    Dim ant3 As Integer
    Dim ant4 As Integer
    Dim ant5 As Integer
    ''' <summary>
    ''' Sum of ant1 to ant5, so it is 0 to 100 in steps of 20.
    ''' </summary>
    Dim antsum As Integer
    ''' <summary>
    ''' Both tables are filled before anything is hidden, so the bound labels already hold the first
    ''' row's values when the form appears.
    ''' </summary>
    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_αντιστοίχησης)
        Me.Εισαγωγή_εξέτασηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_εξέτασης)
        TextBox1.Clear()
        TextBox2.Clear()
        TextBox3.Clear()
        TextBox4.Clear()
        TextBox5.Clear()
        'fieldsanswervisibility_false
        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False
        Απάντηση_ΑLabel2.Visible = False
        Απάντηση_ΒLabel2.Visible = False
        Απάντηση_ΓLabel2.Visible = False
        Απάντηση_ΔLabel2.Visible = False
        Απάντηση_ΕLabel2.Visible = False
        Απάντηση_ΑLabel.Visible = False
        Απάντηση_ΒLabel.Visible = False
        Απάντηση_ΓLabel.Visible = False
        Απάντηση_ΔLabel.Visible = False
        Απάντηση_ΕLabel.Visible = False
        'button2_disabled
        Button2.Enabled = False
        'Timer
        Label5.Text = 120
        ' Label5 keeps the configured duration and Label6 shows the time left. The number 120 is
        ' stored as the text "120", and xrm copies that text.
        xrm = Label5.Text
        Label6.Text = xrm
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'fieldsanswervisobily_false
        Απάντηση_ΑLabel2.Visible = False
        Απάντηση_ΒLabel2.Visible = False
        Απάντηση_ΓLabel2.Visible = False
        Απάντηση_ΔLabel2.Visible = False
        Απάντηση_ΕLabel2.Visible = False
        Απάντηση_ΑLabel.Visible = False
        Απάντηση_ΒLabel.Visible = False
        Απάντηση_ΓLabel.Visible = False
        Απάντηση_ΔLabel.Visible = False
        Απάντηση_ΕLabel.Visible = False
        'textboxclear
        TextBox1.Clear()
        TextBox2.Clear()
        TextBox3.Clear()
        TextBox4.Clear()
        TextBox5.Clear()
        'fieldsanswerFalse
        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False

        'addnewexam
        Me.Validate()
        ' Validate first commits any pending edit in the bound controls. AddNew appends an exam
        ' row and moves the binding to it. UpdateAll writes that empty row to the database at
        ' once, and Button2 later saves the student's edits to the same row.
        Me.Εισαγωγή_εξέτασηςBindingSource.AddNew()
        Me.Εισαγωγή_εξέτασηςBindingSource.MoveLast() ' Under Mono, AddNew leaves the old row current.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        'buttons_enable
        Button2.Enabled = True
        ' From here until a successful save, Button2 stays on and Button1 stays off. Button4
        ' relies on this state.
        Button1.Enabled = False
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' The checks are nested, so only the first missing field is reported and nothing is
        ' scored.
        If String.IsNullOrEmpty(Κωδικός_μαθητήTextBox.Text) Then 'ID_Student_allone
            MsgBox("Enter ID Student")
        Else
            If String.IsNullOrEmpty(ΕπώνυμοTextBox.Text) Then 'Surname_Student_allone
                MsgBox("Enter Surname Student")
            Else
                If String.IsNullOrEmpty(ΌνομαTextBox.Text) Then 'Name_Student_allone
                    MsgBox("Enter Name Student")
                Else
                    ' In Visual Basic, comparing a string with Nothing treats Nothing as "", so an
                    ' empty box makes this true. A space or any other text passes the check.
                    If TextBox1.Text = Nothing Or TextBox2.Text = Nothing Or TextBox3.Text = Nothing Or TextBox4.Text = Nothing Or TextBox5.Text = Nothing Then
                        MessageBox.Show("Please fill in the number of empty fields")
                    Else
                        ΕνότηταLabel1.Visible = True
                        ΕνότηταLabel3.Visible = True
                        ΟμάδαLabel1.Visible = True
                        ΟμάδαLabel3.Visible = True
                        'Anantiseis
                        Απάντηση_ΑLabel2.Visible = True
                        Απάντηση_ΒLabel2.Visible = True
                        Απάντηση_ΓLabel2.Visible = True
                        Απάντηση_ΔLabel2.Visible = True
                        Απάντηση_ΕLabel2.Visible = True
                        Απάντηση_ΑLabel.Visible = True
                        Απάντηση_ΒLabel.Visible = True
                        Απάντηση_ΓLabel.Visible = True
                        Απάντηση_ΔLabel.Visible = True
                        Απάντηση_ΕLabel.Visible = True

                        'exetasi
                        If TextBox1.Text = Απάντηση_ΑLabel2.Text Then
                            ' The match is an exact text comparison with the bound answer. For
                            ' example, "3" matches "3", but " 3" does not.
                            ant1 = 20
                        Else
                            ant1 = 0
                        End If
                        If TextBox2.Text = Απάντηση_ΒLabel2.Text Then
                            ant2 = 20
                        Else
                            ant2 = 0
                        End If
                        If TextBox3.Text = Απάντηση_ΓLabel2.Text Then
                            ant3 = 20
                        Else
                            ant3 = 0
                        End If
                        If TextBox4.Text = Απάντηση_ΔLabel2.Text Then
                            ant4 = 20
                        Else
                            ant4 = 0
                        End If
                        If TextBox5.Text = Απάντηση_ΕLabel2.Text Then
                            ant5 = 20
                        Else
                            ant5 = 0
                        End If
                        ' For example, if statements A, C and E match, the sum is 20+0+20+0+20 =
                        ' 60. This value goes into the label bound to the exam row's score column.
                        antsum = ant1 + ant2 + ant3 + ant4 + ant5
                        ΑντιστοίχησηLabel2.Text = antsum
                        'values
                        ΕνότηταLabel3.Text = ΕνότηταLabel2.Text
                        ΟμάδαLabel3.Text = ΟμάδαLabel2.Text
                        ΑντιστοίχησηLabel2.DataBindings("Text").WriteValue() ' Under Mono, EndEdit doesn't pull a Label's value into the row.
                        ΕνότηταLabel3.DataBindings("Text").WriteValue()
                        ΟμάδαLabel3.DataBindings("Text").WriteValue()
                        'save_exetasih
                        Me.Validate()
                        ' EndEdit commits the current exam row's pending edit so that UpdateAll
                        ' sees it as modified. Without it, the typed student details would stay
                        ' uncommitted.
                        Me.Εισαγωγή_εξέτασηςBindingSource.EndEdit()
                        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
                        'buttons_enable
                        Button2.Enabled = False
                        ' These lines restore the state that lets a new exam be started and lets
                        ' Exit close the form.
                        Button1.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub


    Private Sub Επιλογή_ενότητας_ομάδαςToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Επιλογή_ενότητας_ομάδαςToolStripButton.Click
        Try
            ' This runs the parameterized query with the two toolbar texts. ClearBeforeFill is on,
            ' so the exercise table holds only the matching rows. If none match, the bound labels
            ' go blank. If the query fails, the message is shown and the resetting below still
            ' runs.
            Me.Ασκήσεις_αντιστοίχησηςTableAdapter.Επιλογή_ενότητας_ομάδας(Me._MyDatabase_2DataSet.Ασκήσεις_αντιστοίχησης, ΕνότηταToolStripTextBox.Text, ΟμάδαToolStripTextBox.Text)
            ClearWhenEmpty(Me.Ασκήσεις_αντιστοίχησηςBindingSource) ' Under Mono, an emptied list leaves its bound controls showing the old row.
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        'fieldsanswervisobily_false
        Απάντηση_ΑLabel2.Visible = False
        Απάντηση_ΒLabel2.Visible = False
        Απάντηση_ΓLabel2.Visible = False
        Απάντηση_ΔLabel2.Visible = False
        Απάντηση_ΕLabel2.Visible = False
        Απάντηση_ΑLabel.Visible = False
        Απάντηση_ΒLabel.Visible = False
        Απάντηση_ΓLabel.Visible = False
        Απάντηση_ΔLabel.Visible = False
        Απάντηση_ΕLabel.Visible = False
        'textboxclear
        TextBox1.Clear()
        TextBox2.Clear()
        TextBox3.Clear()
        TextBox4.Clear()
        TextBox5.Clear()
        'fieldsanswerFalse
        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' InputBox returns "" when cancelled. That leaves xrm empty, which Button5 checks.
        xrm = InputBox("Change Time:", "Introduction New Time", Label5.Text)
        Label5.Text = xrm
        Label6.Text = xrm
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' An empty duration keeps the timer off and asks for the time again instead of starting.
        If xrm = "" Then
            Timer1.Enabled = False
            MsgBox("Please enter new time.")
            xrm = InputBox("Change Time:", "Introduction New Time", Label5.Text)
            Label5.Text = xrm
            Label6.Text = xrm
        Else
            Timer1.Enabled = True
            ' An interval of 1000 ms gives one tick per second. Each tick lowers xrm by one.
            Timer1.Interval = 1000
        End If
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Stopping keeps xrm as it is, so START resumes from the remaining time.
        Timer1.Enabled = False
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' This resets the countdown to the configured duration without changing whether the timer
        ' runs.
        xrm = Label5.Text
        Label6.Text = xrm
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick shows xrm first and then decrements it. Starting from 3, the label reads 3, 2,
        ' 1 and 0, and the alarm fires on the fourth tick. So a duration of N takes N+1 seconds.
        Label6.Text = xrm
        If Not IsNumeric(xrm) Then
            Timer1.Enabled = False
            Exit Sub
        End If
        If xrm <= 0 Then
            Timer1.Enabled = False
            ' xrm is reset to the duration so that the next START runs a full countdown.
            xrm = Label5.Text
            ' Background play returns at once, so the sound continues while the message box waits.
            My.Computer.Audio.Play(My.Resources.EndTime, AudioPlayMode.Background)
            MsgBox("End Time!")
            Label6.Text = xrm
        Else
            xrm = xrm - 1
        End If
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Button2 being enabled means a row was inserted by Button1 but not yet scored and saved.
        ' Only this handler performs the check.
        If Button2.Enabled = True Then
            MsgBox("Please save examination!")
        Else
            Me.Close()
        End If

    End Sub
    Private Sub Form10_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        ' Disabling the timer here means no tick runs after the form has closed.
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' This is the countdown state, kept as text and converted to and from a number wherever
    ''' arithmetic or a comparison with 0 is used. Load, the timer buttons and Timer1_Tick all share
    ''' it.
    ''' </summary>
    Dim xrm As String
End Class
