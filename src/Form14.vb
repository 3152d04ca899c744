Public Class Form14

    ''' <summary>
    ''' Holds the countdown in seconds as a string. Timer1_Tick compares it with 0 and subtracts 1
    ''' through VB's implicit conversion, so it must hold a whole number whenever the timer is
    ''' running.
    ''' </summary>
    Dim xrm As String
    ''' <summary>
    ''' smk1 to smk5 are the points for each blank, either 20 or 0. sumsmk is their total, from 0 to
    ''' 100, shown next to the "% Percent" label.
    ''' </summary>
    Dim smk1 As Integer
    Dim smk2 As Integer
    Dim smk3 As Integer
    Dim smk4 As Integer
    Dim smk5 As Integer
    Dim sumsmk As Integer

    Private Sub Form14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are filled before the bound labels and text boxes can show any rows. The
        ' exercise table feeds the question and answer labels, and the exam table feeds the
        ' student fields.
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_συμπλήρωσης_κενού)
        Me.Εισαγωγή_εξέτασηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_εξέτασης)

        Απάντηση_1Label2.Visible = False
        Απάντηση_2Label2.Visible = False
        Απάντηση_3Label2.Visible = False
        Απάντηση_4Label2.Visible = False
        Απάντηση_5Label2.Visible = False
        Απάντηση_1Label.Visible = False
        Απάντηση_2Label.Visible = False
        Απάντηση_3Label.Visible = False
        Απάντηση_4Label.Visible = False
        Απάντηση_5Label.Visible = False
        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False
        ' Setting Text to Nothing leaves each answer box empty for the student.
        TextBox1.Text = Nothing
        TextBox2.Text = Nothing
        TextBox3.Text = Nothing
        TextBox4.Text = Nothing
        TextBox5.Text = Nothing
        Συμπλήρωση_κενούLabel1.Text = Nothing
        ' Saving stays disabled until Button7 has added an exam row to save into.
        Button6.Enabled = False
        Button7.Enabled = True

        ' Label3 keeps the starting time that REFRESH and the timeout restore. xrm and Label2
        ' carry the value that counts down.
        Label3.Text = 120
        xrm = Label3.Text
        Label2.Text = xrm
    End Sub

    ''' <summary>
    ''' Validate commits any pending edit first. AddNew then appends a blank exam row and moves the
    ''' bound student fields onto it, and UpdateAll writes it to the database at once.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Validate()
        Me.Εισαγωγή_εξέτασηςBindingSource.AddNew()
        Me.Εισαγωγή_εξέτασηςBindingSource.MoveLast() ' Under Mono, AddNew leaves the old row current.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

        ' After a row is added, the answer key and the saved course and chapter are hidden again
        ' and the boxes are cleared for a new attempt.
        Button6.Enabled = True
        Απάντηση_1Label2.Visible = False
        Απάντηση_2Label2.Visible = False
        Απάντηση_3Label2.Visible = False
        Απάντηση_4Label2.Visible = False
        Απάντηση_5Label2.Visible = False
        Απάντηση_1Label.Visible = False
        Απάντηση_2Label.Visible = False
        Απάντηση_3Label.Visible = False
        Απάντηση_4Label.Visible = False
        Απάντηση_5Label.Visible = False
        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False
        TextBox1.Text = Nothing
        TextBox2.Text = Nothing
        TextBox3.Text = Nothing
        TextBox4.Text = Nothing
        TextBox5.Text = Nothing
        Συμπλήρωση_κενούLabel1.Text = Nothing
        ' Disabled so only one row is added per exam, until Button6 saves and re-enables it.
        Button7.Enabled = False
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Scoring happens only when the student ID, surname and name are all non-empty. Each
        ' missing field gets its own message, checked in that order.
        If String.IsNullOrEmpty(Κωδικός_μαθητήTextBox.Text) Then
            MsgBox("Enter ID Student")
        ElseIf String.IsNullOrEmpty(ΕπώνυμοTextBox.Text) Then
            MsgBox("Enter Surname Student")
        ElseIf String.IsNullOrEmpty(ΌνομαTextBox.Text) Then
            MsgBox("Enter Name Student")
        Else
            ' Each typed word is compared with = against the bound answer label. For example,
            ' blanks 1, 2 and 4 right gives 20+20+0+20+0 = 60.
            If TextBox1.Text = Απάντηση_1Label2.Text Then
                smk1 = 20
            Else
                smk1 = 0
            End If
            If TextBox2.Text = Απάντηση_2Label2.Text Then
                smk2 = 20
            Else
                smk2 = 0
            End If
            If TextBox3.Text = Απάντηση_3Label2.Text Then
                smk3 = 20
            Else
                smk3 = 0
            End If
            If TextBox4.Text = Απάντηση_4Label2.Text Then
                smk4 = 20
            Else
                smk4 = 0
            End If
            If TextBox5.Text = Απάντηση_5Label2.Text Then
                smk5 = 20
            Else
                smk5 = 0
            End If

            ' The score label, ΕνότηταLabel3 and ΟμάδαLabel3 are bound to the current exam row's
            ' columns. The course and chapter are copied from the exercise labels.
            sumsmk = smk1 + smk2 + smk3 + smk4 + smk5
            Συμπλήρωση_κενούLabel1.Text = sumsmk
            ΕνότηταLabel1.Visible = True
            ΕνότηταLabel3.Visible = True
            ΟμάδαLabel1.Visible = True
            ΟμάδαLabel3.Visible = True
            ΕνότηταLabel3.Text = ΕνότηταLabel2.Text
            ΟμάδαLabel3.Text = ΟμάδαLabel2.Text
            Συμπλήρωση_κενούLabel1.DataBindings("Text").WriteValue() ' Under Mono, EndEdit doesn't pull a Label's value into the row.
            ΕνότηταLabel3.DataBindings("Text").WriteValue()
            ΟμάδαLabel3.DataBindings("Text").WriteValue()

            ' EndEdit closes the current row's edit before UpdateAll sends inserts and updates to
            ' the database.
            Me.Validate()
            Me.Εισαγωγή_εξέτασηςBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
            ' Once saved, the answers are revealed and only a new exam can follow.
            Button6.Enabled = False
            Απάντηση_1Label2.Visible = True
            Απάντηση_2Label2.Visible = True
            Απάντηση_3Label2.Visible = True
            Απάντηση_4Label2.Visible = True
            Απάντηση_5Label2.Visible = True
            Απάντηση_1Label.Visible = True
            Απάντηση_2Label.Visible = True
            Απάντηση_3Label.Visible = True
            Απάντηση_4Label.Visible = True
            Απάντηση_5Label.Visible = True
            ' Re-enabling Button7 also unlocks Exit, since Exit checks only whether Button6 is
            ' enabled.
            Button7.Enabled = True
        End If
    End Sub

    Private Sub Επιλογή_ενότητας_ομάδαςToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Επιλογή_ενότητας_ομάδαςToolStripButton.Click
        Try
            ' Refills the exercise table through a query that takes the typed course and chapter.
            ' Any exception is shown, and the answers are hidden either way.
            Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.Επιλογή_ενότητας_ομάδας(Me._MyDatabase_2DataSet.Ασκήσεις_συμπλήρωσης_κενού, ΕνότηταToolStripTextBox.Text, ΟμάδαToolStripTextBox.Text)
            ClearWhenEmpty(Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource) ' Under Mono, an emptied list leaves its bound controls showing the old row.
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

        Απάντηση_1Label2.Visible = False
        Απάντηση_2Label2.Visible = False
        Απάντηση_3Label2.Visible = False
        Απάντηση_4Label2.Visible = False
        Απάντηση_5Label2.Visible = False
        Απάντηση_1Label.Visible = False
        Απάντηση_2Label.Visible = False
        Απάντηση_3Label.Visible = False
        Απάντηση_4Label.Visible = False
        Απάντηση_5Label.Visible = False
        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' InputBox returns an empty string on Cancel, and Button1 checks xrm for that case.
        xrm = InputBox("Change Time:", "Introduction New Time", Label2.Text)
        Label3.Text = xrm
        Label2.Text = xrm
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With no time set, the timer is stopped and the user is asked again. Otherwise it ticks
        ' every 1000 ms.
        If xrm = "" Then
            Timer1.Enabled = False
            MsgBox("Please enter new time.")
            xrm = InputBox("Change Time:", "Introduction New Time", Label2.Text)
            Label2.Text = xrm
            Label3.Text = xrm
        Else
            Timer1.Enabled = True
            Timer1.Interval = 1000
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Pausing keeps xrm, so START resumes from the same second.
        Timer1.Enabled = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Resets the count to the start value without stopping the timer.
        xrm = Label3.Text
        Label2.Text = xrm
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick shows the value, then decrements it. Starting at 3, the display reads 3, 2, 1,
        ' 0, and the tick showing 0 stops the timer and restores Label3.
        Label2.Text = xrm
        If Not IsNumeric(xrm) Then
            Timer1.Enabled = False
            Exit Sub
        End If
        If xrm <= 0 Then
            Timer1.Enabled = False
            xrm = Label3.Text
            ' The sound plays in the background so the message box can appear while it plays.
            My.Computer.Audio.Play(My.Resources.EndTime, AudioPlayMode.Background)
            MsgBox("END TIME!")
            Label2.Text = xrm
        Else
            xrm = xrm - 1
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' While Button6 is enabled, an added exam row has not been scored and saved.
        If Button6.Enabled = True Then
            MsgBox("Please save examination!")
        Else
            Me.Close()
        End If
    End Sub

    Private Sub Form14_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        ' Stops the timer so no tick runs after the form has closed.
        Timer1.Enabled = False
    End Sub
End Class
