' A form that lists, searches, adds and deletes the 名称 entries of table 滤器 whose 类别 is '血滤器',
' sending every query through DBOperate. Adding or deleting a name reloads the full list into
' DGV1, while searching loads a filtered list. After each load, Label1 shows how many rows are
' visible. RowIndex remembers which row was clicked in the current list, and the delete button
' uses it.
Imports DBOperation
Namespace Forms
Public Class 血滤器
    Dim 字典 As 字典
    Public Sub New(ByVal form As 字典)
        InitializeComponent()
        Me.字典 = form                          '将窗体2的地址传向这个窗体；

    End Sub
    Private Sub 血滤器_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim dt As DataTable
        dt = LoadClass()
        DGV1.DataSource = dt
        ' The query returns only 名称, so column 0 is the only column, and it exists only after
        ' DataSource is set.
        DGV1.Columns(0).Width = 276
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
        Label1.ForeColor = Color.Red

    End Sub
    Function LoadClass() As DataTable
        ' Making the grid read-only means names change only through the add and delete buttons.
        DGV1.ReadOnly = True '只读显示
        Dim dtSql As String = "SELECT 名称 FROM 滤器 where 类别 = '血滤器'"
        Dim dt As DataTable = DBOperate(dtSql)
        Return dt
    End Function
    Function LoadClass1() As DataTable
        ' This is a substring match, so an empty CXTB gives '%%' and lists every name. Each single
        ' quote is doubled, so O'Neil is sent as O''Neil.
        Dim dtSql As String = "SELECT 名称 FROM 滤器 where 类别='血滤器' and 名称 like '%" & Replace(CXTB.Text, "'", "''") & "%'"
        Dim dt As DataTable = DBOperate(dtSql)
        Return dt
    End Function
    Public Function Yanzheng(ByVal str As String) As Boolean
        Dim strStr As String
        Dim dt As DataTable
        Dim strSQL As String
        ' A name that already exists under 血滤器 gets a warning and a False result, with no insert.
        ' Otherwise the name is inserted and the result is True.
        strStr = "SELECT 名称 FROM 滤器 where 类别='血滤器' and 名称 ='" & Replace(str, "'", "''") & "'"
        dt = DBOperate(strStr)
        If dt.Rows.Count >= 1 Then
            Me.ShowWarningDialog("你输入的名称已经存在", True)
            Return False
        Else
            strSQL = "INSERT INTO 滤器(名称,类别) VALUES('" & Replace(str, "'", "''") & "','血滤器')" '插入的SQL语句
            DBOperate(strSQL)                       '写入数据库
        End If
        Return True
    End Function
    Private Sub TJButton_Click(sender As Object, e As EventArgs) Handles TJButton.Click
        Dim dt As DataTable
        If TJTB.Text = "" Then
            Me.ShowWarningDialog("请输入名称!!!", True)
        Else
            Dim Str As String
            Str = TJTB.Text
            Yanzheng(Str)
            ' This reloads the unfiltered list even when a search was active. The new data source
            ' also resets RowIndex.
            dt = LoadClass()
            DGV1.DataSource = dt
            TJTB.Clear()
        End If
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub

    Private Sub CXButton_Click(sender As Object, e As EventArgs) Handles CXButton.Click
        Dim dt As DataTable
        dt = LoadClass1()
        DGV1.DataSource = dt
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub

    Public Function Del_Record(ByVal str As String) As Boolean
        Dim delstr As String
        ' This removes every 血滤器 row with this exact name.
        delstr = "DELETE FROM 滤器 WHERE 类别='血滤器' and 名称='" & Replace(str, "'", "''") & "'"
        DBOperation.DBOperate(delstr)
        Me.ShowSuccessTip("成功删除", 1000, True)
        Return True
    End Function
    Dim RowIndex As Integer
    Private Sub SCButton_Click(sender As Object, e As EventArgs) Handles SCButton.Click
        Dim dt As DataTable
        ' RowIndex is -1 until a row of the list now shown is clicked, so nothing is deleted
        ' without a click.
        If RowIndex >= 0 And DGV1.Rows.Count > 0 Then
            Dim str As String
            ' The first cell of the clicked row holds the 名称 used as the delete key.
            str = Trim(DGV1.Rows(RowIndex).Cells(0).Value)
            Del_Record(str)
            dt = LoadClass()
            DGV1.DataSource = dt
            Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)

        End If
    End Sub

    Private Sub DGV1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV1.CellClick
        Dim i As Integer = DGV1.Rows.Count   'i是记录的总条数
        For i = 0 To DGV1.Rows.Count - 1
            If DGV1.Rows(i).Selected = True Then       ' 当行被选中时，i为该行的索引
                HC1TB.Text = DGV1.Rows(i).Cells(0).Value 'i行的内容
                i = DGV1.Rows.Count + 1                                '即循环多执行了一次i，于是对大于记录的数，选中没有意义，
                ' RowIndex is set only when some row is selected. A click on the column header
                ' gives -1 here.
                RowIndex = e.RowIndex
            End If
        Next
    End Sub

    Private Sub DGV1_DataSourceChanged(sender As Object, e As EventArgs) Handles DGV1.DataSourceChanged
        ' Clearing RowIndex stops an index from an earlier list from picking a row in the new one.
        RowIndex = -1
    End Sub

    Private Sub CXTB_TextChanged(sender As Object, e As EventArgs) Handles CXTB.TextChanged
        ' Every keystroke reruns the search. Focus is then returned to CXTB so typing can go on.
        CXButton.PerformClick()
        CXTB.Focus()
    End Sub
    Private Sub CXTB_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CXTB.KeyDown
        If e.KeyCode = Keys.Enter Then
            CXButton.PerformClick()
        End If
    End Sub
    Private Sub TJTB_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TJTB.KeyDown
        ' Pressing Enter adds the typed name, the same as clicking TJButton.
        If e.KeyCode = Keys.Enter Then
            TJButton.PerformClick()
        End If
    End Sub
End Class
End Namespace
