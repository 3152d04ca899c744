Imports System.ComponentModel
''' <summary>
''' Keeps the five blank markers (Κενό1Label1 to Κενό5Label1) and their bound position labels in
''' step. Dragging a marker writes its Left and Top into PosXnLabel1 and PosYnLabel1, and Button5
''' moves the markers back to those values. Each first, previous, next or last navigation and each
''' Button1 click puts the markers back in their column at x 1113.
''' </summary>
Public Class Form19
    ''' <summary>
    ''' The pst pairs hold where inside a marker the mouse went down (e.X, e.Y in the marker's own
    ''' coordinates), one pair per marker A to E, read by the matching MouseMove handler.
    ''' </summary>
    Dim pstA1, pstA2 As Integer '////////////////// Θέση - Position 1
    ''' <summary>
    ''' The sto pairs hold the last form position worked out for each marker, written by the
    ''' MouseMove handlers and by the restore steps in Form19_Load.
    ''' </summary>
    Dim stoA1, stoA2 As Integer '////////////////// Θέση - Position 1-2
    Dim pstB1, pstB2 As Integer '////////////////// Θέση - Position 2
    Dim stoB1, stoB2 As Integer '////////////////// Θέση - Position
    Dim pstC1, pstC2 As Integer '////////////////// Θέση - Position
    Dim stoC1, stoC2 As Integer '////////////////// Θέση - Position
    Dim pstD1, pstD2 As Integer '////////////////// Θέση - Position
    Dim stoD1, stoD2 As Integer '////////////////// Θέση - Position
    Dim pstE1, pstE2 As Integer '////////////////// Θέση - Position
    Dim stoE1, stoE2 As Integer '////////////////// Θέση - Position
    ''' <summary>
    ''' One flag shared by all five markers: any MouseDown sets it and any MouseUp clears it, so a
    ''' MouseMove handler moves its marker only while a mouse button is held.
    ''' </summary>
    Private isDragging As Boolean = False '/////// Μεταβλητή - Reading position
    Private Sub Form19_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClearPictureWhenEmpty(ΕικόναPictureBox) ' Under Mono, an empty picture value leaves the old picture showing.
        ' ClearBeforeFill is set in the designer, so Fill empties the table before loading and the
        ' form starts from the stored rows only.
        Me.Φωτοκουίζ_2TableAdapter.Fill(Me._MyDatabase_2DataSet.Φωτοκουίζ_2)
        ' Only Insert is usable at start; Save and Enter Image wait for a new row, and Exit reads
        ' Button2.Enabled to decide whether a new exercise is still open.
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = False
        ' Scrolls the maximized, auto-scrolling form back to its top-left corner.
        Me.AutoScrollPosition = New Point(0, 0)
        'Passing focus to another control
        Me.ActiveControl = ΕνότηταTextBox

        'ΕάνΔΕΝτο πεδίο ΔΕΝ είναι κενό
        If String.IsNullOrEmpty(PosX1Label1.Text) Then
            'μην κάνεις τίποτα

            'ΕάνΤΟ πεδίο είναι κενό
        Else
            'Μήπως εκτός από το X είναι κενό και το Υ;
            If String.IsNullOrEmpty(PosY1Label1.Text) Then
                ' An X without a Y ends the handler before any marker is moved, so all markers
                ' keep their designer positions.
                Exit Sub
            End If
            '//////////////////////Για το κενό Α1(El1Label)//////////////////////

            '// Περιγραφή:  Συντεταγμένες θέσης Α
            '//Ανάγνωση τελευταίων γνωστών συντεταγμένων θέσης

            stoA1 = Convert.ToInt32(PosX1Label1.Text)
            ' Int32.Parse throws FormatException for text that is not a whole number, so a
            ' non-numeric PosX1 text stops the load handler here.
            stoA1 = Int32.Parse(PosX1Label1.Text)
            stoA2 = Convert.ToInt32(PosY1Label1.Text)
            stoA2 = Int32.Parse(PosY1Label1.Text)
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Χ
            Κενό1Label1.Left = stoA1
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Υ
            Κενό1Label1.Top = stoA2
            '//////////////////////Για το κενό Β1(El2Label)//////////////////////

            '// Περιγραφή:  Συντεταγμένες θέσης Β
            '//Ανάγνωση τελευταίων γνωστών συντεταγμένων θέσης

            If String.IsNullOrEmpty(PosX2Label1.Text) Then
                ' Markers are restored in order 1 to 5 and the first empty coordinate ends the
                ' handler, so later markers keep their designer positions.
                Exit Sub
            End If
            'Μήπως εκτός από το X είναι κενό και το Υ;
            If String.IsNullOrEmpty(PosY2Label1.Text) Then
                Exit Sub
            End If

            stoB1 = Convert.ToInt32(PosX2Label1.Text)
            stoB1 = Int32.Parse(PosX2Label1.Text)
            stoB2 = Convert.ToInt32(PosY2Label1.Text)
            stoB2 = Int32.Parse(PosY2Label1.Text)
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Χ
            Κενό2Label1.Left = stoB1
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Υ
            Κενό2Label1.Top = stoB2
            '//////////////////////Για το κενό Γ1(El3Label)//////////////////////

            '// Περιγραφή:  Συντεταγμένες θέσης Γ
            '//Ανάγνωση τελευταίων γνωστών συντεταγμένων θέσης

            If String.IsNullOrEmpty(PosX3Label1.Text) Then
                Exit Sub
            End If
            'Μήπως εκτός από το X είναι κενό και το Υ;
            If String.IsNullOrEmpty(PosY3Label1.Text) Then
                Exit Sub
            End If

            stoC1 = Convert.ToInt32(PosX3Label1.Text)
            stoC1 = Int32.Parse(PosX3Label1.Text)
            stoC2 = Convert.ToInt32(PosY3Label1.Text)
            stoC2 = Int32.Parse(PosY3Label1.Text)
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Χ
            Κενό3Label1.Left = stoC1
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Υ
            Κενό3Label1.Top = stoC2
            '//////////////////////Για το κενό Δ1(El4Label)//////////////////////

            '// Περιγραφή:  Συντεταγμένες θέσης Δ
            '//Ανάγνωση τελευταίων γνωστών συντεταγμένων θέσης

            If String.IsNullOrEmpty(PosX4Label1.Text) Then
                Exit Sub
            End If
            'Μήπως εκτός από το X είναι κενό και το Υ;
            If String.IsNullOrEmpty(PosY4Label1.Text) Then
                Exit Sub
            End If

            stoD1 = Convert.ToInt32(PosX4Label1.Text)
            stoD1 = Int32.Parse(PosX4Label1.Text)
            stoD2 = Convert.ToInt32(PosY4Label1.Text)
            stoD2 = Int32.Parse(PosY4Label1.Text)
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Χ
            Κενό4Label1.Left = stoD1
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Υ
            Κενό4Label1.Top = stoD2
            '//////////////////////Για το κενό Ε1(El5Label)/////////////////////
            '// Περιγραφή:  Συντεταγμένες θέσης Ε
            '//Ανάγνωση τελευταίων γνωστών συντεταγμένων θέσης

            If String.IsNullOrEmpty(PosX5Label1.Text) Then
                Exit Sub
            End If
            'Μήπως εκτός από το X είναι κενό και το Υ;
            If String.IsNullOrEmpty(PosY5Label1.Text) Then
                Exit Sub
            End If

            stoE1 = Convert.ToInt32(PosX5Label1.Text)
            stoE1 = Int32.Parse(PosX5Label1.Text)
            stoE2 = Convert.ToInt32(PosY5Label1.Text)
            ' After marker 5 is placed, the lines that follow move all five markers to x 1113 at
            ' their own heights, so once Load returns they sit in their column rather than at the
            ' stored positions.
            stoE2 = Int32.Parse(PosY5Label1.Text)
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Χ
            Κενό5Label1.Left = stoE1
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Υ
            Κενό5Label1.Top = stoE2

            'Επαναφορά  συντεταγμένης χ και υ για όλα τα labels
            Κενό1Label1.Left = 1113
            Κενό1Label1.Top = 364
            Κενό2Label1.Left = 1113
            Κενό2Label1.Top = 422
            Κενό3Label1.Left = 1113
            Κενό3Label1.Top = 482
            Κενό4Label1.Left = 1113
            Κενό4Label1.Top = 545
            Κενό5Label1.Left = 1113
            Κενό5Label1.Top = 607
        End If
    End Sub
    ''' <summary>
    ''' Starts a new exercise: puts the markers back in their column, reloads the table, appends a
    ''' blank row and switches the buttons to entry mode.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Επαναφορά  συντεταγμένης χ και υ για όλα τα labels
        Κενό1Label1.Left = 1113
        Κενό1Label1.Top = 364
        Κενό2Label1.Left = 1113
        Κενό2Label1.Top = 422
        Κενό3Label1.Left = 1113
        Κενό3Label1.Top = 482
        Κενό4Label1.Left = 1113
        Κενό4Label1.Top = 545
        Κενό5Label1.Left = 1113
        Κενό5Label1.Top = 607

        ' Validate pushes the focused bound control's text into the current row before the table
        ' is touched.
        Me.Validate()
        Me.Φωτοκουίζ_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' With ClearBeforeFill set, this Fill empties and refills the table, so pending changes
        ' are written to the database first and are not dropped by it.
        Me.Φωτοκουίζ_2TableAdapter.Fill(Me._MyDatabase_2DataSet.Φωτοκουίζ_2)
        ' AddNew appends a blank row to the bound view and makes it current, so every bound text
        ' box, label, the picture and the grid selection now show that empty row.
        Me.Φωτοκουίζ_2BindingSource.AddNew()
        Me.Φωτοκουίζ_2BindingSource.MoveLast() ' Under Mono, AddNew leaves the old row current.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' Button2.Enabled being true now marks an open new exercise; Button4 refuses to close the
        ' form while it stays true.
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = True
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub
    ''' <summary>
    ''' Saves in a fixed order: Validate and EndEdit commit the pending row into the DataTable.
    ''' UpdateAll then writes changes inserts first, then updates, then deletes, as set in the
    ''' designer. Fill finally reloads the grid and bound controls from the stored rows.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Validate()
        Me.Φωτοκουίζ_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Φωτοκουίζ_2TableAdapter.Fill(Me._MyDatabase_2DataSet.Φωτοκουίζ_2)
        ' Back to browse mode, which lets Exit close the form.
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = False
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub
    ''' <summary>
    ''' Moves the markers to the coordinates held by the current row's position labels; navigation
    ''' does not do this, so saved positions appear on the image only after this button is pressed.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        'ΕάνΔΕΝτο πεδίο ΔΕΝ είναι κενό
        If String.IsNullOrEmpty(PosX1Label1.Text) Then
            'μην κάνεις τίποτα

            'ΕάνΤΟ πεδίο είναι κενό
        Else
            'Μήπως εκτός από το X είναι κενό και το Υ;
            If String.IsNullOrEmpty(PosY1Label1.Text) Then
                ' An empty first pair ends the handler. Pairs 2 to 5 with empty text are skipped,
                ' so those markers stay where they were; other text goes through VB's implicit
                ' String to Integer conversion, which throws InvalidCastException when non-numeric.
                Exit Sub
            End If

            Κενό1Label1.Left = PosX1Label1.Text
            Κενό1Label1.Top = PosY1Label1.Text

            PlaceMarker(Κενό2Label1, PosX2Label1, PosY2Label1)
            PlaceMarker(Κενό3Label1, PosX3Label1, PosY3Label1)
            PlaceMarker(Κενό4Label1, PosX4Label1, PosY4Label1)
            PlaceMarker(Κενό5Label1, PosX5Label1, PosY5Label1)
        End If

    End Sub
    ''' <summary>
    ''' Puts the marker at the X and Y held by its position labels, each converted from label text; a
    ''' marker without both stays where it is.
    ''' </summary>
    Private Sub PlaceMarker(ByVal marker As Label, ByVal x As Label, ByVal y As Label)
        If String.IsNullOrEmpty(x.Text) OrElse String.IsNullOrEmpty(y.Text) Then Return
        marker.Left = x.Text
        marker.Top = y.Text
    End Sub
    ''' <summary>
    ''' Does the same steps as Button2, button states included, so a saved new exercise no longer
    ''' blocks Exit.
    ''' </summary>
    Private Sub Φωτοκουίζ_2BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Φωτοκουίζ_2BindingNavigatorSaveItem.Click
        Me.Validate()
        WriteFocused(Me) ' Under Mono, Validate leaves the focused box unwritten.
        Me.Φωτοκουίζ_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Φωτοκουίζ_2TableAdapter.Fill(Me._MyDatabase_2DataSet.Φωτοκουίζ_2)
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = False
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The dialog result is ignored; FileOk is raised only when the user confirms a file, so
        ' Cancel changes nothing.
        OpenFileDialog1.ShowDialog()
    End Sub
    ''' <summary>
    ''' Setting ImageLocation makes the PictureBox load the chosen file; its Image property is bound
    ''' in the designer to the Εικόνα column of the current row.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(sender As Object, e As CancelEventArgs) Handles OpenFileDialog1.FileOk
        ΕικόναPictureBox.ImageLocation = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Under Mono the picture loads in the background and the binding never takes it from the picture
    ''' box on its own, so it is written into the row once loaded.
    ''' </summary>
    Private Sub PictureBox_LoadCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles ΕικόναPictureBox.LoadCompleted
        CType(sender, PictureBox).DataBindings("Image").WriteValue()
    End Sub
    ''' <summary>
    ''' Records the grab point inside marker 1. Windows captures the mouse for the pressed control,
    ''' so later MouseMove events keep arriving at this label even when the cursor runs ahead of it.
    ''' </summary>
    Private Sub Κενό1Label1_MouseDown(sender As Object, e As MouseEventArgs) Handles Κενό1Label1.MouseDown
        isDragging = True
        pstA1 = e.X
        pstA2 = e.Y
    End Sub
    Private Sub Κενό2Label1_MouseDown(sender As Object, e As MouseEventArgs) Handles Κενό2Label1.MouseDown
        isDragging = True
        pstB1 = e.X
        pstB2 = e.Y
    End Sub
    Private Sub Κενό3Label1_MouseDown(sender As Object, e As MouseEventArgs) Handles Κενό3Label1.MouseDown
        isDragging = True
        pstC1 = e.X
        pstC2 = e.Y
    End Sub
    Private Sub Κενό4Label1_MouseDown(sender As Object, e As MouseEventArgs) Handles Κενό4Label1.MouseDown
        isDragging = True
        pstD1 = e.X
        pstD2 = e.Y
    End Sub
    Private Sub Κενό5Label1_MouseDown(sender As Object, e As MouseEventArgs) Handles Κενό5Label1.MouseDown
        isDragging = True
        pstE1 = e.X
        pstE2 = e.Y
    End Sub
    ''' <summary>
    ''' Adds the cursor's travel since the grab to the marker's position so the grabbed point stays
    ''' under the cursor. Example: grabbed at (10, 5), the next event reports (14, 8), so Left grows
    ''' by 4 and Top by 3, and the cursor is back at (10, 5) in the label's own coordinates.
    ''' </summary>
    Private Sub Κενό1Label1_MouseMove(sender As Object, e As MouseEventArgs) Handles Κενό1Label1.MouseMove
        If isDragging = True Then
            'Μηδενίζει στιγμή την ποσότητα μετατόπισης και φορταρονέι την νέα
            Κενό1Label1.Left = e.X + Κενό1Label1.Left - pstA1
            Κενό1Label1.Top = e.Y + Κενό1Label1.Top - pstA2
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Χ
            stoA1 = Κενό1Label1.Left
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Υ
            stoA2 = Κενό1Label1.Top
            'Αποθήση των συντεταγμένων στα labels X Y
            PosX1Label1.Text = stoA1
            ' These labels are bound to the PosX1 and PosY1 columns and show the marker's last
            ' form position; Button5 and Form19_Load read them back as whole numbers.
            PosY1Label1.Text = stoA2
        End If
    End Sub
    ''' <summary>
    ''' Same drag step as marker 1, using the pstB and stoB pairs and the PosX2 and PosY2 labels.
    ''' </summary>
    Private Sub Κενό2Label1_MouseMove(sender As Object, e As MouseEventArgs) Handles Κενό2Label1.MouseMove
        If isDragging = True Then
            'Μηδενίζει στιγμή την ποσότητα μετατόπισης και φορταρονέι την νέα
            Κενό2Label1.Left = e.X + Κενό2Label1.Left - pstB1
            Κενό2Label1.Top = e.Y + Κενό2Label1.Top - pstB2
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Χ
            stoB1 = Κενό2Label1.Left
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Υ
            stoB2 = Κενό2Label1.Top
            'Αποθήση των συντεταγμένων στα labels X Y
            PosX2Label1.Text = stoB1
            PosY2Label1.Text = stoB2
        End If
    End Sub
    ''' <summary>
    ''' Same drag step for marker 3 with the pstC and stoC pairs.
    ''' </summary>
    Private Sub Κενό3Label1_MouseMove(sender As Object, e As MouseEventArgs) Handles Κενό3Label1.MouseMove
        If isDragging = True Then
            'Μηδενίζει στιγμή την ποσότητα μετατόπισης και φορταρονέι την νέα
            Κενό3Label1.Left = e.X + Κενό3Label1.Left - pstC1
            Κενό3Label1.Top = e.Y + Κενό3Label1.Top - pstC2
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Χ
            stoC1 = Κενό3Label1.Left
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Υ
            stoC2 = Κενό3Label1.Top
            'Αποθήση των συντεταγμένων στα labels X Y
            PosX3Label1.Text = stoC1
            PosY3Label1.Text = stoC2
        End If
    End Sub
    ''' <summary>
    ''' Same drag step for marker 4 with the pstD and stoD pairs.
    ''' </summary>
    Private Sub Κενό4Label1_MouseMove(sender As Object, e As MouseEventArgs) Handles Κενό4Label1.MouseMove
        If isDragging = True Then
            'Μηδενίζει στιγμή την ποσότητα μετατόπισης και φορταρονέι την νέα
            Κενό4Label1.Left = e.X + Κενό4Label1.Left - pstD1
            Κενό4Label1.Top = e.Y + Κενό4Label1.Top - pstD2
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Χ
            stoD1 = Κενό4Label1.Left
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Υ
            stoD2 = Κενό4Label1.Top
            'Αποθήση των συντεταγμένων στα labels X Y
            PosX4Label1.Text = stoD1
            PosY4Label1.Text = stoD2
        End If
    End Sub
    ''' <summary>
    ''' Same drag step for marker 5 with the pstE and stoE pairs.
    ''' </summary>
    Private Sub Κενό5Label1_MouseMove(sender As Object, e As MouseEventArgs) Handles Κενό5Label1.MouseMove
        If isDragging = True Then
            'Μηδενίζει στιγμή την ποσότητα μετατόπισης και φορταρονέι την νέα
            Κενό5Label1.Left = e.X + Κενό5Label1.Left - pstE1
            Κενό5Label1.Top = e.Y + Κενό5Label1.Top - pstE2
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Χ
            stoE1 = Κενό5Label1.Left
            'Αποθήκευση τελευταίας συντεταγμένης θέσης Υ
            stoE2 = Κενό5Label1.Top
            'Αποθήση των συντεταγμένων στα labels X Y
            PosX5Label1.Text = stoE1
            PosY5Label1.Text = stoE2
        End If
    End Sub
    ''' <summary>
    ''' Ends the drag for every marker, since isDragging is a single flag for all five.
    ''' </summary>
    Private Sub Κενό1Label1_MouseUp(sender As Object, e As MouseEventArgs) Handles Κενό1Label1.MouseUp
        isDragging = False
    End Sub
    Private Sub Κενό2Label1_MouseUp(sender As Object, e As MouseEventArgs) Handles Κενό2Label1.MouseUp
        isDragging = False
    End Sub
    Private Sub Κενό3Label1_MouseUp(sender As Object, e As MouseEventArgs) Handles Κενό3Label1.MouseUp
        isDragging = False
    End Sub
    Private Sub Κενό4Label1_MouseUp(sender As Object, e As MouseEventArgs) Handles Κενό4Label1.MouseUp
        isDragging = False
    End Sub
    Private Sub Κενό5Label1_MouseUp(sender As Object, e As MouseEventArgs) Handles Κενό5Label1.MouseUp
        isDragging = False
    End Sub
    ''' <summary>
    ''' Closes only when Button2 is disabled, meaning no new exercise is open; otherwise it shows a
    ''' reminder and the form stays open.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' ΕάνΟ ένας από τους πεδίους είναι ενεργός 

        If Button2.Enabled = True Then

            'Εμφάνισε εμφάνισε το μήνυμα:
            MsgBox("Save new exercise!")

            'Αλλιώς
        Else
            'Απόκρυψε ολόκληρη την να φόρμα
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Puts all markers back in their column when the record changes, so positions from the
    ''' previous exercise are not left over the next image; Button5 then shows the new record's
    ''' positions.
    ''' </summary>
    Private Sub BindingNavigatorMoveNextItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveNextItem.Click
        'Επαναφορά  συντεταγμένης χ και υ για όλα τα labels
        Κενό1Label1.Left = 1113
        Κενό1Label1.Top = 364
        Κενό2Label1.Left = 1113
        Κενό2Label1.Top = 422
        Κενό3Label1.Left = 1113
        Κενό3Label1.Top = 482
        Κενό4Label1.Left = 1113
        Κενό4Label1.Top = 545
        Κενό5Label1.Left = 1113
        Κενό5Label1.Top = 607
    End Sub
    ''' <summary>
    ''' Same reset when moving to the previous record.
    ''' </summary>
    Private Sub BindingNavigatorMovePreviousItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        'Επαναφορά  συντεταγμένης χ και υ για όλα τα labels
        Κενό1Label1.Left = 1113
        Κενό1Label1.Top = 364
        Κενό2Label1.Left = 1113
        Κενό2Label1.Top = 422
        Κενό3Label1.Left = 1113
        Κενό3Label1.Top = 482
        Κενό4Label1.Left = 1113
        Κενό4Label1.Top = 545
        Κενό5Label1.Left = 1113
        Κενό5Label1.Top = 607
    End Sub
    ''' <summary>
    ''' Same reset when moving to the last record.
    ''' </summary>
    Private Sub BindingNavigatorMoveLastItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveLastItem.Click
        'Επαναφορά  συντεταγμένης χ και υ για όλα τα labels
        Κενό1Label1.Left = 1113
        Κενό1Label1.Top = 364
        Κενό2Label1.Left = 1113
        Κενό2Label1.Top = 422
        Κενό3Label1.Left = 1113
        Κενό3Label1.Top = 482
        Κενό4Label1.Left = 1113
        Κενό4Label1.Top = 545
        Κενό5Label1.Left = 1113
        Κενό5Label1.Top = 607
    End Sub
    ''' <summary>
    ''' Same reset for the first record. Typing a number in the navigator's position box or clicking
    ''' a grid row changes the record without any of these resets.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        'Επαναφορά  συντεταγμένης χ και υ για όλα τα labels
        Κενό1Label1.Left = 1113
        Κενό1Label1.Top = 364
        Κενό2Label1.Left = 1113
        Κενό2Label1.Top = 422
        Κενό3Label1.Left = 1113
        Κενό3Label1.Top = 482
        Κενό4Label1.Left = 1113
        Κενό4Label1.Top = 545
        Κενό5Label1.Left = 1113
        Κενό5Label1.Top = 607
    End Sub

    ''' <summary>
    ''' Under Mono an image cell can't paint a row without a picture and throws; it shows no image.
    ''' </summary>
    Private Sub Φωτοκουίζ_2DataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles Φωτοκουίζ_2DataGridView.CellFormatting
        If e.Value Is DBNull.Value Then
            e.Value = Nothing
            e.FormattingApplied = True
        End If
    End Sub

End Class
