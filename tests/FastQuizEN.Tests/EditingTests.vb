' Drives the editing screens as a user would: each one is opened from Form1's buttons, and its
' Insert, Save and Exit buttons are clicked. The stored rows are then read back through new table
' adapters, not through the screen's own DataSet. SavesExercise holds the path the exercise
' screens share: insert, give a course and chapter, try to exit unsaved, save, and find the stored
' row. Drags and file-dialog picks call the controls' protected On… methods by reflection, so no
' real mouse or dialog is needed. The last test uses TableAdapterManager with no screen at all.
Imports System.Linq
Imports FastQuizEN._MyDatabase_2DataSetTableAdapters

''' <summary>
''' The editing jobs: the students, exam records and exercise screens, opened from Form1 as the
''' program opens them, saving into this run's fresh database.
''' </summary>
Public Class EditingTests
    Inherits ScreenTests

    Private Shared Function Students() As DataRow()
        Return Stored(Function(d)
                          ' Call is needed because a VB statement can't begin with New. The table
                          ' is filled straight from the database, so only rows that were really
                          ' saved count.
                          Call New Εισαγωγή_ΜαθητώνTableAdapter().Fill(d.Εισαγωγή_Μαθητών)
                          Return d.Εισαγωγή_Μαθητών
                      End Function)
    End Function

    <Fact>
    Public Sub StudentIsSavedAndFoundByItsThreeValues()
        Ui.Run(Sub()
                   ' This row is stored before the screen opens. It must still be unchanged after
                   ' the save. Its class, A1, is the one the second search uses, but that search
                   ' doesn't match it because the surname differs.
                   Put("Εισαγωγή Μαθητών", "Κωδικός μαθητή", "S-earlier", "Επώνυμο", "Earlier", "Τάξη", "A1")
                   Dim form As Form7 = Ui.Screen(Of Form7)(Function(main) main.Button1)
                   form.Button2.PerformClick()
                   Ui.Enter(form, "Κωδικός μαθητή", "S-7")
                   Ui.Enter(form, "Επώνυμο", "Papadopoulos")
                   Ui.Enter(form, "Όνομα", "Nikos")
                   Ui.Enter(form, "Τάξη", "B2")
                   ' A complete entry saves without showing any message box.
                   Assert.Empty(Ui.Messages(Sub() form.Button3.PerformClick()))
                   Dim saved As DataRow = Students().Single(Function(r) r("Κωδικός μαθητή").Equals("S-7"))
                   Assert.Equal({"Papadopoulos", "Nikos", "B2"}, {saved("Επώνυμο"), saved("Όνομα"), saved("Τάξη")})
                   Assert.Equal("Earlier", Students().Single(Function(r) r("Κωδικός μαθητή").Equals("S-earlier"))("Επώνυμο"))

                   form.ΕπώνυμοToolStripTextBox.Text = "Papadopoulos"
                   form.ΌνομαToolStripTextBox.Text = "Nikos"
                   form.ΤάξηToolStripTextBox.Text = "B2"
                   form.FillByStudentToolStripButton.PerformClick()
                   ' FillByStudent needs surname, first name and class all to match; B2 leaves
                   ' exactly the S-7 row.
                   Assert.Equal("S-7", Assert.Single(form._MyDatabase_2DataSet.Εισαγωγή_Μαθητών.Rows.Cast(Of DataRow)())("Κωδικός μαθητή"))
                   ' Changing only the class finds no row, and the bound surname box must then be
                   ' empty instead of showing the previous row.
                   form.ΤάξηToolStripTextBox.Text = "A1"
                   form.FillByStudentToolStripButton.PerformClick()
                   Assert.Empty(form._MyDatabase_2DataSet.Εισαγωγή_Μαθητών.Rows)
                   Assert.Equal("", form.ΕπώνυμοTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub NewStudentShowsNoPicture()
        Ui.Run(Sub()
                   Using picture As New Bitmap(3, 2), stream As New IO.MemoryStream()
                       picture.Save(stream, Imaging.ImageFormat.Png)
                       ' A 3×2 PNG stored as bytes in the Φωτο column gives the screen a picture
                       ' to show when it opens.
                       Put("Εισαγωγή Μαθητών", "Κωδικός μαθητή", "S-photo", "Φωτο", stream.ToArray())
                   End Using
                   Dim form As Form7 = Ui.Screen(Of Form7)(Function(main) main.Button1)
                   Assert.NotNull(form.PhotoPictureBox.Image)
                   form.Button2.PerformClick()
                   ' Button2 adds a row with no photo, so the picture of the stored row must be
                   ' cleared, not left in the box.
                   Assert.Null(form.PhotoPictureBox.Image)
               End Sub)
    End Sub

    <Fact>
    Public Sub StudentWithoutIdIsNotSaved()
        Ui.Run(Sub()
                   ' The count is taken first, so the check holds whatever other tests have
                   ' already saved.
                   Dim before As Integer = Students().Length
                   Dim form As Form7 = Ui.Screen(Of Form7)(Function(main) main.Button1)
                   form.Button2.PerformClick()
                   Ui.Enter(form, "Επώνυμο", "Nobody")
                   ' Without an ID the save shows exactly this message and adds no row.
                   Assert.Equal({"Please enter ID Student!"}, Ui.Messages(Sub() form.Button3.PerformClick()))
                   Assert.Equal(before, Students().Length)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExamRecordIsSavedWithItsKeyExportedAndGuardedOnExit()
        Ui.Run(Sub()
                   Dim form As Form8 = Ui.Screen(Of Form8)(Function(main) main.Button2)
                   form.Button1.PerformClick()
                   Ui.Enter(form, "Κωδικός μαθητή", "S-8")
                   ' Exiting with a new entry not yet saved shows this message and keeps the form
                   ' open.
                   Assert.Equal({"Please save new entry!"}, Ui.Messages(Sub() form.Button3.PerformClick()))
                   Assert.False(form.IsDisposed)
                   form.Button2.PerformClick()
                   Dim saved As DataRow = form._MyDatabase_2DataSet.Εισαγωγή_εξέτασης.Rows.Cast(Of DataRow)().Single(Function(r) r("Κωδικός μαθητή").Equals("S-8"))
                   ' A key above zero shows that the database's id replaced the DataSet's negative
                   ' temporary key.
                   Assert.True(CLng(saved("Κωδικός εξέτασης")) > 0)

                   ' Yes, open the file: no program opens it here, which is shown, and the screen stays.
                   Dim shown As List(Of String) = Ui.Messages(Sub() form.Button4.PerformClick(), DialogResult.Yes)
                   ' The export result comes first, then the message about opening the file.
                   Assert.Equal(2, shown.Count)
                   Assert.StartsWith("Export Complete!", shown(0))
                   Using book As New ClosedXML.Excel.XLWorkbook("C:\Export Excel Filles\Fast Quiz\Exams Entry\Exams Entry.xlsx")
                       Dim sheet = book.Worksheet(1)
                       Dim grid As DataGridView = form.Εισαγωγή_εξέτασηςDataGridView
                       ' Row 1 of the sheet must hold the grid's headers and row 2 its first row.
                       ' Both sides are compared as strings, so numbers and dates are compared by
                       ' their text.
                       For c As Integer = 1 To grid.ColumnCount
                           Assert.Equal(grid.Columns(c - 1).HeaderText, sheet.Cell(1, c).GetString())
                           Assert.Equal(Convert.ToString(grid(c - 1, 0).Value), Convert.ToString(sheet.Cell(2, c).Value))
                       Next
                   End Using

                   ' A new entry saved with the toolbar's Save lets the screen close too.
                   form.Button1.PerformClick()
                   Ui.Enter(form, "Κωδικός μαθητή", "S-9")
                   form.Εισαγωγή_εξέτασηςBindingNavigatorSaveItem.PerformClick()
                   Assert.Empty(Ui.Messages(Sub() form.Button3.PerformClick()))
                   Ui.Pump()
                   ' The exit closes the form, which is disposed once the close has been handled.
                   Assert.True(form.IsDisposed)
               End Sub)
    End Sub

    ''' <summary>
    ''' Inserts an exercise on the screen, refuses to close it unsaved, fills it in, saves it, and checks
    ''' that a fresh Fill returns it; returns the screen, still open after the save.
    ''' </summary>
    Private Shared Function SavesExercise(Of T As Form)(ByVal button As Func(Of Form1, Button), ByVal insert As Func(Of T, Button), ByVal save As Func(Of T, Button), ByVal exitButton As Func(Of T, Button), ByVal fill As Func(Of _MyDatabase_2DataSet, DataTable), Optional ByVal fillIn As Action(Of T) = Nothing) As T
        Dim form As T = Ui.Screen(Of T)(button)
        ' The course is named after the screen type, for example "Course Form13", so Single finds
        ' this test's row among the others in the table.
        Dim course As String = "Course " & GetType(T).Name
        insert(form).PerformClick()
        Ui.Enter(form, "Ενότητα", course)
        Ui.Enter(form, "Ομάδα", "Chapter 1")
        If fillIn IsNot Nothing Then fillIn(form)
        ' Exiting with unsaved data gives exactly one message, and the form stays open.
        Assert.Single(Ui.Messages(Sub() exitButton(form).PerformClick()))
        Assert.False(form.IsDisposed)
        save(form).PerformClick()
        Assert.Equal("Chapter 1", Stored(fill).Single(Function(r) r("Ενότητα").Equals(course))("Ομάδα"))
        Return form
    End Function

    <Fact>
    Public Sub PairingExerciseIsSaved()
        Ui.Run(Sub() SavesExercise(Of Form11)(Function(m) m.Button3, Function(f) f.Button1, Function(f) f.Button2, Function(f) f.Button4,
                                              Function(d)
                                                  Call New Ασκήσεις_αντιστοίχησηςTableAdapter().Fill(d.Ασκήσεις_αντιστοίχησης)
                                                  Return d.Ασκήσεις_αντιστοίχησης
                                              End Function))
    End Sub

    <Fact>
    Public Sub MultipleChoiceExerciseIsSavedWithItsRightAnswer()
        Ui.Run(Sub()
                   SavesExercise(Of Form13)(Function(m) m.Button4, Function(f) f.Button1, Function(f) f.Button2, Function(f) f.Button4,
                                            Function(d)
                                                Call New Ασκήσεις_επιλογής_του_σωστούTableAdapter().Fill(d.Ασκήσεις_επιλογής_του_σωστού)
                                                Return d.Ασκήσεις_επιλογής_του_σωστού
                                            End Function,
                                            Sub(f)
                                                f.Έλεγχος_1βCheckBox.Checked = True
                                                ' Setting Checked in code doesn't validate the box,
                                                ' so the binding is written into the row explicitly
                                                ' before the save.
                                                f.Έλεγχος_1βCheckBox.DataBindings("Checked").WriteValue()
                                            End Sub)
                   Dim saved As DataRow = Stored(Function(d)
                                                     Call New Ασκήσεις_επιλογής_του_σωστούTableAdapter().Επιλογή_ενότητας_ομάδας(d.Ασκήσεις_επιλογής_του_σωστού, "Course Form13", "Chapter 1")
                                                     Return d.Ασκήσεις_επιλογής_του_σωστού
                                                 End Function).Single()
                   ' Only 1β is True. The other boxes keep a new row's Yes/No default, False.
                   Assert.Equal(New Object() {False, True, False, False}, {saved("Έλεγχος 1α"), saved("Έλεγχος 1β"), saved("Έλεγχος 1γ"), saved("Έλεγχος 1δ")})
               End Sub)
    End Sub

    <Fact>
    Public Sub WordCompletionExerciseIsSaved()
        Ui.Run(Sub() SavesExercise(Of Form15)(Function(m) m.Button5, Function(f) f.Button1, Function(f) f.Button2, Function(f) f.Button4,
                                              Function(d)
                                                  Call New Ασκήσεις_συμπλήρωσης_κενούTableAdapter().Fill(d.Ασκήσεις_συμπλήρωσης_κενού)
                                                  Return d.Ασκήσεις_συμπλήρωσης_κενού
                                              End Function))
    End Sub

    <Fact>
    Public Sub ToolbarSaveKeepsTheValueBeingTyped()
        Ui.Run(Sub()
                   Put("Ασκήσεις συμπλήρωσης κενού", "Ενότητα", "Course", "Ομάδα", "Chapter 1", "Απάντηση 1", "Moscow")
                   Dim form As Form15 = Ui.Screen(Of Form15)(Function(main) main.Button5)
                   ' The cursor is still in the box when the toolbar's Save is clicked.
                   form.ActiveControl = form.Απάντηση_1TextBox
                   form.Απάντηση_1TextBox.Text = "Kremlin"
                   form.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.PerformClick()
                   ' The stored answer must be the one typed last, not the earlier Moscow.
                   Assert.Equal("Kremlin", Stored(Function(d)
                                                      Call New Ασκήσεις_συμπλήρωσης_κενούTableAdapter().Fill(d.Ασκήσεις_συμπλήρωσης_κενού)
                                                      Return d.Ασκήσεις_συμπλήρωσης_κενού
                                                  End Function).Single()("Απάντηση 1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub PhotoQuiz1ExerciseIsSavedWithItsFourPictures()
        Ui.Run(Sub()
                   SavesExercise(Of Form17)(Function(m) m.Button6, Function(f) f.Button6, Function(f) f.Button7, Function(f) f.Button5,
                                            Function(d)
                                                Call New Ασκήσεις_Φωτοκουίζ_1TableAdapter().Fill(d.Ασκήσεις_Φωτοκουίζ_1)
                                                Return d.Ασκήσεις_Φωτοκουίζ_1
                                            End Function,
                                            Sub(f)
                                                ' All four dialogs pick the same 3×2 picture, each
                                                ' into its own box.
                                                Choose(f.OpenFileDialog1, f.Φωτο1PictureBox)
                                                Choose(f.OpenFileDialog2, f.Φωτο2PictureBox)
                                                Choose(f.OpenFileDialog3, f.Φωτο3PictureBox)
                                                Choose(f.OpenFileDialog4, f.Φωτο4PictureBox)
                                            End Sub)
                   Dim saved As DataRow = Stored(Function(d)
                                                     Call New Ασκήσεις_Φωτοκουίζ_1TableAdapter().Επιλογή_ενότητας_ομάδας(d.Ασκήσεις_Φωτοκουίζ_1, "Course Form17", "Chapter 1")
                                                     Return d.Ασκήσεις_Φωτοκουίζ_1
                                                 End Function).Single()
                   For Each column As String In {"Φωτο1", "Φωτο2", "Φωτο3", "Φωτο4"}
                       Using picture As Image = Image.FromStream(New IO.MemoryStream(CType(saved(column), Byte())))
                           ' Each stored column decodes back to a 3×2 image, so every picture was
                           ' written from its file.
                           Assert.Equal(New Size(3, 2), picture.Size)
                       End Using
                   Next
               End Sub)
    End Sub

    ''' <summary>Picks a picture in the screen's file dialog, as the user does, and waits for it to load.</summary>
    Private Shared Sub Choose(ByVal dialog As OpenFileDialog, ByVal box As PictureBox)
        ' The file is rewritten on each call, in the folder named by HOME.
        Dim file As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "picture.png")
        Using picture As New Bitmap(3, 2)
            picture.Save(file, Imaging.ImageFormat.Png)
        End Using
        Dim loaded As Boolean = False
        ' The handler is attached before the pick, because loading can finish during the wait loop
        ' below.
        AddHandler box.LoadCompleted, Sub() loaded = True
        dialog.FileName = file
        ' OnFileOk is protected; calling it raises FileOk as if OK had been pressed, without
        ' showing the dialog.
        GetType(FileDialog).GetMethod("OnFileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog, {New ComponentModel.CancelEventArgs()})
        Dim deadline As Date = Date.Now.AddSeconds(10)
        ' Waits at most 10 seconds. On timeout it returns silently, and the later assertions fail
        ' instead.
        Do Until loaded OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    <Fact>
    Public Sub PhotoQuiz2ExerciseIsSavedWithItsMarkerPositions()
        Ui.Run(Sub()
                   Dim form As Form19 = SavesExercise(Of Form19)(Function(m) m.Button7, Function(f) f.Button1, Function(f) f.Button2, Function(f) f.Button4,
                       Function(d)
                           Call New Φωτοκουίζ_2TableAdapter().Fill(d.Φωτοκουίζ_2)
                           Return d.Φωτοκουίζ_2
                       End Function,
                       Sub(f)
                           ' The user drags each marker by (20, 10) from its place in the column.
                           For Each marker As Label In Markers(f)
                               Drag(marker)
                           Next
                           ' A drag of (20, 10) that ends at 1133, 374 means the first marker
                           ' started at 1113, 364.
                           Assert.Equal({"1133", "374"}, {f.PosX1Label1.Text, f.PosY1Label1.Text})
                       End Sub)
                   Dim saved As DataRow = Stored(Function(d)
                                                     Call New Φωτοκουίζ_2TableAdapter().Select1(d.Φωτοκουίζ_2, "Course Form19", "Chapter 1")
                                                     Return d.Φωτοκουίζ_2
                                                 End Function).Single()
                   ' Positions are stored as text. Marker 5 keeps the same X as marker 1, and its
                   ' Y is 617.
                   Assert.Equal(New Object() {"1133", "374", "1133", "617"}, {saved("PosX1"), saved("PosY1"), saved("PosX5"), saved("PosY5")})

                   ' The saved row is selected and every marker is moved to the origin; Button5
                   ' must then put the markers back from the stored positions.
                   form.Φωτοκουίζ_2BindingSource.Position = form.Φωτοκουίζ_2BindingSource.Find("Κωδικός", saved("Κωδικός"))
                   For Each marker As Label In Markers(form)
                       marker.Location = Point.Empty
                   Next
                   form.Button5.PerformClick()
                   Assert.Equal(New Point(1133, 374), form.Κενό1Label1.Location)
                   Assert.Equal(New Point(1133, 617), form.Κενό5Label1.Location)

                   ' Insert keeps an edit not yet saved.
                   Ui.Enter(form, "Ομάδα", "Chapter 2")
                   ' Insert writes the pending chapter change before adding a row, so the stored
                   ' course now has Chapter 2.
                   form.Button1.PerformClick()
                   Assert.Equal("Chapter 2", Stored(Function(d)
                                                        Call New Φωτοκουίζ_2TableAdapter().Fill(d.Φωτοκουίζ_2)
                                                        Return d.Φωτοκουίζ_2
                                                    End Function).Single(Function(r) r("Ενότητα").Equals("Course Form19"))("Ομάδα"))

                   ' An exercise with only the first marker placed: the other markers stay where they are.
                   Ui.Enter(form, "Ενότητα", "One marker")
                   ' Only the first marker is dragged here. After the save, only that marker's
                   ' position is restored, and marker 2 stays at the origin where the test put it.
                   Drag(form.Κενό1Label1)
                   form.Button2.PerformClick()
                   form.Φωτοκουίζ_2BindingSource.Position = form.Φωτοκουίζ_2BindingSource.Find("Ενότητα", "One marker")
                   For Each marker As Label In Markers(form)
                       marker.Location = Point.Empty
                   Next
                   form.Button5.PerformClick()
                   Assert.Equal(New Point(1133, 374), form.Κενό1Label1.Location)
                   Assert.Equal(Point.Empty, form.Κενό2Label1.Location)
               End Sub)
    End Sub

    ''' <summary>Drags the marker by (20, 10) from where it is, as the user does.</summary>
    Private Shared Sub Drag(ByVal marker As Label)
        ' Coordinates are relative to the label: down at (5, 5) and up at (25, 15) give a net move
        ' of (20, 10). The move event carries 0 clicks.
        Raise(marker, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Raise(marker, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 25, 15, 0))
        Raise(marker, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 25, 15, 0))
    End Sub

    Private Shared Function Markers(ByVal form As Form19) As Label()
        Return {form.Κενό1Label1, form.Κενό2Label1, form.Κενό3Label1, form.Κενό4Label1, form.Κενό5Label1}
    End Function

    ''' <summary>Raises a mouse event on the control, as a real mouse would.</summary>
    Private Shared Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As MouseEventArgs)
        ' The On… methods are protected on Control. Calling them raises the same events a real
        ' mouse would.
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub

    <Fact>
    Public Sub UpdateAllWritesInsertsUpdatesAndDeletes()
        ' No screen is used: a fresh DataSet and a manager that holds only this one adapter.
        Dim data As New _MyDatabase_2DataSet()
        Dim table As DataTable = data.Ασκήσεις_συμπλήρωσης_κενού
        Dim manager As New TableAdapterManager With {.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = New Ασκήσεις_συμπλήρωσης_κενούTableAdapter()}
        ' Nothing leaves the auto-numbered key to the DataSet, so the keys are -1 and -2. The next
        ' two values are the course and the chapter, which the later lookups search by.
        Dim kept As DataRow = table.Rows.Add(Nothing, "UpdateAll", "kept")
        Dim dropped As DataRow = table.Rows.Add(Nothing, "UpdateAll", "dropped")
        ' Two inserts give 2.
        Assert.Equal(2, manager.UpdateAll(data))
        ' The inserted rows took the database's keys, so they can be changed without a refill.
        kept("Ερώτηση 1") = "changed"
        dropped.Delete()
        ' One update and one delete give 2. The update works only because the inserts copied back
        ' the database's keys.
        Assert.Equal(2, manager.UpdateAll(data))
        Dim fresh As New _MyDatabase_2DataSet()
        ' ClearBeforeFill is True, so each lookup replaces the rows of the previous one.
        manager.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.Επιλογή_ενότητας_ομάδας(fresh.Ασκήσεις_συμπλήρωσης_κενού, "UpdateAll", "kept")
        Assert.Equal("changed", Assert.Single(fresh.Ασκήσεις_συμπλήρωσης_κενού.Rows.Cast(Of DataRow)())("Ερώτηση 1"))
        manager.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.Επιλογή_ενότητας_ομάδας(fresh.Ασκήσεις_συμπλήρωσης_κενού, "UpdateAll", "dropped")
        ' No stored row for "dropped" shows that the delete reached the database.
        Assert.Empty(fresh.Ασκήσεις_συμπλήρωσης_κενού.Rows)
    End Sub

End Class
