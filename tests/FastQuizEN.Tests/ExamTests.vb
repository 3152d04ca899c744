' Drives the program's six exam screens end to end: each test fills tables with Put, opens a
' screen through the main form, types and clicks as a user would, then reads the exam table back.
' Exams fills the exam table again through a new table adapter on every call, so Earlier, Saved
' and NothingSaved check what the database holds after each step. Pick, Student, Drag and Click
' stand in for user input. Raise uses reflection to call the protected On* methods that WinForms
' would call itself, so drag-and-drop and timer ticks happen without a mouse or real time passing.
' Most scoring tests first store an earlier exam, so Saved can show that the new save added a row
' and left the old one alone.
Imports System.Linq
Imports System.Reflection
Imports FastQuizEN._MyDatabase_2DataSetTableAdapters

''' <summary>
''' The exam jobs: the six exam screens and their countdown, opened from Form1 as the program opens
''' them, on a fresh database holding the exercises (and an earlier exam) each test puts in.
''' </summary>
Public Class ExamTests
    Inherits ScreenTests

    ''' <summary>The exam rows as a fresh Fill returns them.</summary>
    Private Shared Function Exams() As DataRow()
        ' A new adapter fills the table each time, so repeated calls within one test see rows
        ' written since the last call.
        Return Stored(Function(d)
                          Call New Εισαγωγή_εξέτασηςTableAdapter().Fill(d.Εισαγωγή_εξέτασης)
                          Return d.Εισαγωγή_εξέτασης
                      End Function)
    End Function

    ''' <summary>Puts in an exam saved earlier, with every score; returns it as stored.</summary>
    Private Shared Function Earlier() As Object()
        ' Put takes alternating column names and values. Every score is 90 and the ID is S-0,
        ' which sets this row apart from the row a test saves and makes any overwrite of it show
        ' up as a mismatch in Saved.
        Put("Εισαγωγή εξέτασης", "Κωδικός μαθητή", "S-0", "Επώνυμο", "Earlier", "Όνομα", "Student", "Ενότητα", "C0", "Ομάδα", "G0",
            "Σωστό-Λάθος", 90, "Αντιστοίχηση", 90, "Επιλογή σωστού", 90, "Συμπλήρωση κενού", 90, "Φωτοκουίζ 1", 90, "Φωτοκουίζ 2", 90)
        ' Single fails unless the exam table was empty before this row went in. The ItemArray
        ' snapshot is what Saved later compares against, value by value.
        Return Exams().Single().ItemArray
    End Function

    ''' <summary>The exam row of the student (surname, name, score, course, chapter), after checking that the only other row is the earlier one, unchanged.</summary>
    Private Shared Function Saved(ByVal earlier As Object(), ByVal id As String, ByVal score As String) As String()
        Dim rows() As DataRow = Exams()
        ' The earlier row must come back with the same values, so a screen that overwrote or
        ' edited it instead of adding a row fails here.
        Assert.Equal(earlier, rows.Single(Function(r) r("Κωδικός μαθητή").Equals("S-0")).ItemArray)
        ' Single requires exactly one new row. A screen that saved twice, or saved nothing, fails
        ' here before the ID check.
        Dim row As DataRow = rows.Single(Function(r) Not r("Κωδικός μαθητή").Equals("S-0"))
        Assert.Equal(id, row("Κωδικός μαθητή"))
        ' The columns are read in a fixed order, with the caller's score column third. ToString
        ' turns a numeric score such as 50 into "50", which lets the tests compare against plain
        ' string arrays.
        Return {"Επώνυμο", "Όνομα", score, "Ενότητα", "Ομάδα"}.Select(Function(c) row(c).ToString()).ToArray()
    End Function

    ''' <summary>No student and no score reached the database.</summary>
    Private Shared Sub NothingSaved(ByVal score As String)
        ' Assert.All passes on an empty table. It also passes on rows that exist but whose surname
        ' and score are both still null, so only a row carrying a student or a score fails it.
        Assert.All(Exams(), Sub(r) Assert.True(IsDBNull(r("Επώνυμο")) AndAlso IsDBNull(r(score))))
    End Sub

    ''' <summary>Types the course and chapter and clicks the select button; returns the messages shown.</summary>
    Private Shared Function Pick(ByVal course As ToolStripTextBox, ByVal chapter As ToolStripTextBox, ByVal button As ToolStripButton, ByVal c As String, ByVal g As String) As List(Of String)
        course.Text = c
        chapter.Text = g
        ' Ui.Messages returns the texts of any message boxes raised during the click. An empty
        ' list means the selection was accepted silently.
        Return Ui.Messages(AddressOf button.PerformClick)
    End Function

    ''' <summary>Types the student's ID, surname and name, each pushed into the exam row as leaving the box does.</summary>
    Private Shared Sub Student(ByVal form As Form, ByVal id As String)
        Dim typed() As String = {id, "Papas", "Nikos"}
        For i As Integer = 0 To 2
            ' Find searches nested containers, and Single requires exactly one box with that name
            ' on the screen. The names are picked by index so that typed(i) goes into the matching
            ' box.
            Dim box As TextBox = DirectCast(form.Controls.Find({"Κωδικός_μαθητήTextBox", "ΕπώνυμοTextBox", "ΌνομαTextBox"}(i), True).Single(), TextBox)
            box.Text = typed(i)
            ' WriteValue pushes the text through the Text binding at once, as losing focus would.
            ' Without it the bound row would keep its old values, because nothing here moves
            ' focus.
            box.DataBindings("Text").WriteValue()
        Next
    End Sub

    ''' <summary>
    ''' Drags the answer onto the blank: raises the blank's DragEnter and, if it accepts, DragDrop, with
    ''' the data the answer's MouseDown hands DoDragDrop (its text, as Copy).
    ''' </summary>
    Private Shared Sub Drag(ByVal answer As Label, ByVal blank As Label)
        ' The data carries the answer's text, with Copy as the only allowed effect. Effect starts
        ' as None, so the blank's DragEnter handler has to set it to Copy before the drop is
        ' raised.
        Dim e As New DragEventArgs(New DataObject(answer.Text), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
        Raise(blank, "OnDragEnter", e)
        ' The drop is raised only when the blank allows drops and its DragEnter accepted the copy,
        ' which mirrors how WinForms decides whether a drop happens.
        If blank.AllowDrop AndAlso e.Effect = DragDropEffects.Copy Then Raise(blank, "OnDragDrop", e)
    End Sub

    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        ' The On* methods are protected instance methods, so they are found with NonPublic and
        ' Instance flags. Invoking one runs every handler attached to the matching event, just as
        ' a real mouse action or timer interval would.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' In each scoring test a decoy exercise under C2 goes in first, so a screen that showed the
    ''' first row instead of the chosen C1/G1 one would display "Other" and fail.
    ''' </summary>
    <Fact>
    Public Sub TrueFalseExamIsScoredAndSaved()
        Ui.Run(Sub()
                   Put("Ασκήσεις Σωστού-Λάθους", "Ενότητα", "C2", "Ομάδα", "G1", "Ερώτηση 1", "Other")
                   Put("Ασκήσεις Σωστού-Λάθους", "Ενότητα", "C1", "Ομάδα", "G1", "Ερώτηση 1", "The sun is a star", "Απάντηση 1", True, "Απάντηση 3", True)
                   Dim earlier As Object() = ExamTests.Earlier()
                   ' The screen is opened through Form1's Button8, the way the program opens it.
                   Dim f As Form6 = Ui.Screen(Of Form6)(Function(m) m.Button8)
                   Assert.Empty(Pick(f.ΕνότηταToolStripTextBox1, f.ΟμάδαToolStripTextBox1, f.Επιλογή_ενότητας_ομάδαςToolStripButton1, "C1", "G1"))
                   Assert.Equal("The sun is a star", f.Ερώτηση_1Label2.Text)
                   ' In every flow here, Button1 is clicked before Student types into the bound
                   ' boxes, so this order should be kept.
                   f.Button1.PerformClick()
                   Student(f, "S-1")
                   ' True to all four: right on 1 and 3.
                   For Each answer As RadioButton In {f.RadioButton1, f.RadioButton3, f.RadioButton5, f.RadioButton7}
                       answer.Checked = True
                   Next
                   Assert.Empty(Ui.Messages(AddressOf f.Button2.PerformClick))
                   Assert.Equal({"Papas", "Nikos", "50", "C1", "G1"}, Saved(earlier, "S-1", "Σωστό-Λάθος"))
               End Sub)
    End Sub

    <Fact>
    Public Sub CourseAndChapterBoxesShowAtTheirDesignedWidth()
        Ui.Run(Sub()
                   Dim form As Form6 = Ui.Screen(Of Form6)(Function(main) main.Button8)
                   ' Both boxes must keep the 100-pixel width they were designed with when the
                   ' screen opens.
                   Assert.Equal({100, 100}, {form.ΕνότηταToolStripTextBox1.Width, form.ΟμάδαToolStripTextBox1.Width})
               End Sub)
    End Sub

    <Fact>
    Public Sub TrueFalseExamRefusesWhatIsMissing()
        Ui.Run(Sub()
                   Put("Ασκήσεις Σωστού-Λάθους", "Ενότητα", "C1", "Ομάδα", "G1", "Ερώτηση 1", "The sun is a star")
                   Dim f As Form6 = Ui.Screen(Of Form6)(Function(m) m.Button8)
                   ' On this screen an unknown chapter (G9) raises no message. It only leaves the
                   ' question label empty, as the next line checks.
                   Assert.Empty(Pick(f.ΕνότηταToolStripTextBox1, f.ΟμάδαToolStripTextBox1, f.Επιλογή_ενότητας_ομάδαςToolStripButton1, "C1", "G9"))
                   Assert.Equal("", f.Ερώτηση_1Label2.Text)
                   f.Button1.PerformClick()
                   Student(f, "")
                   ' An empty ID is refused before anything else is checked.
                   Assert.Equal({"Enter ID Student"}, Ui.Messages(AddressOf f.Button2.PerformClick))
                   Student(f, "S-1")
                   f.RadioButton1.Checked = True
                   ' With the ID set but only the first question answered, the save is refused as
                   ' incomplete.
                   Assert.Equal({"Please fill in the empty fields."}, Ui.Messages(AddressOf f.Button2.PerformClick))
                   ' Button3 is answered with a reminder to save, and the form stays open while
                   ' the exam is unsaved.
                   Assert.Equal({"Please save examination!"}, Ui.Messages(AddressOf f.Button3.PerformClick))
                   Assert.False(f.IsDisposed)
                   NothingSaved("Σωστό-Λάθος")
               End Sub)
    End Sub

    <Fact>
    Public Sub PairingExamIsScoredAndSaved()
        Ui.Run(Sub()
                   Put("Ασκήσεις αντιστοίχησης", "Ενότητα", "C2", "Ομάδα", "G1", "Πρόταση 1", "Other")
                   Put("Ασκήσεις αντιστοίχησης", "Ενότητα", "C1", "Ομάδα", "G1", "Πρόταση 1", "Athens",
                       "Απάντηση Α", "3", "Απάντηση Β", "1", "Απάντηση Γ", "5", "Απάντηση Δ", "2", "Απάντηση Ε", "4")
                   Dim earlier As Object() = ExamTests.Earlier()
                   Dim f As Form10 = Ui.Screen(Of Form10)(Function(m) m.Button9)
                   Assert.Empty(Pick(f.ΕνότηταToolStripTextBox, f.ΟμάδαToolStripTextBox, f.Επιλογή_ενότητας_ομάδαςToolStripButton, "C1", "G1"))
                   Assert.Equal("Athens", f.Πρόταση_1Label2.Text)
                   f.Button1.PerformClick()
                   Student(f, "S-1")
                   ' Right on A, B and C.
                   f.TextBox1.Text = "3" : f.TextBox2.Text = "1" : f.TextBox3.Text = "5" : f.TextBox4.Text = "4" : f.TextBox5.Text = "2"
                   Assert.Empty(Ui.Messages(AddressOf f.Button2.PerformClick))
                   Assert.Equal({"Papas", "Nikos", "60", "C1", "G1"}, Saved(earlier, "S-1", "Αντιστοίχηση"))
               End Sub)
    End Sub

    <Fact>
    Public Sub PairingExamRefusesWhatIsMissing()
        Ui.Run(Sub()
                   Put("Ασκήσεις αντιστοίχησης", "Ενότητα", "C1", "Ομάδα", "G1", "Πρόταση 1", "Athens")
                   Dim f As Form10 = Ui.Screen(Of Form10)(Function(m) m.Button9)
                   Assert.Empty(Pick(f.ΕνότηταToolStripTextBox, f.ΟμάδαToolStripTextBox, f.Επιλογή_ενότητας_ομάδαςToolStripButton, "C1", "G9"))
                   Assert.Equal("", f.Πρόταση_1Label2.Text)
                   f.Button1.PerformClick()
                   Student(f, "")
                   Assert.Equal({"Enter ID Student"}, Ui.Messages(AddressOf f.Button2.PerformClick))
                   Student(f, "S-1")
                   ' Only four of the five boxes are filled, so the save is refused with this
                   ' screen's own wording.
                   f.TextBox1.Text = "3" : f.TextBox2.Text = "1" : f.TextBox3.Text = "5" : f.TextBox4.Text = "4"
                   Assert.Equal({"Please fill in the number of empty fields"}, Ui.Messages(AddressOf f.Button2.PerformClick))
                   Assert.Equal({"Please save examination!"}, Ui.Messages(AddressOf f.Button4.PerformClick))
                   Assert.False(f.IsDisposed)
                   NothingSaved("Αντιστοίχηση")
               End Sub)
    End Sub

    <Fact>
    Public Sub MultipleChoiceExamIsScoredAndSaved()
        Ui.Run(Sub()
                   Put("Ασκήσεις επιλογής του σωστού", "Ενότητα", "C2", "Ομάδα", "G1", "Ερώτηση 1", "Other")
                   Put("Ασκήσεις επιλογής του σωστού", "Ενότητα", "C1", "Ομάδα", "G1", "Ερώτηση 1", "Capital of Greece?",
                       "Έλεγχος 1α", True, "Έλεγχος 2β", True, "Έλεγχος 3γ", True, "Έλεγχος 4δ", True)
                   Dim earlier As Object() = ExamTests.Earlier()
                   Dim f As Form12 = Ui.Screen(Of Form12)(Function(m) m.Button10)
                   Assert.Empty(Pick(f.ΕνότηταToolStripTextBox, f.ΟμάδαToolStripTextBox, f.Επιλογή_ενότητας_ομάδαςToolStripButton, "C1", "G1"))
                   Assert.Equal("Capital of Greece?", f.Ερώτηση_1Label2.Text)
                   f.Button1.PerformClick()
                   Student(f, "S-1")
                   ' 1α and 2β right, 3α and 4α wrong.
                   For Each answer As RadioButton In {f.RadioButton1, f.RadioButton6, f.RadioButton9, f.RadioButton13}
                       answer.Checked = True
                   Next
                   Assert.Empty(Ui.Messages(AddressOf f.Button2.PerformClick))
                   Assert.Equal({"Papas", "Nikos", "50", "C1", "G1"}, Saved(earlier, "S-1", "Επιλογή σωστού"))
               End Sub)
    End Sub

    <Fact>
    Public Sub MultipleChoiceExamRefusesWhatIsMissing()
        Ui.Run(Sub()
                   Put("Ασκήσεις επιλογής του σωστού", "Ενότητα", "C1", "Ομάδα", "G1", "Ερώτηση 1", "Capital of Greece?")
                   Dim f As Form12 = Ui.Screen(Of Form12)(Function(m) m.Button10)
                   Assert.Empty(Pick(f.ΕνότηταToolStripTextBox, f.ΟμάδαToolStripTextBox, f.Επιλογή_ενότητας_ομάδαςToolStripButton, "C1", "G9"))
                   Assert.Equal("", f.Ερώτηση_1Label2.Text)
                   f.Button1.PerformClick()
                   Student(f, "")
                   ' This screen uses its own wording for the missing ID, and then for an
                   ' unanswered first question, so each text is checked exactly.
                   Assert.Equal({"Please enter ID student!"}, Ui.Messages(AddressOf f.Button2.PerformClick))
                   Student(f, "S-1")
                   Assert.Equal({"Please select a answer in first question!"}, Ui.Messages(AddressOf f.Button2.PerformClick))
                   Assert.Equal({"Please save examination!"}, Ui.Messages(AddressOf f.Button7.PerformClick))
                   Assert.False(f.IsDisposed)
                   NothingSaved("Επιλογή σωστού")
               End Sub)
    End Sub

    <Fact>
    Public Sub WordCompletionExamIsScoredAndSaved()
        Ui.Run(Sub()
                   Put("Ασκήσεις συμπλήρωσης κενού", "Ενότητα", "C2", "Ομάδα", "G1", "Ερώτηση 1", "Other")
                   Put("Ασκήσεις συμπλήρωσης κενού", "Ενότητα", "C1", "Ομάδα", "G1", "Ερώτηση 1", "The ... is a star",
                       "Απάντηση 1", "sun", "Απάντηση 2", "moon", "Απάντηση 3", "earth", "Απάντηση 4", "mars", "Απάντηση 5", "venus")
                   Dim earlier As Object() = ExamTests.Earlier()
                   Dim f As Form14 = Ui.Screen(Of Form14)(Function(m) m.Button11)
                   Assert.Empty(Pick(f.ΕνότηταToolStripTextBox, f.ΟμάδαToolStripTextBox, f.Επιλογή_ενότητας_ομάδαςToolStripButton, "C1", "G1"))
                   Assert.Equal("The ... is a star", f.Ερώτηση_1Label2.Text)
                   ' On this screen Button7 plays the part Button1 plays on the others, and
                   ' Button6 saves.
                   f.Button7.PerformClick()
                   Student(f, "S-1")
                   ' The stored answers are sun, moon, earth, mars, venus. Typing venus and mars
                   ' in boxes 4 and 5 swaps them, so 3 of 5 are right, giving 60.
                   f.TextBox1.Text = "sun" : f.TextBox2.Text = "moon" : f.TextBox3.Text = "earth" : f.TextBox4.Text = "venus" : f.TextBox5.Text = "mars"
                   Assert.Empty(Ui.Messages(AddressOf f.Button6.PerformClick))
                   Assert.Equal({"Papas", "Nikos", "60", "C1", "G1"}, Saved(earlier, "S-1", "Συμπλήρωση κενού"))
               End Sub)
    End Sub

    <Fact>
    Public Sub WordCompletionExamRefusesWhatIsMissing()
        Ui.Run(Sub()
                   Put("Ασκήσεις συμπλήρωσης κενού", "Ενότητα", "C1", "Ομάδα", "G1", "Ερώτηση 1", "The ... is a star")
                   Dim f As Form14 = Ui.Screen(Of Form14)(Function(m) m.Button11)
                   Assert.Empty(Pick(f.ΕνότηταToolStripTextBox, f.ΟμάδαToolStripTextBox, f.Επιλογή_ενότητας_ομάδαςToolStripButton, "C1", "G9"))
                   Assert.Equal("", f.Ερώτηση_1Label2.Text)
                   f.Button7.PerformClick()
                   Student(f, "")
                   ' Only the missing-ID refusal is exercised on this screen before the close
                   ' attempt with Button5.
                   Assert.Equal({"Enter ID Student"}, Ui.Messages(AddressOf f.Button6.PerformClick))
                   Assert.Equal({"Please save examination!"}, Ui.Messages(AddressOf f.Button5.PerformClick))
                   Assert.False(f.IsDisposed)
                   NothingSaved("Συμπλήρωση κενού")
               End Sub)
    End Sub

    <Fact>
    Public Sub PhotoQuiz1ExamIsScoredAndSaved()
        Ui.Run(Sub()
                   Put("Ασκήσεις Φωτοκουίζ 1", "Ενότητα", "C2", "Ομάδα", "G1", "Απάντηση1", "Other")
                   Put("Ασκήσεις Φωτοκουίζ 1", "Ενότητα", "C1", "Ομάδα", "G1", "Όνομα1", "Lion", "Όνομα2", "Eagle", "Όνομα3", "Shark", "Όνομα4", "Frog",
                       "Απάντηση1", "Eagle", "Απάντηση2", "Lion", "Απάντηση3", "Frog", "Απάντηση4", "Shark", "Απάντηση5", "Snake")
                   Dim earlier As Object() = ExamTests.Earlier()
                   Dim f As Form16 = Ui.Screen(Of Form16)(Function(m) m.Button12)
                   Assert.Empty(Pick(f.ΕνότηταToolStripTextBox, f.ΟμάδαToolStripTextBox, f.Επιλογή_ενότητας_ομάδαςToolStripButton, "C1", "G1"))
                   ' The answer labels show the Απάντηση columns of the chosen row, so
                   ' Απάντηση1Label1 reads Eagle.
                   Assert.Equal("Eagle", f.Απάντηση1Label1.Text)
                   f.Button5.PerformClick()
                   Student(f, "S-1")
                   ' Lion, Eagle, Snake, Frog: right on 1, 2 and 4.
                   Drag(f.Απάντηση2Label1, f.Κενό1Label1)
                   Drag(f.Απάντηση1Label1, f.Κενό2Label1)
                   Drag(f.Απάντηση5Label1, f.Κενό3Label1)
                   Drag(f.Απάντηση3Label1, f.Κενό4Label1)
                   Assert.Empty(Ui.Messages(AddressOf f.Button6.PerformClick))
                   Assert.Equal({"Papas", "Nikos", "75", "C1", "G1"}, Saved(earlier, "S-1", "Φωτοκουίζ 1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub PhotoQuiz1ExamRefusesWhatIsMissing()
        Ui.Run(Sub()
                   Put("Ασκήσεις Φωτοκουίζ 1", "Ενότητα", "C1", "Ομάδα", "G1", "Απάντηση1", "Eagle", "Απάντηση2", "Lion", "Απάντηση3", "Frog", "Απάντηση4", "Shark")
                   Dim f As Form16 = Ui.Screen(Of Form16)(Function(m) m.Button12)
                   Assert.Empty(Pick(f.ΕνότηταToolStripTextBox, f.ΟμάδαToolStripTextBox, f.Επιλογή_ενότητας_ομάδαςToolStripButton, "C1", "G9"))
                   Assert.Equal("", f.Απάντηση1Label1.Text)
                   ' The row is picked again because the G9 pick emptied the answer labels, and
                   ' Drag carries whatever text the label holds.
                   Pick(f.ΕνότηταToolStripTextBox, f.ΟμάδαToolStripTextBox, f.Επιλογή_ενότητας_ομάδαςToolStripButton, "C1", "G1")
                   f.Button5.PerformClick()
                   Student(f, "")
                   Assert.Equal({"Please enter ID Student"}, Ui.Messages(AddressOf f.Button6.PerformClick))
                   Student(f, "S-1")
                   Drag(f.Απάντηση1Label1, f.Κενό1Label1)
                   Drag(f.Απάντηση2Label1, f.Κενό2Label1)
                   Drag(f.Απάντηση3Label1, f.Κενό3Label1)
                   Assert.Equal({"Please fill in the empty fields."}, Ui.Messages(AddressOf f.Button6.PerformClick))
                   ' Blank 4 gets Lion, which is already in blank 2. With every blank filled, the
                   ' duplicate is the only remaining reason for refusal.
                   Drag(f.Απάντηση2Label1, f.Κενό4Label1)
                   Assert.Equal({"Please enter different answers in empty fields."}, Ui.Messages(AddressOf f.Button6.PerformClick))
                   Assert.Equal({"Please save examination!"}, Ui.Messages(AddressOf f.Button7.PerformClick))
                   Assert.False(f.IsDisposed)
                   NothingSaved("Φωτοκουίζ 1")
               End Sub)
    End Sub

    ''' <summary>Puts in a photo quiz 2 exercise whose blank n sits at (x + n, y + n).</summary>
    Private Shared Sub PutPhotoQuiz2(ByVal course As String, ByVal x As Integer, ByVal y As Integer)
        ' Each blank n gets PosX = x + n and PosY = y + n, so the expected label positions in the
        ' tests follow from x and y alone.
        Put("Φωτοκουίζ 2", "Ενότητα", course, "Ομάδα", "G1", "Απάντηση1", "Alpha", "Απάντηση2", "Beta", "Απάντηση3", "Gamma", "Απάντηση4", "Delta", "Απάντηση5", "Epsilon",
            "PosX1", x + 1, "PosY1", y + 1, "PosX2", x + 2, "PosY2", y + 2, "PosX3", x + 3, "PosY3", y + 3, "PosX4", x + 4, "PosY4", y + 4, "PosX5", x + 5, "PosY5", y + 5)
    End Sub

    <Fact>
    Public Sub PhotoQuiz2ExamPlacesTheBlanksAndIsScoredAndSaved()
        Ui.Run(Sub()
                   PutPhotoQuiz2("C2", 500, 50)
                   PutPhotoQuiz2("C1", 100, 10)
                   Dim earlier As Object() = ExamTests.Earlier()
                   Dim f As Form18 = Ui.Screen(Of Form18)(Function(m) m.Button13)
                   Dim blanks() As Label = {f.Κενό1Label1, f.Κενό2Label1, f.Κενό3Label1, f.Κενό4Label1, f.Κενό5Label1}
                   ' At load, the first exercise's places; then the chosen one's.
                   Assert.Equal({501, 502, 503, 504, 505}, blanks.Select(Function(b) b.Left))
                   ' Top is PosY plus 225: the C2 PosY values 51 to 55 give 276 to 280.
                   Assert.Equal({276, 277, 278, 279, 280}, blanks.Select(Function(b) b.Top))
                   Assert.Empty(Pick(f.ΕνότηταToolStripTextBox1, f.ΟμάδαToolStripTextBox1, f.Select1ToolStripButton, "C1", "G1"))
                   ' After C1/G1 is picked the blanks move to that exercise: PosX 101 to 105 for
                   ' the lefts, and PosY 11 to 15 plus 225 for tops 236 to 240.
                   Assert.Equal({101, 102, 103, 104, 105}, blanks.Select(Function(b) b.Left))
                   Assert.Equal({236, 237, 238, 239, 240}, blanks.Select(Function(b) b.Top))
                   f.Button5.PerformClick()
                   Student(f, "S-1")
                   ' Alpha, Beta, Delta, Gamma, Epsilon: right on 1, 2 and 5.
                   Dim answers() As Label = {f.Απάντηση1Label1, f.Απάντηση2Label1, f.Απάντηση4Label1, f.Απάντηση3Label1, f.Απάντηση5Label1}
                   For i As Integer = 0 To 4
                       Drag(answers(i), blanks(i))
                   Next
                   Assert.Empty(Ui.Messages(AddressOf f.Button6.PerformClick))
                   Assert.Equal({"Papas", "Nikos", "60", "C1", "G1"}, Saved(earlier, "S-1", "Φωτοκουίζ 2"))
                   ' Right marks on the left of each pair, wrong marks on the right.
                   Dim marks() As PictureBox = {f.PictureBox1, f.PictureBox2, f.PictureBox3, f.PictureBox4, f.PictureBox5, f.PictureBox6, f.PictureBox7, f.PictureBox8, f.PictureBox9, f.PictureBox10}
                   ' Each blank owns two marks, PictureBox 2n−1 and 2n. Blanks 1, 2 and 5 were
                   ' right, so their first mark shows. Blanks 3 and 4 were wrong, so their second
                   ' mark shows.
                   Assert.Equal({True, False, True, False, False, True, False, True, True, False}, marks.Select(Function(m) m.Visible))
               End Sub)
    End Sub

    <Fact>
    Public Sub PhotoQuiz2ExamRefusesWhatIsMissing()
        Ui.Run(Sub()
                   PutPhotoQuiz2("C1", 100, 10)
                   Dim f As Form18 = Ui.Screen(Of Form18)(Function(m) m.Button13)
                   ' An exercise with only its first blank placed moves only that blank.
                   Put("Φωτοκουίζ 2", "Ενότητα", "C3", "Ομάδα", "G1", "PosX1", 300, "PosY1", 30)
                   Assert.Empty(Pick(f.ΕνότηταToolStripTextBox1, f.ΟμάδαToolStripTextBox1, f.Select1ToolStripButton, "C3", "G1"))
                   ' Only blank 1 moves to 300. The other blanks keep the lefts the screen gave
                   ' them at load from the C1 exercise (x = 100), so the select leaves missing
                   ' positions alone.
                   Assert.Equal({300, 102, 103, 104, 105}, {f.Κενό1Label1.Left, f.Κενό2Label1.Left, f.Κενό3Label1.Left, f.Κενό4Label1.Left, f.Κενό5Label1.Left})
                   ' Unlike the other screens, this one reports an unknown course or chapter with
                   ' a message.
                   Assert.Equal({"The Course or Chapter does not exist."}, Pick(f.ΕνότηταToolStripTextBox1, f.ΟμάδαToolStripTextBox1, f.Select1ToolStripButton, "C1", "G9"))
                   Assert.Equal("", f.Απάντηση1Label1.Text)
                   Pick(f.ΕνότηταToolStripTextBox1, f.ΟμάδαToolStripTextBox1, f.Select1ToolStripButton, "C1", "G1")
                   f.Button5.PerformClick()
                   Student(f, "")
                   Assert.Equal({"Enter ID Student"}, Ui.Messages(AddressOf f.Button6.PerformClick))
                   Student(f, "S-1")
                   Dim blanks() As Label = {f.Κενό1Label1, f.Κενό2Label1, f.Κενό3Label1, f.Κενό4Label1, f.Κενό5Label1}
                   ' The fifth answer repeats Απάντηση1, so once all blanks are filled the only
                   ' fault left is the duplicate Alpha.
                   Dim answers() As Label = {f.Απάντηση1Label1, f.Απάντηση2Label1, f.Απάντηση3Label1, f.Απάντηση4Label1, f.Απάντηση1Label1}
                   For i As Integer = 0 To 3
                       Drag(answers(i), blanks(i))
                   Next
                   Assert.Equal({"Please fill in the empty fields."}, Ui.Messages(AddressOf f.Button6.PerformClick))
                   Drag(answers(4), blanks(4))
                   Assert.Equal({"Please enter different answers to the blank fields."}, Ui.Messages(AddressOf f.Button6.PerformClick))
                   Assert.Equal({"Please save examination!"}, Ui.Messages(AddressOf f.Button7.PerformClick))
                   Assert.False(f.IsDisposed)
                   NothingSaved("Φωτοκουίζ 2")
               End Sub)
    End Sub

    ''' <summary>Clicks the screen's button showing the text.</summary>
    Private Shared Sub Click(ByVal parent As Control, ByVal text As String)
        For Each c As Control In parent.Controls
            ' The check is recursive, so buttons inside nested containers are found. Every button
            ' carrying the text is clicked, and the search also descends into each button's own
            ' children.
            If TypeOf c Is Button AndAlso c.Text = text Then DirectCast(c, Button).PerformClick()
            Click(c, text)
        Next
    End Sub

    ''' <summary>One tick of the timer, as its interval's end raises it.</summary>
    Private Shared Sub Tick(ByVal timer As Timer)
        ' OnTick raises the timer's Tick event at once, so a test controls exactly how many
        ' intervals pass.
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Each row gives the number of Form1's button that opens a screen, the screen's form name, and
    ''' the label that shows the countdown.
    ''' </summary>
    <Theory>
    <InlineData(8, "Form6", "Label5")>
    <InlineData(9, "Form10", "Label6")>
    <InlineData(10, "Form12", "Label2")>
    <InlineData(11, "Form14", "Label2")>
    <InlineData(12, "Form16", "Label2")>
    <InlineData(13, "Form18", "Label2")>
    Public Sub CountdownRunsFromTheChosenTime(ByVal button As Integer, ByVal name As String, ByVal display As String)
        Ui.Run(Sub()
                   My.MyProject.Forms.Form1.Show()
                   DirectCast(My.MyProject.Forms.Form1.Controls("Button" & button), Button).PerformClick()
                   ' The screen is looked up only after pumping messages, so Application.OpenForms
                   ' already holds it when it is fetched by name.
                   Ui.Pump()
                   Dim f As Form = Application.OpenForms(name)
                   Dim shown As Control = f.Controls.Find(display, True).Single()
                   ' The timer is taken from the form's designer container field, and Single
                   ' requires exactly one Timer component there.
                   Dim timer As Timer = DirectCast(f.GetType().GetField("components", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), ComponentModel.IContainer).Components.OfType(Of Timer)().Single()
                   Dim seen As New List(Of String)
                   ' The handler is attached before Change Time, so seen also records the value
                   ' that Change Time puts on the display.
                   AddHandler shown.TextChanged, Sub() seen.Add(shown.Text)

                   ' Ui.Inputs answers the prompt with "2" and returns the prompt texts it saw.
                   Assert.Equal({"Change Time:"}, Ui.Inputs(Sub() Click(f, "Change Time"), "2"))
                   Dim ended As List(Of String) = Ui.Messages(Sub()
                                                                  Click(f, "START")
                                                                  Assert.True(timer.Enabled)
                                                                  Assert.Equal(1000, timer.Interval)
                                                                  For i As Integer = 1 To 3
                                                                      Tick(timer)
                                                                  Next
                                                              End Sub)
                   ' The end message is compared ignoring case.
                   Assert.Equal("End Time!", ended.Single(), ignoreCase:=True)
                   ' With a time of 2, seen runs through the typed 2, then 1 and 0, and after the
                   ' third tick the display is back at 2 along with the end message. The timer is
                   ' also off afterwards.
                   Assert.Equal({"2", "1", "0", "2"}, seen)
                   Assert.False(timer.Enabled)

                   ' STOP keeps the count, REFRESH puts the chosen time back.
                   Assert.Empty(Ui.Messages(Sub()
                                                Click(f, "START")
                                                Tick(timer)
                                                Click(f, "STOP")
                                                Assert.False(timer.Enabled)
                                                Click(f, "START")
                                                Tick(timer)
                                                Click(f, "STOP")
                                            End Sub))
                   ' No end message appears during this stop-and-resume run, the timer stays off
                   ' after each STOP, and the display is left at 1 rather than being reset.
                   Assert.Equal("1", shown.Text)
                   Click(f, "REFRESH")
                   Assert.Equal("2", shown.Text)

                   ' An empty time asks again and doesn't start.
                   Ui.Inputs(Sub() Click(f, "Change Time"))
                   Dim asked As List(Of String) = Nothing
                   ' START with no time set shows the message and asks again with the same prompt.
                   ' The answer 3 reaches the display, but the countdown is not started.
                   Dim told As List(Of String) = Ui.Messages(Sub() asked = Ui.Inputs(Sub() Click(f, "START"), "3"))
                   Assert.StartsWith("Please enter new time", told.Single())
                   Assert.Equal({"Change Time:"}, asked)
                   Assert.Equal("3", shown.Text)
                   Assert.False(timer.Enabled)

                   ' Change Time cancelled while the countdown runs: the next tick stops it.
                   Click(f, "START")
                   ' Change Time is cancelled while the timer runs, and the next tick then turns
                   ' the timer off.
                   Ui.Inputs(Sub() Click(f, "Change Time"))
                   Tick(timer)
                   Assert.False(timer.Enabled)

                   ' A time below zero ends at the first tick.
                   Ui.Inputs(Sub() Click(f, "Change Time"), "-1")
                   ' With -1 as the time, the first tick already produces exactly one message.
                   Assert.Single(Ui.Messages(Sub()
                                                 Click(f, "START")
                                                 Tick(timer)
                                             End Sub))
               End Sub)
    End Sub

End Class
