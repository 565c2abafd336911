' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement and this
' machine does not have: the members that DBOperation calls, handing on to Mono.Data.Sqlite over the
' same database file. The file is made from database\CRRT.sql when it is absent.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As SqliteConnection
        Friend ReadOnly File As String

        Public Sub New(connectionString As String)
            File = DataFile(connectionString)
            If Not IO.File.Exists(File) Then CreateDatabase(File)
            Connection = New SqliteConnection("Data Source=" & File)
        End Sub

        ''' <summary>The connection string's Data Source, with |DataDirectory| resolved as ADO.NET does.</summary>
        Friend Shared Function DataFile(connectionString As String) As String
            ' Only Data Source is read from the connection string; Provider and every other key
            ' are ignored.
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
        ''' <summary>The other database files that the statement names, by the alias they are attached under.</summary>
        Private ReadOnly attached As New Dictionary(Of String, String)

        Public Sub New(commandText As String, connection As OleDbConnection)
            Command = New SqliteCommand(JetSql(commandText, connection), connection.Connection)
        End Sub

        ''' <summary>
        ''' Jet's forms that SQLite lacks: a table named as path.mdb.table (the open database, or another
        ''' file attached for the statement), and SELECT ... INTO, which makes the new table.
        ''' </summary>
        Private Function JetSql(commandText As String, connection As OleDbConnection) As String
            Dim sql As String = Regex.Replace(commandText, "(\S+?\.mdb)\.", Function(m)
                                                                             Dim file As String = ActualPath(m.Groups(1).Value)
                                                                             If String.Equals(file, connection.File) Then Return "main."
                                                                             Dim name As String = "db" & attached.Count
                                                                             attached(name) = file
                                                                             Return name & "."
                                                                         End Function, RegexOptions.IgnoreCase)
            Return Regex.Replace(sql, "^\s*select\s+(.*?)\s+into\s+(\S+)\s+from\s", "CREATE TABLE $2 AS SELECT $1 FROM ", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        End Function

        ''' <summary>A path as Windows matches it: slashes either way, and each part in any case.</summary>
        Private Shared Function ActualPath(windowsPath As String) As String
            Dim path As String = IO.Path.GetFullPath(windowsPath.Replace("\", "/"))
            Dim actual As String = "/"
            For Each part As String In path.Split({"/"c}, StringSplitOptions.RemoveEmptyEntries)
                Dim match As String = Nothing
                If Directory.Exists(actual) Then match = Directory.EnumerateFileSystemEntries(actual).FirstOrDefault(Function(entry) String.Equals(IO.Path.GetFileName(entry), part, StringComparison.OrdinalIgnoreCase))
                actual = If(match, IO.Path.Combine(actual, part))
            Next
            Return actual
        End Function

        Private Function Run(Of T)(execute As Func(Of T)) As T
            For Each database In attached
                Using attach As New SqliteCommand("ATTACH DATABASE @file AS " & database.Key, Command.Connection)
                    attach.Parameters.AddWithValue("@file", database.Value)
                    attach.ExecuteNonQuery()
                End Using
            Next
            Try
                Return execute()
            Finally
                For Each database In attached
                    Using detach As New SqliteCommand("DETACH DATABASE " & database.Key, Command.Connection)
                        detach.ExecuteNonQuery()
                    End Using
                Next
            End Try
        End Function

        Public Property CommandType As CommandType
            Get
                Return Command.CommandType
            End Get
            Set(value As CommandType)
                Command.CommandType = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike OleDbCommand, each run first attaches the other database files the statement
        ''' names and detaches them afterwards, even when the statement fails.
        ''' </summary>
        Public Function ExecuteNonQuery() As Integer
            Return Run(AddressOf Command.ExecuteNonQuery)
        End Function

        Public Function ExecuteScalar() As Object
            Return Run(AddressOf Command.ExecuteScalar)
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
            ' A SelectCommand left unset fails here with a NullReferenceException, rather than the
            ' InvalidOperationException that OleDbDataAdapter gives.
            adapter.SelectCommand = SelectCommand.Command
            Return adapter.Fill(dataSet)
        End Function
    End Class

End Namespace
