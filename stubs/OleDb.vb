' STAND-IN FOR SYSTEM.DATA.OLEDB: MONO LEAVES IT UNIMPLEMENTED AND NO ACCESS ENGINE RUNS HERE.
' THE PROGRAM COMPILES THIS FILE IN WHEN NOT BUILT ON WINDOWS. IT HAS ONLY THE MEMBERS THE
' SCREENS CALL AND HANDS THEIR SQL ON TO SQLITE (MONO.DATA.SQLITE), KEEPING THE DATABASE IN
' THE FILE THAT DATA SOURCE NAMES.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly sqlite As SqliteConnection
        Private ReadOnly file As String

        Public Sub New(ByVal connectionString As String)
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            file = CStr(builder("Data Source"))
            sqlite = New SqliteConnection("Data Source=" & file)
        End Sub

        ' A DATABASE NOT ON DISK YET IS MADE BY THE .SQL OF THE SAME NAME BESIDE IT.
        Public Sub Open()
            Dim create As Boolean = Not IO.File.Exists(file)
            sqlite.Open()
            If create Then
                Dim script As New SqliteCommand(IO.File.ReadAllText(IO.Path.ChangeExtension(file, ".sql")), sqlite)
                script.ExecuteNonQuery()
            End If
        End Sub

        Public Sub Close()
            sqlite.Close()
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(sqlite.BeginTransaction())
        End Function
    End Class

    Public Class OleDbTransaction
        Friend ReadOnly sqlite As SqliteTransaction

        Friend Sub New(ByVal transaction As SqliteTransaction)
            sqlite = transaction
        End Sub

        Public Sub Commit()
            sqlite.Commit()
        End Sub

        Public Sub Rollback()
            sqlite.Rollback()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly sqlite As SqliteCommand
        Private ReadOnly owner As OleDbConnection

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection, Optional ByVal transaction As OleDbTransaction = Nothing)
            owner = connection
            sqlite = New SqliteCommand(sql, connection.sqlite)
            If transaction IsNot Nothing Then sqlite.Transaction = transaction.sqlite
        End Sub

        Public ReadOnly Property Connection As OleDbConnection
            Get
                Return owner
            End Get
        End Property

        ' AS IN OLE DB, THE ? MARKERS TAKE THE VALUES BY POSITION: SQLITE BINDS A PARAMETER
        ' WHOSE NAME THE STATEMENT DOES NOT HOLD TO THE MARKER AT ITS INDEX.
        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return sqlite.Parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return sqlite.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly command As OleDbCommand

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            command = New OleDbCommand(sql, connection)
        End Sub

        Public Sub New(ByVal sql As String, ByVal connectionString As String)
            Me.New(sql, New OleDbConnection(connectionString))
        End Sub

        Public ReadOnly Property SelectCommand As OleDbCommand
            Get
                Return command
            End Get
        End Property

        ' FILL OPENS AND CLOSES A CONNECTION THAT STARTS CLOSED, AND LEAVES AN OPEN ONE OPEN.
        Public Function Fill(ByVal table As DataTable) As Integer
            Dim closed As Boolean = command.sqlite.Connection.State = ConnectionState.Closed
            If closed Then command.Connection.Open()
            ' SQLITE TYPES A REAL COLUMN AS SINGLE; ACCESS HANDS ITS NUMBERS ON AS DOUBLE, SO THOSE
            ' COLUMNS TAKE THE STORED VALUE AS A DOUBLE.
            Using reader As SqliteDataReader = command.sqlite.ExecuteReader()
                For i As Integer = 0 To reader.FieldCount - 1
                    table.Columns.Add(reader.GetName(i), If(reader.GetFieldType(i) Is GetType(Single), GetType(Double), reader.GetFieldType(i)))
                Next
                While reader.Read()
                    Dim row As DataRow = table.NewRow()
                    For i As Integer = 0 To reader.FieldCount - 1
                        If Not reader.IsDBNull(i) Then row(i) = If(table.Columns(i).DataType Is GetType(Double), reader.GetDouble(i), reader.GetValue(i))
                    Next
                    table.Rows.Add(row)
                    Fill += 1
                End While
            End Using
            If closed Then command.Connection.Close()
        End Function
    End Class
End Namespace
