''' <summary>
''' Lets a student load picture quiz exercises for a course and chapter, start an exam row, drag
''' proposed titles into four blanks and save a percentage score. Button5 adds a new exam row and
''' hands control to Button6. Button6 validates the student fields and the blanks, compares each
''' blank with the title label of the same picture, totals 25 points per match and saves through
''' TableAdapterManager. The countdown is shared through xrm: Label3 keeps the start value, Label2
''' shows the remaining count, and Timer1_Tick decrements xrm. Exit is refused while Button6 is
''' enabled.
''' </summary>
Public Class Form16
    Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearPictureWhenEmpty(Φωτο1PictureBox, Φωτο2PictureBox, Φωτο3PictureBox, Φωτο4PictureBox) ' Under Mono, an empty picture value leaves the old picture showing.
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_Φωτοκουίζ_1)
        Me.Εισαγωγή_εξέτασηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_εξέτασης)
        Όνομα1Label1.Visible = False
        Όνομα2Label1.Visible = False
        Όνομα3Label1.Visible = False
        Όνομα4Label1.Visible = False
        ΕνότηταLabel2.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel2.Visible = False
        ΟμάδαLabel3.Visible = False

        ' Only Button5 is enabled at start, so an exam row must be created before anything can be
        ' saved.
        Button6.Enabled = False
        Button5.Enabled = True

        ' The integer is converted implicitly to the text "120"; Label3 then serves as the reset
        ' value for Button3 and for Timer1_Tick.
        Label3.Text = 120
        xrm = Label3.Text
        Label2.Text = xrm
        Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
    End Sub
    ''' <summary>
    ''' Remaining seconds are kept as a string, and Timer1_Tick converts them implicitly, so a
    ''' non-numeric entry from an InputBox makes that conversion throw.
    ''' </summary>
    Dim xrm As String
    ''' <summary>
    ''' Per-picture points, each 25 or 0, set only in Button6_Click; sumftq is their total, from 0
    ''' to 100.
    ''' </summary>
    Dim ftq1 As Integer
    Dim ftq2 As Integer
    Dim ftq3 As Integer
    Dim ftq4 As Integer
    Dim sumftq As Integer

    ''' <summary>
    ''' Reloads the exercise rows for the typed course and chapter; if the query fails, its message
    ''' is shown and the reset below still runs. Blanks are cleared and titles hidden so a previous
    ''' attempt's matches don't carry over.
    ''' </summary>
    Private Sub Επιλογή_ενότητας_ομάδαςToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Επιλογή_ενότητας_ομάδαςToolStripButton.Click
        Try
            Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter.Επιλογή_ενότητας_ομάδας(Me._MyDatabase_2DataSet.Ασκήσεις_Φωτοκουίζ_1, ΕνότηταToolStripTextBox.Text, ΟμάδαToolStripTextBox.Text)
            ClearWhenEmpty(Me.Ασκήσεις_Φωτοκουίζ_1BindingSource) ' Under Mono, an emptied list leaves its bound controls showing the old row.
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        Όνομα1Label1.Visible = False
        Όνομα2Label1.Visible = False
        Όνομα3Label1.Visible = False
        Όνομα4Label1.Visible = False
        ΕνότηταLabel2.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel2.Visible = False
        ΟμάδαLabel3.Visible = False

        Κενό1Label1.Text = Nothing
        Κενό2Label1.Text = Nothing
        Κενό3Label1.Text = Nothing
        Κενό4Label1.Text = Nothing

        Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Validate commits any pending edit before AddNew moves the bound student fields onto a
        ' fresh exam row.
        Me.Validate()
        Me.Εισαγωγή_εξέτασηςBindingSource.AddNew()
        Me.Εισαγωγή_εξέτασηςBindingSource.MoveLast() ' Under Mono, AddNew leaves the old row current.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Όνομα1Label1.Visible = False
        Όνομα2Label1.Visible = False
        Όνομα3Label1.Visible = False
        Όνομα4Label1.Visible = False
        ΕνότηταLabel2.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel2.Visible = False
        ΟμάδαLabel3.Visible = False
        Κενό1Label1.Text = Nothing
        Κενό2Label1.Text = Nothing
        Κενό3Label1.Text = Nothing
        Κενό4Label1.Text = Nothing


        ' Swapping the buttons leaves Save as the only way forward, and Button7 refuses to close
        ' until it succeeds.
        Button5.Enabled = False
        Button6.Enabled = True
        Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
        Κωδικός_μαθητήTextBox.Focus()

    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Checks run in order, and the first failure shows a message and stops; nothing is scored
        ' or saved until every check passes.
        If String.IsNullOrEmpty(Κωδικός_μαθητήTextBox.Text) Then
            MsgBox("Please enter ID Student")
        ElseIf String.IsNullOrEmpty(ΕπώνυμοTextBox.Text) Then
            MsgBox("Please enter Surname Student")
        ElseIf String.IsNullOrEmpty(ΌνομαTextBox.Text) Then
            MsgBox("Please enter Name Student")
        ElseIf Κενό1Label1.Text = Nothing Or Κενό2Label1.Text = Nothing Or Κενό3Label1.Text = Nothing Or Κενό4Label1.Text = Nothing Then
            MsgBox("Please fill in the empty fields.")
        ElseIf Κενό1Label1.Text = Κενό2Label1.Text Or Κενό1Label1.Text = Κενό3Label1.Text Or Κενό1Label1.Text = Κενό4Label1.Text Then
            MsgBox("Please enter different answers in empty fields.")
        ElseIf Κενό2Label1.Text = Κενό3Label1.Text Or Κενό2Label1.Text = Κενό4Label1.Text Then
            MsgBox("Please enter different answers in empty fields.")
        ElseIf Κενό3Label1.Text = Κενό4Label1.Text Then
            MsgBox("Please enter different answers in empty fields.")

        Else
            Όνομα1Label1.Visible = True
            Όνομα2Label1.Visible = True
            Όνομα3Label1.Visible = True
            Όνομα4Label1.Visible = True
            ΕνότηταLabel2.Visible = True
            ΕνότηταLabel3.Visible = True
            ΟμάδαLabel2.Visible = True
            ΟμάδαLabel3.Visible = True
            ' Each blank must equal the title of its own picture exactly. For example, if blanks
            ' 1, 2 and 4 match and blank 3 doesn't, the total is 25+25+0+25 = 75.
            If Κενό1Label1.Text = Όνομα1Label1.Text Then
                ftq1 = 25
            Else
                ftq1 = 0
            End If
            If Κενό2Label1.Text = Όνομα2Label1.Text Then
                ftq2 = 25
            Else
                ftq2 = 0
            End If
            If Κενό3Label1.Text = Όνομα3Label1.Text Then
                ftq3 = 25
            Else
                ftq3 = 0
            End If
            If Κενό4Label1.Text = Όνομα4Label1.Text Then
                ftq4 = 25
            Else
                ftq4 = 0
            End If
            sumftq = ftq1 + ftq2 + ftq3 + ftq4
            Φωτοκουίζ_1Label1.Text = sumftq
            ΕνότηταLabel3.Text = ΕνότηταLabel1.Text
            ΟμάδαLabel3.Text = ΟμάδαLabel1.Text
            Φωτοκουίζ_1Label1.DataBindings("Text").WriteValue() ' Under Mono, EndEdit doesn't pull a Label's value into the row.
            ΕνότηταLabel3.DataBindings("Text").WriteValue()
            ΟμάδαLabel3.DataBindings("Text").WriteValue()
            Me.Validate()   'Επικύρωση τρέχουσας εγγραφής
            Me.Εισαγωγή_εξέτασηςBindingSource.EndEdit()  'Ενημέρωση ΕμφάνισηςΔεσμευτικής Πηγής με τα πεδία της εγγραφής
            Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)  'Αποθήκευση σε "Μόνιμη" Μνήμη 
            ' Re-enabling Button5 allows the next exam to be started and lets Button7 close the
            ' form.
            Button6.Enabled = False
            Button5.Enabled = True
            Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
            Κωδικός_μαθητήTextBox.Focus()
        End If
    End Sub
    ''' <summary>
    ''' A copy drag starts as soon as the mouse is pressed, carrying the label's text in the Text
    ''' format that the blanks read.
    ''' </summary>
    Private Sub Απάντηση1Label1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση1Label1.MouseDown
        Απάντηση1Label1.DoDragDrop(Απάντηση1Label1.Text, DragDropEffects.Copy)
    End Sub
    Private Sub Απάντηση2Label1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση2Label1.MouseDown
        Απάντηση2Label1.DoDragDrop(Απάντηση2Label1.Text, DragDropEffects.Copy)
    End Sub
    Private Sub Απάντηση3Label1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση3Label1.MouseDown
        Απάντηση3Label1.DoDragDrop(Απάντηση3Label1.Text, DragDropEffects.Copy)
    End Sub
    Private Sub Απάντηση4Label1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση4Label1.MouseDown
        Απάντηση4Label1.DoDragDrop(Απάντηση4Label1.Text, DragDropEffects.Copy)
    End Sub
    Private Sub Απάντηση5Label1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση5Label1.MouseDown
        Απάντηση5Label1.DoDragDrop(Απάντηση5Label1.Text, DragDropEffects.Copy)
    End Sub
    ''' <summary>
    ''' Dropping overwrites what the blank held, so the student can correct a match by dropping
    ''' another proposal on it.
    ''' </summary>
    Private Sub Κενό1Label1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Κενό1Label1.DragDrop
        Κενό1Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub
    ''' <summary>
    ''' Accepting the offered Copy effect is what lets the DragDrop event fire; with the default
    ''' None the drop is refused.
    ''' </summary>
    Private Sub Κενό1Label1_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Κενό1Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub
    Private Sub Κενό2Label1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Κενό2Label1.DragDrop
        Κενό2Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub
    Private Sub Κενό2Label1_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Κενό2Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub
    Private Sub Κενό3Label1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Κενό3Label1.DragDrop
        Κενό3Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub
    Private Sub Κενό3Label1_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Κενό3Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub
    Private Sub Κενό4Label1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Κενό4Label1.DragDrop
        Κενό4Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub
    Private Sub Κενό4Label1_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Κενό4Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Sets both the reset value and the displayed count. Cancelling the InputBox returns an
        ' empty string, which Button1 then treats as a missing time.
        xrm = InputBox("Change Time:", "Introduction New Time", Label2.Text)
        Label3.Text = xrm
        Label2.Text = xrm
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With no time set, the timer stays off and the user is asked again instead of starting.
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
    ''' <summary>
    ''' Stopping keeps xrm, so START resumes from the remaining count.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Restores the count to the start value without stopping the timer.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        xrm = Label3.Text
        Label2.Text = xrm
    End Sub
    ''' <summary>
    ''' The value is shown before it is decremented. From 120 the display reads 120, 119, … 0, and
    ''' the "0" tick ends the run, so the run takes 121 ticks of one second.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label2.Text = xrm
        If Not IsNumeric(xrm) Then
            Timer1.Enabled = False
            Return
        End If
        ' The string xrm is compared with 0 numerically, so "0" matches.
        If xrm <= 0 Then
            Timer1.Enabled = False
            ' xrm is reset to the start value before the message box, so pressing START again runs
            ' a full countdown.
            xrm = Label3.Text
            ' Background mode returns at once, so the message box appears while the sound plays.
            My.Computer.Audio.Play(My.Resources.EndTime, AudioPlayMode.Background)
            MsgBox("End Time!")
            Label2.Text = xrm
        Else
            xrm = xrm - 1
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' An enabled Button6 means an exam row was added but not saved.
        If Button6.Enabled = True Then
            MsgBox("Please save examination!")
        Else
            Me.Close()
        End If

    End Sub
   
    Private Sub Form16_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        ' Stops the timer so it raises no further ticks against the closed form.
        Timer1.Enabled = False
    End Sub
End Class
