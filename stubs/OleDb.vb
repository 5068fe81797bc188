' Stand-in for the Jet OLE DB provider, which runs only on Windows (Mono's System.Data.OleDb
' throws "OleDb is not implemented"): the System.Data.OleDb classes and members that the
' program calls, running the same SQL on SQLite through Mono.Data.Sqlite. The database file is
' SQLite's; where it is missing, Open creates it from the .sql file of the same name beside it.
' Compiled into the program: a type from source wins over Mono's of the same name.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Private ReadOnly DatabasePath As String
        Friend ReadOnly Sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim builder As New Common.DbConnectionStringBuilder() With {.ConnectionString = connectionString}
            Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            DatabasePath = CStr(builder("Data Source")).Replace("|DataDirectory|", dataDirectory).Replace("\"c, IO.Path.DirectorySeparatorChar)
            Sqlite = New SqliteConnection(New SqliteConnectionStringBuilder() With {.DataSource = DatabasePath}.ConnectionString)
        End Sub

        Public Sub Open()
            Dim schema As String = Nothing
            If Not IO.File.Exists(DatabasePath) Then schema = IO.File.ReadAllText(IO.Path.ChangeExtension(DatabasePath, ".sql"))
            Sqlite.Open()
            If schema IsNot Nothing Then
                Using create As New SqliteCommand(schema, Sqlite)
                    create.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Sqlite As New SqliteCommand()
        Friend ReadOnly Connection As OleDbConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Sqlite.CommandText = cmdText
            Sqlite.Connection = connection.Sqlite
            Me.Connection = connection
        End Sub

        ' SQLite binds ? markers by position, as OLE DB does, whatever the parameters' names.
        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Sqlite.Parameters
            End Get
        End Property

        ' Each run takes a copy of this command, disposed after it: Mono.Data.Sqlite keeps a
        ' command's prepared statements until the command is disposed, and while any are kept
        ' closing the connection leaves the database file open.
        Public Function ExecuteNonQuery() As Integer
            Using run As SqliteCommand = Sqlite.Clone()
                Return run.ExecuteNonQuery()
            End Using
        End Function

        ' The copy is disposed when the reader closes.
        Public Function ExecuteReader() As OleDbDataReader
            Using run As SqliteCommand = Sqlite.Clone()
                Return New OleDbDataReader(run.ExecuteReader())
            End Using
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly Reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.Reader = reader
        End Sub

        Public Function Read() As Boolean
            Return Reader.Read()
        End Function

        Public Sub Close()
            Reader.Close()
        End Sub

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return Reader(ordinal)
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            SelectCommand.Connection.Open()
            Try
                Using run As SqliteCommand = SelectCommand.Sqlite.Clone(), adapter As New SqliteDataAdapter(run)
                    Return adapter.Fill(dataTable)
                End Using
            Finally
                SelectCommand.Connection.Close()
            End Try
        End Function
    End Class
End Namespace
