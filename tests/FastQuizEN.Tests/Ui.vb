Imports System.Collections.Concurrent
Imports System.Linq
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports FastQuizEN._MyDatabase_2DataSetTableAdapters

' Mono's WinForms wants every form on one thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared by the tests that drive the program's forms: runs each step on one UI thread, starts
''' from default settings with no form open, and answers message boxes while recording their text.
''' </summary>
Public Module Ui

    Private ReadOnly work As New BlockingCollection(Of Action)
    Private uiThread As Thread

    ''' <summary>Runs the step on the one UI thread and waits for it; a failure is rethrown here.</summary>
    Public Sub Run(ByVal stepToRun As Action)
        SyncLock work
            If uiThread Is Nothing Then
                uiThread = New Thread(Sub()
                                          For Each item As Action In work.GetConsumingEnumerable()
                                              item()
                                          Next
                                      End Sub)
                uiThread.IsBackground = True
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.Start()
            End If
        End SyncLock
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         stepToRun()
                     Catch ex As Exception
                         failure = ExceptionDispatchInfo.Capture(ex)
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("UI step still running (an unanswered dialog?)")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Lets a Show, Close or Load take effect.</summary>
    Public Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Closes every open form and puts the settings back to their defaults.</summary>
    Public Sub Fresh()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
            f.Dispose()
        Next
        Pump()
        My.Settings.Reset()
    End Sub

    ''' <summary>
    ''' Types into the control bound to the column and pushes it into the row, as leaving the control
    ''' would (Mono's EndEdit doesn't pull bound values).
    ''' </summary>
    Public Sub Enter(ByVal form As Control, ByVal column As String, ByVal text As String)
        Dim box As TextBox = TextBoxOf(form, column)
        box.Text = text
        box.DataBindings("Text").WriteValue()
    End Sub

    Private Function TextBoxOf(ByVal parent As Control, ByVal column As String) As TextBox
        For Each c As Control In parent.Controls
            If TypeOf c Is TextBox AndAlso c.DataBindings("Text") IsNot Nothing AndAlso c.DataBindings("Text").BindingMemberInfo.BindingField = column Then Return c
            Dim inner As TextBox = TextBoxOf(c, column)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>Shows Form1 and clicks its button for the screen, as the user does; returns the screen.</summary>
    Public Function Screen(Of T As Form)(ByVal button As Func(Of Form1, Button)) As T
        My.MyProject.Forms.Form1.Show()
        button(My.MyProject.Forms.Form1).PerformClick()
        Pump()
        Return Open(Of T)()
    End Function

    ''' <summary>The open form of the given type, or Nothing.</summary>
    Public Function Open(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) Not f.IsDisposed)
    End Function

    ''' <summary>
    ''' Runs the step, answering every message box that opens with the given button (or closing it),
    ''' and returns the boxes' texts in order.
    ''' </summary>
    Public Function Messages(ByVal stepToRun As Action, Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Return Answering(stepToRun, Function(f) f.GetType().Name = "MessageBoxForm",
            Function(box, count)
                ' Mono's Yes button has no DialogResult of its own.
                Dim button As Button = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = answer OrElse b.Text = answer.ToString())
                If button IsNot Nothing Then button.PerformClick() Else box.Close()
                ' Mono's MessageBoxForm paints its text from this field.
                Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
            End Function)
    End Function

    ''' <summary>
    ''' Runs the step, answering each input box that opens with the next of the answers (Nothing, or
    ''' none left, cancels it), and returns the boxes' prompts. Mono's InputBox is a plain Form holding
    ''' a Label, a TextBox and OK/Cancel buttons.
    ''' </summary>
    Public Function Inputs(ByVal stepToRun As Action, ByVal ParamArray answers() As String) As List(Of String)
        Return Answering(stepToRun, Function(f) f.GetType() Is GetType(Form) AndAlso f.Controls.OfType(Of TextBox)().Any(),
            Function(box, count)
                Dim answer As String = If(count < answers.Length, answers(count), Nothing)
                Dim prompt As String = box.Controls.OfType(Of Label)().Single().Text
                box.Controls.OfType(Of TextBox)().Single().Text = answer
                box.Controls.OfType(Of Button)().Single(Function(b) b.DialogResult = If(answer Is Nothing, DialogResult.Cancel, DialogResult.OK)).PerformClick()
                Return prompt
            End Function)
    End Function

    ''' <summary>
    ''' Runs the step while a timer answers each dialog that opens (its modal loop keeps the timer
    ''' ticking); returns what the answers recorded, in order.
    ''' </summary>
    Private Function Answering(ByVal stepToRun As Action, ByVal isDialog As Func(Of Form, Boolean), ByVal answerIt As Func(Of Form, Integer, String)) As List(Of String)
        Dim recorded As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim watcher As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler watcher.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(isDialog).ToList()
                    If answered.Add(box) Then recorded.Add(answerIt(box, recorded.Count))
                Next
            End Sub
        watcher.Start()
        Try
            stepToRun()
            Pump()
        Finally
            watcher.Dispose()
        End Try
        Return recorded
    End Function

    ''' <summary>Points the program's database at a new, empty folder: the next use makes a fresh file there.</summary>
    Public Sub FreshDatabase()
        Dim folder As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "db-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
    End Sub

End Module

''' <summary>
''' Tests of the database screens: each starts with no form open, default settings and an empty
''' database, and closes its screens at the end (Mono, finalizing a screen left open at exit, can
''' crash the run).
''' </summary>
Public MustInherit Class ScreenTests
    Implements IDisposable

    Protected Sub New()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Ui.FreshDatabase()
               End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(AddressOf Ui.Fresh)
    End Sub

    ''' <summary>Puts a row (column, value, column, value...) into the database through the adapters.</summary>
    Protected Shared Sub Put(ByVal table As String, ByVal ParamArray values() As Object)
        Dim data As New _MyDatabase_2DataSet()
        Dim row As DataRow = data.Tables(table).NewRow()
        For i As Integer = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        data.Tables(table).Rows.Add(row)
        Call New TableAdapterManager With {.Εισαγωγή_ΜαθητώνTableAdapter = New Εισαγωγή_ΜαθητώνTableAdapter(),
            .Εισαγωγή_εξέτασηςTableAdapter = New Εισαγωγή_εξέτασηςTableAdapter(),
            .Ασκήσεις_Σωστού_ΛάθουςTableAdapter = New Ασκήσεις_Σωστού_ΛάθουςTableAdapter(),
            .Ασκήσεις_αντιστοίχησηςTableAdapter = New Ασκήσεις_αντιστοίχησηςTableAdapter(),
            .Ασκήσεις_επιλογής_του_σωστούTableAdapter = New Ασκήσεις_επιλογής_του_σωστούTableAdapter(),
            .Ασκήσεις_συμπλήρωσης_κενούTableAdapter = New Ασκήσεις_συμπλήρωσης_κενούTableAdapter(),
            .Ασκήσεις_Φωτοκουίζ_1TableAdapter = New Ασκήσεις_Φωτοκουίζ_1TableAdapter(),
            .Φωτοκουίζ_2TableAdapter = New Φωτοκουίζ_2TableAdapter()}.UpdateAll(data)
    End Sub

    ''' <summary>The table as a fresh Fill returns it.</summary>
    Protected Shared Function Stored(ByVal fill As Func(Of _MyDatabase_2DataSet, DataTable)) As DataRow()
        Dim data As New _MyDatabase_2DataSet()
        Dim table As DataTable = fill(data)
        Return table.Rows.Cast(Of DataRow)().ToArray()
    End Function

End Class
