' A form for a list of names kept in the table 滤器 under 类别 '二级膜'. It shows all of them, filters
' them by part of a name, adds a name that is not yet there, and deletes a clicked name unless it
' is one of four built-in names. Every reload sets DGV1.DataSource, which raises DataSourceChanged
' and sets RowIndex back to -1. RowIndex is set again only by a cell click, and deleting needs it.
' Label1 is refreshed with the visible row count after each reload.
Imports System.ComponentModel
Namespace Forms
Public Class 二级膜
    Dim 字典 As 字典
    Sub New(form As 字典)
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        字典 = form
    End Sub
    Private Sub 二级膜_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGV1.DataSource = LoadClass()
        DGV1.Columns(0).Width = 276
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
        Label1.ForeColor = Color.Red

    End Sub
    '加载数据
    Function LoadClass() As DataTable
        DGV1.ReadOnly = True
        Dim sql As String = "SELECT 名称 FROM 滤器 where 类别 = '二级膜'"
        Dim dt As DataTable = DBOperation.DBOperate(sql)
        Return dt
    End Function

    '加载数据
    Function LoadClass1() As DataTable
        ' Single quotes are doubled so a typed apostrophe stays inside the SQL literal. An empty
        ' CXTB gives like '%%', which lists every 二级膜 name.
        Dim sql As String = "SELECT 名称 FROM 滤器 where 类别='二级膜' and 名称 like '%" & Replace(CXTB.Text, "'", "''") & "%'"
        Dim dt As DataTable = DBOperation.DBOperate(sql)
        Return dt
    End Function

    '验证是否重复
    Public Function Yanzheng(ByVal str As String) As Boolean
        ' The duplicate check and the insert happen in this one call. A match warns and returns
        ' False without writing, and no match inserts the row and returns True.
        Dim sql As String = "SELECT 名称 FROM 滤器 where 类别='二级膜' and 名称 ='" & Replace(str, "'", "''") & "'"
        Dim yztable As DataTable = DBOperation.DBOperate(sql)
        If yztable.Rows.Count >= 1 Then
            Me.ShowWarningDialog("你输入的名称已经存在")
            Return False
        Else
            Dim sql1 As String = "INSERT INTO 滤器(名称,类别) VALUES('" + Replace(str, "'", "''") + "','二级膜')"
            DBOperation.DBOperate(sql1)
            Return True
        End If
    End Function
    '添加
    Private Sub TJButton_Click(sender As Object, e As EventArgs) Handles TJButton.Click
        If TJTB.Text = "" Then
            Me.ShowWarningDialog("请输入名称!!!")
        Else
            Dim MC As String = TJTB.Text
            ' The Boolean result is ignored. The grid reloads in both cases, so a duplicate name
            ' leaves the list as it was.
            Yanzheng(MC)
            DGV1.DataSource = LoadClass()
            TJTB.Clear()
        End If
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub
    '查询
    Private Sub CXButton_Click(sender As Object, e As EventArgs) Handles CXButton.Click
        DGV1.DataSource = LoadClass1()
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub

    '删除
    Function Del_Record(ByVal str As String) As Boolean
        Dim cmd As String

        cmd = "DELETE FROM 滤器 WHERE 类别='二级膜' and 名称='" & Replace(str, "'", "''") & "'"

        DBOperation.DBOperate(cmd)
        Me.ShowSuccessTip("成功删除")
        Return True
    End Function
    Dim RowIndex As Integer
    Private Sub SCButton_Click(sender As Object, e As EventArgs) Handles SCButton.Click
        ' RowIndex is -1 until a row of the list now shown is clicked, so nothing is deleted
        ' without a click.
        If RowIndex >= 0 And DGV1.Rows.Count > 0 And RowIndex < DGV1.Rows.Count Then
            Dim str As String = Trim(DGV1.Rows(RowIndex).Cells(0).Value)
            ' These four names are refused here even if they are stored under this category.
            If str = "4%枸橼酸钠+钙" Or str = "肝素" Or str = "甲磺酸萘莫司他" Or str = "无抗凝" Then
                Me.ShowWarningDialog("内置名称，请勿删除")
                Exit Sub
            End If
            Del_Record(str)
            DGV1.DataSource = LoadClass()
            Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
        End If
    End Sub

    Private Sub DGV1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV1.CellClick
        Dim i As Integer
        i = DGV1.Rows.Count
        ' Only the first selected row is used. Setting i past the last index ends the loop.
        ' RowIndex comes from e.RowIndex, which is -1 for a header click, and then SCButton
        ' deletes nothing.
        For i = 0 To DGV1.Rows.Count - 1
            If DGV1.Rows(i).Selected Then
                HC1TB.Text = DGV1.Rows(i).Cells(0).Value
                i = DGV1.Rows.Count + 1
                RowIndex = e.RowIndex
            End If
        Next
    End Sub

    Private Sub DGV1_DataSourceChanged(sender As Object, e As EventArgs) Handles DGV1.DataSourceChanged
        RowIndex = -1
    End Sub
    Private Sub CXTB_TextChanged(sender As Object, e As EventArgs) Handles CXTB.TextChanged
        ' Each keystroke reruns the filter. Focus is set back so typing can go on.
        CXButton.PerformClick()    '执行查询按钮
        CXTB.Focus()
    End Sub
    Private Sub CXTB_KeyDown(sender As Object, e As KeyEventArgs) Handles CXTB.KeyDown
        ' Enter runs the same query as the button.
        If e.KeyCode = Keys.Enter Then
            CXButton.PerformClick() '执行查询按钮
        End If
    End Sub
    Private Sub TJTB_KeyDown(sender As Object, e As KeyEventArgs) Handles TJTB.KeyDown
        If e.KeyCode = Keys.Enter Then
            TJButton.PerformClick() '执行添加按钮
        End If
    End Sub
End Class
End Namespace
