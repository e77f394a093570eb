'Stand-in for the Jet OLE DB provider, which can't be had off Windows: the few members that Factor calls,
'handing the work on to SQLite through Mono.Data.Sqlite. The database file that the connection string's
'Data Source names is made the first time it is opened, from the .sql file of the same name beside it.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As Mono.Data.Sqlite.SqliteConnection
        Private ReadOnly path As String

        Public Sub New(ByVal connectionString As String)
            Dim builder As New Common.DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Dim dataDirectory As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
            If dataDirectory = "" Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            path = CStr(builder("Data Source")).Replace("|DataDirectory|", dataDirectory).Replace("\"c, IO.Path.DirectorySeparatorChar)
            Connection = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & path)
        End Sub

        Public Sub Open()
            Dim schema As String = Nothing
            If Not IO.File.Exists(path) Then schema = IO.File.ReadAllText(IO.Path.ChangeExtension(path, ".sql"))
            Connection.Open()
            If schema IsNot Nothing Then
                Dim cmd As New Mono.Data.Sqlite.SqliteCommand(schema, Connection)
                cmd.ExecuteNonQuery()
            End If
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub
    End Class

    'Like OLE DB, the parameters are bound to the ? marks in the order they are added.
    Public Class OleDbCommand
        Private ReadOnly command As Mono.Data.Sqlite.SqliteCommand

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            command = New Mono.Data.Sqlite.SqliteCommand(cmdText, connection.Connection)
        End Sub

        Public ReadOnly Property Parameters() As Mono.Data.Sqlite.SqliteParameterCollection
            Get
                Return command.Parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return command.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly selectCommandText As String
        Private ReadOnly connection As OleDbConnection

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.selectCommandText = selectCommandText
            connection = selectConnection
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            connection.Open()
            Try
                Return New Mono.Data.Sqlite.SqliteDataAdapter(selectCommandText, connection.Connection).Fill(dataTable)
            Finally
                connection.Close()
            End Try
        End Function
    End Class
End Namespace
