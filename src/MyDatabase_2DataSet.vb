''' <summary>
''' The program's typed DataSet: one table for each table that MyDatabase_2.sql creates, under the
''' table's own name and with the columns, types and keys the schema gives it.
''' </summary>
Public Class _MyDatabase_2DataSet
    Inherits System.Data.DataSet

    Public Sub New()
        DataSetName = "_MyDatabase_2DataSet"
        ' The tables take their columns from the schema itself, applied to an empty database.
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=:memory:")
            connection.Open()
            CreateSchema(connection)
            Dim names As New List(Of String)
            Using command As New Mono.Data.Sqlite.SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name <> 'sqlite_sequence'", connection),
                  reader = command.ExecuteReader()
                While reader.Read()
                    names.Add(reader.GetString(0))
                End While
            End Using
            For Each name As String In names
                Using adapter As New Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM [" & name & "]", connection)
                    adapter.FillSchema(Me, SchemaType.Source, name)
                End Using
            Next
        End Using
        For Each table As DataTable In Tables
            For Each column As DataColumn In table.Columns
                ' A new row's auto-numbered key stays below zero until the database gives it its
                ' own, and a new row's Yes/No answer is No.
                If column.AutoIncrement Then
                    column.AutoIncrementSeed = -1
                    column.AutoIncrementStep = -1
                ElseIf column.DataType Is GetType(Boolean) Then
                    column.DefaultValue = False
                End If
            Next
        Next
        ' A DateTimePicker bound to a new row doesn't write its date under Mono, so a new exam is
        ' dated today.
        Εισαγωγή_εξέτασης.Columns("Ημερομηνία").DefaultValue = Date.Today
    End Sub

    ''' <summary>Creates the program's tables in an empty database.</summary>
    Friend Shared Sub CreateSchema(ByVal connection As Mono.Data.Sqlite.SqliteConnection)
        Using reader As New IO.StreamReader(GetType(_MyDatabase_2DataSet).Assembly.GetManifestResourceStream("MyDatabase_2.sql")),
              command As New Mono.Data.Sqlite.SqliteCommand(reader.ReadToEnd(), connection)
            command.ExecuteNonQuery()
        End Using
    End Sub

    Public ReadOnly Property Εισαγωγή_Μαθητών As DataTable
        Get
            Return Tables("Εισαγωγή Μαθητών")
        End Get
    End Property

    Public ReadOnly Property Εισαγωγή_εξέτασης As DataTable
        Get
            Return Tables("Εισαγωγή εξέτασης")
        End Get
    End Property

    Public ReadOnly Property _Ασκήσεις_Σωστού_Λάθους As DataTable
        Get
            Return Tables("Ασκήσεις Σωστού-Λάθους")
        End Get
    End Property

    Public ReadOnly Property Ασκήσεις_αντιστοίχησης As DataTable
        Get
            Return Tables("Ασκήσεις αντιστοίχησης")
        End Get
    End Property

    Public ReadOnly Property Ασκήσεις_επιλογής_του_σωστού As DataTable
        Get
            Return Tables("Ασκήσεις επιλογής του σωστού")
        End Get
    End Property

    Public ReadOnly Property Ασκήσεις_συμπλήρωσης_κενού As DataTable
        Get
            Return Tables("Ασκήσεις συμπλήρωσης κενού")
        End Get
    End Property

    Public ReadOnly Property Ασκήσεις_Φωτοκουίζ_1 As DataTable
        Get
            Return Tables("Ασκήσεις Φωτοκουίζ 1")
        End Get
    End Property

    Public ReadOnly Property Φωτοκουίζ_2 As DataTable
        Get
            Return Tables("Φωτοκουίζ 2")
        End Get
    End Property

End Class
