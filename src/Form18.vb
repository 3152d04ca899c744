''' <summary>
''' Runs one photo quiz against a countdown and records the result as an examination row. On load,
''' and again when a course and chapter are picked from the toolstrip, the current quiz row's PosX
''' and PosY columns place the five drop blanks over the picture, and the student drags answer texts
''' onto them. Insert New Examination adds an empty exam row and saves it, which enables Save. Save
''' checks the student fields and the blanks, scores 20 for each blank that matches its
''' same-numbered answer, writes the score, course and chapter into the bound exam row and saves
''' again. The timer buttons share xrm.
''' </summary>
Public Class Form18
    ''' <summary>
    ''' Remaining countdown seconds held as text. Label3 keeps the starting value and Label2 shows
    ''' the current one; arithmetic on it relies on implicit string-number conversion.
    ''' </summary>
    Dim xrm As String
    ''' <summary>
    ''' Points for each blank, 20 or 0, set only when Save passes all its checks. sumftqz is their
    ''' total, from 0 to 100.
    ''' </summary>
    Dim ftqz1 As Integer
    Dim ftqz2 As Integer
    Dim ftqz3 As Integer
    Dim ftqz4 As Integer
    Dim ftqz5 As Integer
    Dim sumftqz As Integer

    Private Sub Form18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearPictureWhenEmpty(ΕικόναPictureBox) ' Under Mono, an empty picture value leaves the old picture showing.

        ' Both tables are filled before the bound labels are read below, because the blank
        ' positions come from the current quiz row.
        Me.Φωτοκουίζ_2TableAdapter.Fill(Me._MyDatabase_2DataSet.Φωτοκουίζ_2)
        Me.Εισαγωγή_εξέτασηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_εξέτασης)

        ' Save stays disabled until Insert New Examination has added a row to receive the result.
        Button6.Enabled = False
        Button5.Enabled = True

        ΕνότηταLabel2.Visible = False
        ΕνότηταLabel3.Visible = False

        ΟμάδαLabel2.Visible = False
        ΟμάδαLabel3.Visible = False

        ' The integer 120 becomes the text "120", which seeds both the countdown and its display.
        Label3.Text = 120
        xrm = Label3.Text
        Label2.Text = xrm

        ' Empty coordinates mean no quiz row is current, so the blanks keep their designer
        ' positions, and so does a blank of 2 to 5 without stored coordinates. Below, Left takes
        ' the stored X and Top takes the stored Y plus 225, each converted from label text. For
        ' example, a PosY1 of 100 puts blank 1 at Top 325.
        If String.IsNullOrEmpty(PosX1Label1.Text) Then
            Return
        End If
        If String.IsNullOrEmpty(PosY1Label1.Text) Then
            Return
        End If

        Κενό1Label1.Left = PosX1Label1.Text
        Κενό1Label1.Top = PosY1Label1.Text + 225
        PlaceBlank(Κενό2Label1, PosX2Label1, PosY2Label1)
        PlaceBlank(Κενό3Label1, PosX3Label1, PosY3Label1)
        PlaceBlank(Κενό4Label1, PosX4Label1, PosY4Label1)
        PlaceBlank(Κενό5Label1, PosX5Label1, PosY5Label1)
        ' Scrolls the maximized, auto-scrolling form back to its top.
        Me.AutoScrollPosition = New Point(0, 0)

    End Sub

    ''' <summary>
    ''' Puts the blank at the stored X and the stored Y plus 225, each converted from label text; a
    ''' blank without both stays where it is.
    ''' </summary>
    Private Sub PlaceBlank(ByVal blank As Label, ByVal x As Label, ByVal y As Label)
        If String.IsNullOrEmpty(x.Text) OrElse String.IsNullOrEmpty(y.Text) Then Return
        blank.Left = x.Text
        blank.Top = y.Text + 225
    End Sub

    ''' <summary>
    ''' Runs the parameterised Select1 query with the typed course and chapter, replacing the loaded
    ''' quiz rows. It then repositions the blanks for the new current row and clears the marks and
    ''' dropped answers left from any earlier attempt.
    ''' </summary>
    Private Sub Select1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Select1ToolStripButton.Click

        Try
            Me.Φωτοκουίζ_2TableAdapter.Select1(Me._MyDatabase_2DataSet.Φωτοκουίζ_2, ΕνότηταToolStripTextBox1.Text, ΟμάδαToolStripTextBox1.Text)
            ClearWhenEmpty(Me.Φωτοκουίζ_2BindingSource) ' Under Mono, an emptied list leaves its bound controls showing the old row.
            ' An empty PosX1 after the query means it returned no row.
            If String.IsNullOrEmpty(PosX1Label1.Text) Then
                MsgBox("The Course or Chapter does not exist.")
                Return
            End If
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
            Return
        End Try

        Κενό1Label1.Left = PosX1Label1.Text
        Κενό1Label1.Top = PosY1Label1.Text + 225
        PlaceBlank(Κενό2Label1, PosX2Label1, PosY2Label1)
        PlaceBlank(Κενό3Label1, PosX3Label1, PosY3Label1)
        PlaceBlank(Κενό4Label1, PosX4Label1, PosY4Label1)
        PlaceBlank(Κενό5Label1, PosX5Label1, PosY5Label1)
        ' Hides every right and wrong mark; only a successful Save shows them again.
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False
        PictureBox9.Visible = False
        PictureBox10.Visible = False


        ΕνότηταLabel2.Visible = False
        ΕνότηταLabel3.Visible = False

        ΟμάδαLabel2.Visible = False
        ΟμάδαLabel3.Visible = False
        Κενό1Label1.Text = Nothing
        Κενό2Label1.Text = Nothing
        Κενό3Label1.Text = Nothing
        Κενό4Label1.Text = Nothing
        Κενό5Label1.Text = Nothing

        Me.AutoScrollPosition = New Point(0, 0)

    End Sub
    ''' <summary>
    ''' Pressing an answer starts a copy drag that carries its text. The answer label keeps its
    ''' text, so the same answer can be dropped on several blanks.
    ''' </summary>
    Private Sub Απάντηση1Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση1Label1.MouseDown
        Απάντηση1Label1.DoDragDrop(Απάντηση1Label1.Text, DragDropEffects.Copy)
    End Sub

    Private Sub Απάντηση2Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση2Label1.MouseDown
        Απάντηση2Label1.DoDragDrop(Απάντηση2Label1.Text, DragDropEffects.Copy)
    End Sub
    Private Sub Απάντηση3Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση3Label1.MouseDown
        Απάντηση3Label1.DoDragDrop(Απάντηση3Label1.Text, DragDropEffects.Copy)
    End Sub
    Private Sub Απάντηση4Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση4Label1.MouseDown
        Απάντηση4Label1.DoDragDrop(Απάντηση4Label1.Text, DragDropEffects.Copy)
    End Sub
    Private Sub Απάντηση5Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση5Label1.MouseDown
        Απάντηση5Label1.DoDragDrop(Απάντηση5Label1.Text, DragDropEffects.Copy)
    End Sub
    ''' <summary>
    ''' A drop replaces whatever the blank already held. The object returned by GetData is converted
    ''' to the label's string text.
    ''' </summary>
    Private Sub Κενό1Label1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό1Label1.DragDrop
        Κενό1Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub
    ''' <summary>
    ''' Accepting the source's allowed effect, Copy, is what permits the drop. Without it the cursor
    ''' shows no-drop and DragDrop never fires. Blanks 2 to 5 repeat this handler pair.
    ''' </summary>
    Private Sub Κενό1Label1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό1Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub
    Private Sub Κενό2Label1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό2Label1.DragDrop
        Κενό2Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub
    Private Sub Κενό2Label1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό2Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub
    Private Sub Κενό3Label1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό3Label1.DragDrop
        Κενό3Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub
    Private Sub Κενό3Label1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό3Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub
    Private Sub Κενό4Label1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό4Label1.DragDrop
        Κενό4Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub
    Private Sub Κενό4Label1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό4Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub
    Private Sub Κενό5Label1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό5Label1.DragDrop
        Κενό5Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub
    Private Sub Κενό5Label1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό5Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub
    ''' <summary>
    ''' Validate commits pending edits, AddNew appends a blank exam row and moves to it, and
    ''' UpdateAll saves it at once, so the row exists in the database before the student fills it.
    ''' The button pair then flips so that only Save is available.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Validate()
        Me.Εισαγωγή_εξέτασηςBindingSource.AddNew()
        Me.Εισαγωγή_εξέτασηςBindingSource.MoveLast() ' Under Mono, AddNew leaves the old row current.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Button5.Enabled = False
        Button6.Enabled = True
        ΕνότηταLabel2.Visible = False
        ΕνότηταLabel3.Visible = False

        ΟμάδαLabel2.Visible = False
        ΟμάδαLabel3.Visible = False

        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False
        PictureBox9.Visible = False
        PictureBox10.Visible = False

        Κενό1Label1.Text = Nothing
        Κενό2Label1.Text = Nothing
        Κενό3Label1.Text = Nothing
        Κενό4Label1.Text = Nothing
        Κενό5Label1.Text = Nothing
        Me.AutoScrollPosition = New Point(0, 0)
        Κωδικός_μαθητήTextBox.Focus()
    End Sub
    ''' <summary>
    ''' The checks run in a fixed order and stop at the first failure with a message. The order is
    ''' student ID, surname and name, then all five blanks filled, then all blanks different. Marks
    ''' are shown and the row is saved only when every check passes.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Me.AutoScrollPosition = New Point(0, 0)

        If String.IsNullOrEmpty(Κωδικός_μαθητήTextBox.Text) Then
            MsgBox("Enter ID Student")
        ElseIf String.IsNullOrEmpty(ΕπώνυμοTextBox.Text) Then
            MsgBox("Enter Surname Student")
        ElseIf String.IsNullOrEmpty(ΌνομαTextBox.Text) Then
            MsgBox("Enter Name Student")
        Else
            ΕνότηταLabel2.Visible = True
            ΕνότηταLabel3.Visible = True

            ΟμάδαLabel2.Visible = True
            ΟμάδαLabel3.Visible = True

            ' In VB an empty string equals Nothing, so this catches blanks that were never dropped
            ' on or that were cleared.
            If (Κενό1Label1.Text = Nothing Or Κενό2Label1.Text = Nothing Or Κενό3Label1.Text = Nothing Or Κενό4Label1.Text = Nothing Or Κενό5Label1.Text = Nothing) Then


                MsgBox("Please fill in the empty fields.")

            ElseIf (Κενό1Label1.Text = Κενό2Label1.Text Or Κενό1Label1.Text = Κενό3Label1.Text Or Κενό1Label1.Text = Κενό4Label1.Text Or Κενό1Label1.Text = Κενό5Label1.Text) Then
                ' Together, the four ElseIf branches compare every pair of blanks: 4+3+2+1 = 10
                ' comparisons.
                MsgBox("Please enter different answers to the blank fields.")
            ElseIf (Κενό2Label1.Text = Κενό3Label1.Text Or Κενό2Label1.Text = Κενό4Label1.Text Or Κενό2Label1.Text = Κενό5Label1.Text) Then
                MsgBox("Please enter different answers to the blank fields.")
            ElseIf (Κενό3Label1.Text = Κενό4Label1.Text Or Κενό3Label1.Text = Κενό5Label1.Text) Then
                MsgBox("Please enter different answers to the blank fields.")
            ElseIf (Κενό4Label1.Text = Κενό5Label1.Text) Then
                MsgBox("Please enter different answers to the blank fields.")
            Else
                ' Grading is by position: blank n is right only if it holds the text of answer n.
                ' Each blank then shows one of its two pictures, the ok mark on the left or the no
                ' mark on the right.
                If Κενό1Label1.Text = Απάντηση1Label1.Text Then
                    ftqz1 = 20
                    PictureBox1.Visible = True
                Else
                    ftqz1 = 0
                    PictureBox2.Visible = True
                End If
                If Κενό2Label1.Text = Απάντηση2Label1.Text Then
                    ftqz2 = 20
                    PictureBox3.Visible = True
                Else
                    ftqz2 = 0
                    PictureBox4.Visible = True
                End If
                If Κενό3Label1.Text = Απάντηση3Label1.Text Then
                    ftqz3 = 20
                    PictureBox5.Visible = True
                Else
                    ftqz3 = 0
                    PictureBox6.Visible = True
                End If
                If Κενό4Label1.Text = Απάντηση4Label1.Text Then
                    ftqz4 = 20
                    PictureBox7.Visible = True
                Else
                    ftqz4 = 0
                    PictureBox8.Visible = True
                End If
                If Κενό5Label1.Text = Απάντηση5Label1.Text Then
                    ftqz5 = 20
                    PictureBox9.Visible = True
                Else
                    ftqz5 = 0
                    PictureBox10.Visible = True
                End If

                ' For example, blanks 1, 2 and 4 correct give 20+20+0+20+0 = 60.
                sumftqz = ftqz1 + ftqz2 + ftqz3 + ftqz4 + ftqz5


                Φωτοκουίζ_2Label1.Text = sumftqz
                ΕνότηταLabel3.Text = ΕνότηταLabel1.Text
                ΟμάδαLabel3.Text = ΟμάδαLabel1.Text
                Φωτοκουίζ_2Label1.DataBindings("Text").WriteValue() ' Under Mono, EndEdit doesn't pull a Label's value into the row.
                ΕνότηταLabel3.DataBindings("Text").WriteValue()
                ΟμάδαLabel3.DataBindings("Text").WriteValue()

                ' The score label and the course and chapter labels are bound to the exam row.
                ' Validate and EndEdit commit the current row before UpdateAll writes it.
                Me.Validate()
                Me.Εισαγωγή_εξέτασηςBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
                ' Flips the buttons back, so Exit is allowed again and a new exam must be inserted
                ' before another save.
                Button5.Enabled = True
                Button6.Enabled = False
                Me.AutoScrollPosition = New Point(0, 0)
                Κωδικός_μαθητήTextBox.Focus()
            End If
        End If

    End Sub
    ''' <summary>
    ''' InputBox offers the shown value as its default, and the entry becomes both the start value
    ''' and the display. Cancel returns an empty string, which Start then catches.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        xrm = InputBox("Change Time:", "Introduction New Time", Label2.Text)
        Label3.Text = xrm
        Label2.Text = xrm

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' With no time set, the timer stays off and the user is prompted. The new value only
        ' starts counting on the next Start click.
        If xrm = "" Then

            Timer1.Enabled = False
            MsgBox("Please enter new time.")
            xrm = InputBox("Change Time:", "Introduction New Time", Label2.Text)
            Label2.Text = xrm
            Label3.Text = xrm
            Return

        End If


        ' One tick per second; each tick takes one second off xrm.
        Timer1.Enabled = True
        Timer1.Interval = 1000

        Return

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' xrm keeps its value, so Start resumes counting from where it stopped.
        Timer1.Enabled = False
        Return

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Restores the start value without stopping a running timer.
        xrm = Label3.Text
        Label2.Text = xrm
        Return

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The value is shown before it is decremented, so the display lags. Starting from 2, the
        ' ticks show 2, 1 and 0, and the third tick ends the countdown; a start of 120 ends on
        ' tick 121.
        If Not IsNumeric(xrm) Then
            Timer1.Enabled = False
            xrm = ""
            Return
        End If
        Label2.Text = xrm

        ' xrm is text compared with a number, so it is converted first. On reaching 0 the timer
        ' stops and xrm is reset to the start value for the next run.
        If xrm <= 0 Then
            Timer1.Enabled = False
            xrm = Label3.Text

            ' Background play lets the sound run while the message box blocks.
            My.Computer.Audio.Play(My.Resources.EndTime, AudioPlayMode.Background)
            MsgBox("End Time!")
            Label2.Text = xrm


        Else
            ' The numeric result is stored back into xrm as text.
            xrm = xrm - 1

        End If

    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        ' Save is enabled only between Insert New Examination and a successful save, so this
        ' blocks leaving with an unsaved exam row.
        If Button6.Enabled = True Then
            MsgBox("Please save examination!")
        Else
            Me.Close()

        End If

    End Sub
    ''' <summary>
    ''' Stops the timer so that no tick runs after the form has closed.
    ''' </summary>
    Private Sub Form18_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        Timer1.Enabled = False
    End Sub

End Class
