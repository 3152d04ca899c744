' Reads and writes the program's SQLite tables, with one adapter object for each table. An adapter
' keeps only its table's name; each call opens its own connection through OpenConnection, which
' first gives an empty database the schema, and disposes it before returning. A fill builds a
' SELECT with one parameterised equality test per column given. Update writes the rows in one
' DataRowState and copies the database's new row id into a single auto-numbered key.
' TableAdapterManager calls Update state by state across every adapter it holds, so the inserts of
' all tables run before all updates (or the reverse) and deletes always come last.
Namespace _MyDatabase_2DataSetTableAdapters

    ''' <summary>
    ''' What every table adapter shares: it reads and writes one table of the database that
    ''' My.Settings.MyDatabase_2ConnectionString names, and a new database file gets the schema
    ''' first.
    ''' </summary>
    Public MustInherit Class TableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' The name as the database spells it, with spaces or a hyphen, which is why every SQL
        ''' string here wraps it in brackets.
        ''' </summary>
        Private ReadOnly tableName As String

        Protected Sub New(ByVal tableName As String)
            Me.tableName = tableName
            ' Defaults to True, so a fill replaces the table's rows; with False the fetched rows
            ' are added to those already there, merged by primary key where the table has one.
            ClearBeforeFill = True
        End Sub

        Public Property ClearBeforeFill As Boolean

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            ' With no columns the WHERE loop doesn't run, so every row of the table is loaded.
            Return FillWhere(dataTable, {})
        End Function

        ''' <summary>Fills the table with the rows whose columns equal the given values, in order.</summary>
        Protected Function FillWhere(ByVal dataTable As DataTable, ByVal columns() As String, ByVal ParamArray values() As String) As Integer
            Using connection = OpenConnection(),
                  adapter As New Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM [" & tableName & "]", connection)
                ' Example: columns {"Ενότητα", "Ομάδα"} with values "A", "B" give SELECT * FROM
                ' [table] WHERE [Ενότητα] = @p0 AND [Ομάδα] = @p1, with @p0 = "A" and @p1 = "B".
                ' Column names go into the text and values only into parameters; values must have
                ' at least one entry per column, and any extra values are ignored.
                For i As Integer = 0 To columns.Length - 1
                    adapter.SelectCommand.CommandText &= If(i = 0, " WHERE ", " AND ") & "[" & columns(i) & "] = @p" & i
                    adapter.SelectCommand.Parameters.AddWithValue("@p" & i, values(i))
                Next
                ' The clear runs before the query, so if Fill throws, the table has already been
                ' emptied.
                If ClearBeforeFill Then
                    dataTable.Clear()
                End If
                Return adapter.Fill(dataTable)
            End Using
        End Function

        ''' <summary>Writes the table's rows that are in the given state to the database.</summary>
        Friend Function Update(ByVal dataSet As DataSet, ByVal state As DataRowState) As Integer
            ' Rows are picked by state so the caller can order inserts, updates and deletes.
            ' Deleted rows are still in Rows until their changes are accepted, so they are found
            ' here too.
            Dim rows() As DataRow = dataSet.Tables(tableName).Rows.Cast(Of DataRow)().Where(Function(row) row.RowState = state).ToArray()
            ' A table with nothing in this state returns 0 without opening a connection.
            If rows.Length = 0 Then
                Return 0
            End If
            ' The command builder derives INSERT, UPDATE and DELETE from this SELECT; updates and
            ' deletes find their rows by the table's primary key.
            Using connection = OpenConnection(),
                  adapter As New Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM [" & tableName & "]", connection),
                  builder As New Mono.Data.Sqlite.SqliteCommandBuilder(adapter)
                ' A row just inserted takes the key the database gave it, so later edits find it.
                AddHandler adapter.RowUpdated,
                    Sub(sender As Object, e As System.Data.Common.RowUpdatedEventArgs)
                        Dim key() As DataColumn = e.Row.Table.PrimaryKey
                        ' Runs only after a successful insert into a table whose key is one
                        ' auto-numbered column. A new row's key is negative (the DataSet seeds -1,
                        ' -2, …); for example -1 becomes the database's id 5. Without this step, a
                        ' later update or delete of that row would look for key -1 and match
                        ' nothing. last_insert_rowid is kept per connection, so the query must use
                        ' this same connection.
                        If e.StatementType = StatementType.Insert AndAlso e.Status = UpdateStatus.Continue AndAlso key.Length = 1 AndAlso key(0).AutoIncrement Then
                            Using command As New Mono.Data.Sqlite.SqliteCommand("SELECT last_insert_rowid()", connection)
                                e.Row(key(0)) = command.ExecuteScalar()
                            End Using
                        End If
                    End Sub
                ' By default each written row's changes are accepted, so a second call finds no
                ' rows left in that state. The result is the number of rows written.
                Return adapter.Update(rows)
            End Using
        End Function

        Private Shared Function OpenConnection() As Mono.Data.Sqlite.SqliteConnection
            Dim connection As New Mono.Data.Sqlite.SqliteConnection(My.Settings.MyDatabase_2ConnectionString)
            connection.Open()
            ' A new file has no schema objects at all (count 0) and receives the schema. A file
            ' with any object is left as it is, without checking its tables.
            Using command As New Mono.Data.Sqlite.SqliteCommand("SELECT count(*) FROM sqlite_master", connection)
                If CLng(command.ExecuteScalar()) = 0 Then
                    _MyDatabase_2DataSet.CreateSchema(connection)
                End If
            End Using
            ' Returned open; the caller owns it and disposes it.
            Return connection
        End Function

    End Class

    ''' <summary>An exercise table, looked up by course (Ενότητα) and chapter (Ομάδα).</summary>
    Public MustInherit Class ExerciseTableAdapter
        Inherits TableAdapter

        Protected Sub New(ByVal tableName As String)
            MyBase.New(tableName)
        End Sub

        ''' <summary>
        ''' Both values must match exactly. A row with a different course or chapter isn't loaded.
        ''' </summary>
        Public Function Επιλογή_ενότητας_ομάδας(ByVal dataTable As DataTable, ByVal Ενότητα As String, ByVal Ομάδα As String) As Integer
            Return FillWhere(dataTable, {"Ενότητα", "Ομάδα"}, Ενότητα, Ομάδα)
        End Function

    End Class

    Public Class Εισαγωγή_ΜαθητώνTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("Εισαγωγή Μαθητών")
        End Sub

        Public Function FillByStudent(ByVal dataTable As DataTable, ByVal Επώνυμο As String, ByVal Όνομα As String, ByVal Τάξη As String) As Integer
            Return FillWhere(dataTable, {"Επώνυμο", "Όνομα", "Τάξη"}, Επώνυμο, Όνομα, Τάξη)
        End Function

    End Class

    Public Class Εισαγωγή_εξέτασηςTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("Εισαγωγή εξέτασης")
        End Sub

    End Class

    Public Class Ασκήσεις_Σωστού_ΛάθουςTableAdapter
        Inherits ExerciseTableAdapter

        Public Sub New()
            MyBase.New("Ασκήσεις Σωστού-Λάθους")
        End Sub

    End Class

    Public Class Ασκήσεις_αντιστοίχησηςTableAdapter
        Inherits ExerciseTableAdapter

        Public Sub New()
            MyBase.New("Ασκήσεις αντιστοίχησης")
        End Sub

    End Class

    Public Class Ασκήσεις_επιλογής_του_σωστούTableAdapter
        Inherits ExerciseTableAdapter

        Public Sub New()
            MyBase.New("Ασκήσεις επιλογής του σωστού")
        End Sub

    End Class

    Public Class Ασκήσεις_συμπλήρωσης_κενούTableAdapter
        Inherits ExerciseTableAdapter

        Public Sub New()
            MyBase.New("Ασκήσεις συμπλήρωσης κενού")
        End Sub

    End Class

    Public Class Ασκήσεις_Φωτοκουίζ_1TableAdapter
        Inherits ExerciseTableAdapter

        Public Sub New()
            MyBase.New("Ασκήσεις Φωτοκουίζ 1")
        End Sub

    End Class

    Public Class Φωτοκουίζ_2TableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("Φωτοκουίζ 2")
        End Sub

        ''' <summary>
        ''' The same course-and-chapter filter as ExerciseTableAdapter, but this adapter derives
        ''' directly from TableAdapter and exposes the filter under this name.
        ''' </summary>
        Public Function Select1(ByVal dataTable As DataTable, ByVal Ενότητα As String, ByVal Ομάδα As String) As Integer
            Return FillWhere(dataTable, {"Ενότητα", "Ομάδα"}, Ενότητα, Ομάδα)
        End Function

    End Class

    ''' <summary>
    ''' Writes the changes of every adapter it holds, in the order UpdateOrder gives, deletes last.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Both orders put deletes last; the option only chooses whether inserts or updates run
        ''' first.
        ''' </summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Εισαγωγή_ΜαθητώνTableAdapter As Εισαγωγή_ΜαθητώνTableAdapter
        Public Property Εισαγωγή_εξέτασηςTableAdapter As Εισαγωγή_εξέτασηςTableAdapter
        Public Property Ασκήσεις_Σωστού_ΛάθουςTableAdapter As Ασκήσεις_Σωστού_ΛάθουςTableAdapter
        Public Property Ασκήσεις_αντιστοίχησηςTableAdapter As Ασκήσεις_αντιστοίχησηςTableAdapter
        Public Property Ασκήσεις_επιλογής_του_σωστούTableAdapter As Ασκήσεις_επιλογής_του_σωστούTableAdapter
        Public Property Ασκήσεις_συμπλήρωσης_κενούTableAdapter As Ασκήσεις_συμπλήρωσης_κενούTableAdapter
        Public Property Ασκήσεις_Φωτοκουίζ_1TableAdapter As Ασκήσεις_Φωτοκουίζ_1TableAdapter
        Public Property Φωτοκουίζ_2TableAdapter As Φωτοκουίζ_2TableAdapter

        Public Function UpdateAll(ByVal dataSet As _MyDatabase_2DataSet) As Integer
            ' Adapters left Nothing are skipped, so a manager with only one adapter set writes
            ' only that table.
            Dim adapters() As TableAdapter = {Εισαγωγή_ΜαθητώνTableAdapter, Εισαγωγή_εξέτασηςTableAdapter, Ασκήσεις_Σωστού_ΛάθουςTableAdapter,
                Ασκήσεις_αντιστοίχησηςTableAdapter, Ασκήσεις_επιλογής_του_σωστούTableAdapter, Ασκήσεις_συμπλήρωσης_κενούTableAdapter,
                Ασκήσεις_Φωτοκουίζ_1TableAdapter, Φωτοκουίζ_2TableAdapter}
            Dim order() As DataRowState = {DataRowState.Added, DataRowState.Modified, DataRowState.Deleted}
            If UpdateOrder = UpdateOrderOption.UpdateInsertDelete Then
                order = {DataRowState.Modified, DataRowState.Added, DataRowState.Deleted}
            End If
            Dim result As Integer = 0
            ' State by state, then table by table in the listed order. For example, a new student
            ' and a deleted exam row: the student is inserted in the first pass and the exam row
            ' is deleted in the third.
            For Each state As DataRowState In order
                For Each adapter As TableAdapter In adapters
                    If adapter IsNot Nothing Then
                        result += adapter.Update(dataSet, state)
                    End If
                Next
            Next
            ' The total over all passes: two inserts return 2, and a later call with one update
            ' and one delete also returns 2.
            Return result
        End Function

    End Class

End Namespace
