Imports System.Data.OleDb

'操作Access数据库的封装类,可接受的SQL参数为查询语句或者针对数据库的修改操作语句
Public Class DBOperation

    '统计函数Statistics()和DBOperate()相比,不同的地方在于前者返回一个标量值,后者返回一个数据表
    Public Shared Function Statistics(ByVal strSQL As String) As Single

        ' |DataDirectory| is resolved at run time to the application's data directory. The Jet 4.0
        ' provider is available only to 32-bit processes.
        Dim mstrConn As String = "Provider = Microsoft.Jet.OLEDB.4.0;Persist Security Info=False;" & _
                                 "Data Source=|DataDirectory|\database\CRRT.mdb"
        Dim mdbConn As New OleDbConnection(mstrConn)
        Dim mdbComm As New OleDbCommand(strSQL, mdbConn)
        Dim values As Single = 0

        Try
            mdbConn.Open()

            ' No row gives Nothing, which converts to 0. A NULL or non-numeric result throws, is
            ' shown, and 0 is returned, so 0 cannot tell a result from a failure.
            values = CType(mdbComm.ExecuteScalar(), Single)
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            mdbConn.Close()
        End Try

        Return values
    End Function

    Public Shared Function DBOperate(ByVal SQLString As String) As DataTable
        Dim Data_Table As DataTable
        '因为要求可执行INSERT,DELETE,UPDATE语句,所以不能用ADO.NET的填充数据集的方法
        Dim Str_Arr() As String = SQLString.Trim.Split(CChar(" "))
        Try
            Dim str_Conn As String = "Provider = Microsoft.Jet.OLEDB.4.0;Persist Security Info=False;" & _
                                     "Data Source=|DataDirectory|\database\CRRT.mdb"
            Dim acc_Conn As New OleDbConnection(str_Conn)

            Dim cmd As OleDbCommand = New OleDbCommand(SQLString, acc_Conn)
            cmd.CommandType = CommandType.Text


            ' The first space-separated word, upper-cased, is looked up in this list. A statement
            ' starting with any of these runs as a change and returns an empty table.
            If InStr("INSERT,DELETE,UPDATE", Str_Arr(0).ToUpper) Then '判断是否是更新数据库的语句

                If acc_Conn.State <> ConnectionState.Open Then
                    acc_Conn.Open()
                End If
                cmd.ExecuteNonQuery()

                If acc_Conn.State <> ConnectionState.Closed Then
                    acc_Conn.Close()
                End If
                Return New DataTable
            Else
                Dim DSet As New DataSet
                Dim Data_Adp As New OleDbDataAdapter

                ' This renames the adapter's default "Table" so the result can be fetched as
                ' "TEMP".
                Data_Adp.TableMappings.Add("Table", "TEMP")
                Data_Adp.SelectCommand = cmd

                If acc_Conn.State <> ConnectionState.Open Then
                    acc_Conn.Open()
                End If

                cmd.ExecuteNonQuery()

                If acc_Conn.State <> ConnectionState.Closed Then
                    acc_Conn.Close()
                End If

                ' Fill opens the closed connection itself and closes it again afterwards.
                Data_Adp.Fill(DSet)
                Data_Table = DSet.Tables("TEMP")
            End If

        Catch ex As Exception
            ' Nothing tells a failure. A failed INSERT, DELETE or UPDATE is also shown; other
            ' statements fail quietly, as the import's SELECT ... INTO and DROP TABLE do when Fill
            ' runs them a second time.
            If InStr("INSERT,DELETE,UPDATE", Str_Arr(0).ToUpper) Then MsgBox(ex.ToString)
            Data_Table = Nothing
        End Try

        Return Data_Table

    End Function

End Class
