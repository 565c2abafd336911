' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement and this
' machine does not have: the members that DBOperation calls, handing on to Mono.Data.Sqlite over the
' same database file. The file is made from database\CRRT.sql when it is absent.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As SqliteConnection

        Public Sub New(connectionString As String)
            Dim file As String = DataFile(connectionString)
            If Not IO.File.Exists(file) Then CreateDatabase(file)
            Connection = New SqliteConnection("Data Source=" & file)
        End Sub

        ''' <summary>The connection string's Data Source, with |DataDirectory| resolved as ADO.NET does.</summary>
        Friend Shared Function DataFile(connectionString As String) As String
            Dim source As String = Regex.Match(connectionString, "Data Source\s*=\s*([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Trim()
            Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            source = source.Replace("|DataDirectory|", dataDirectory.TrimEnd("\"c, "/"c) & "/")
            Return Path.GetFullPath(source.Replace("\", "/").Replace("//", "/"))
        End Function

        Private Shared Sub CreateDatabase(file As String)
            Directory.CreateDirectory(Path.GetDirectoryName(file))
            Dim schema As String = IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "database", "CRRT.sql"))
            Using connection As New SqliteConnection("Data Source=" & file)
                connection.Open()
                Using command As New SqliteCommand(schema, connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Connection.State
            End Get
        End Property

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Command As SqliteCommand

        Public Sub New(commandText As String, connection As OleDbConnection)
            Command = New SqliteCommand(commandText, connection.Connection)
        End Sub

        Public Property CommandType As CommandType
            Get
                Return Command.CommandType
            End Get
            Set(value As CommandType)
                Command.CommandType = value
            End Set
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return Command.ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return Command.ExecuteScalar()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly adapter As New SqliteDataAdapter

        Public Property SelectCommand As OleDbCommand

        Public ReadOnly Property TableMappings As Common.DataTableMappingCollection
            Get
                Return adapter.TableMappings
            End Get
        End Property

        Public Function Fill(dataSet As DataSet) As Integer
            adapter.SelectCommand = SelectCommand.Command
            Return adapter.Fill(dataSet)
        End Function
    End Class

End Namespace
