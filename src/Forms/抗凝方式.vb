' Lists, filters, adds and deletes rows of the 抗凝方式 table in grid DGV1, sending each SQL string
' through DBOperate. Every add or delete reloads the grid with LoadClass, and Label1 shows the
' visible row count after load, add, query and delete. RowIndex is shared by three handlers: the
' cell-click handler records the clicked row, the DataSourceChanged handler resets it on every
' reload, and the delete handler reads it. Enter in either text box presses the matching button,
' and each edit of CXTB reruns the filter at once.
Imports Sunny.UI
Namespace Forms
Public Class 抗凝方式
    Dim 字典 As 字典
    Public Sub New(form As 字典)

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.字典 = form
    End Sub

    Private Sub 抗凝方式_Load(sender As Object, e As EventArgs) Handles Me.Load
        DGV1.DataSource = LoadClass()
        DGV1.Columns(0).Width = 276
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
        Label1.ForeColor = Color.Red


    End Sub

    ''' <summary>
    ''' 加载数据到DataGridview中
    ''' </summary>
    Public Function LoadClass() As DataTable
        '设置Datagridview不可编辑
        DGV1.ReadOnly = True
        Dim sql As String
        sql = "SELECT * FROM 抗凝方式"
        Dim dt As DataTable
        dt = DBOperate(sql)
        Return dt
    End Function
    Public Function LoadClass1() As DataTable
        Dim sql As String
        ' Single quotes are doubled so a name containing one stays inside the literal; an empty
        ' CXTB gives '%%', which matches every non-null name.
        sql = "select * from 抗凝方式 where 抗凝方式 like '%" + Replace(CXTB.Text, "'", "''") + "%'"
        Dim dt As DataTable
        dt = DBOperate(sql)
        Return dt
    End Function
    ''' <summary>
    ''' 验证是否已存在数据
    ''' </summary>
    Public Function Yanzheng(str As String) As Boolean
        Dim sql2 As String
        sql2 = "SELECT * FROM 抗凝方式 WHERE 抗凝方式='" + Replace(str, "'", "''") + "'"
        Dim dt3 As DataTable
        dt3 = DBOperate(sql2)
        ' The insert runs only when no row already has this exact name; otherwise the user is
        ' warned and False is returned.
        If dt3.Rows.Count < 1 Then
            Dim sql3 As String
            sql3 = "INSERT INTO 抗凝方式(抗凝方式) VALUES('" + Replace(str, "'", "''") + "')"
            DBOperate(sql3)
            Return True
        Else
            ShowWarningDialog("你输入的名称已经存在", True)
            Return False
        End If
    End Function
    ''' <summary>
    ''' 添加
    ''' </summary>
    Private Sub TJButton_Click(sender As Object, e As EventArgs) Handles TJButton.Click
        '判断输入是否为空
        If TJTB.Text = "" Then
            ShowWarningDialog("请输入名称!!!", True)
        Else
            Dim Stri As String = TJTB.Text
            ' The result is ignored, so the grid reloads and TJTB is cleared even when the name
            ' already existed.
            Yanzheng(Stri)
            DGV1.DataSource = LoadClass()
            TJTB.Clear()

        End If
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub

    ''' <summary>
    ''' 查询
    ''' </summary>
    Private Sub CXButton_Click(sender As Object, e As EventArgs) Handles CXButton.Click
        DGV1.DataSource = LoadClass1()
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub

    ''' <summary>
    ''' 删除数据
    ''' </summary>
    Public Function Del_Record(str As String) As Boolean
        Dim Sql As String
        Sql = "DELETE FROM 抗凝方式 WHERE 抗凝方式='" + Replace(str, "'", "''") + "'"
        ' Every row with this exact name is removed, and the success tip and True follow whatever
        ' DBOperate did.
        DBOperate(Sql)
        ShowSuccessTip("成功删除", 1000, True)
        Return True

    End Function

    ''' <summary>
    ''' 删除
    ''' </summary>
    Private Sub SCButton_Click(sender As Object, e As EventArgs) Handles SCButton.Click
        ' RowIndex is -1 until a row of the list now shown is clicked, so nothing is deleted
        ' without a click.
        If RowIndex >= 0 And DGV1.Rows.Count > 0 Then
            ' Trimming makes a cell with padded spaces match the protected names below, and the
            ' trimmed text is what the delete compares against.
            Dim str As String = Trim(DGV1.Rows(RowIndex).Cells(0).Value)
            '删除指定数据
            If str = "4%枸橼酸钠+钙" Or str = "肝素" Or str = "甲磺酸萘莫司他" Or str = "无抗凝" Then
                ShowWarningDialog("内置名称，请勿删除", True)
            Else
                Del_Record(str)
                DGV1.DataSource = LoadClass()
                Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
            End If
        End If
    End Sub
    Dim RowIndex As Integer
    Private Sub DGV1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV1.CellClick
        Dim r1 As Integer = DGV1.Rows.Count
        Dim Jl As Integer = DGV1.Rows.Count - 1
        ' The loop stops at the first selected row by pushing r1 past Jl, copying its first cell
        ' into HC1TB; RowIndex comes from the event instead of from that row.
        For r1 = 0 To Jl
            If DGV1.Rows(r1).Selected = True Then
                HC1TB.Text = DGV1.Rows(r1).Cells(0).Value
                r1 = DGV1.Rows.Count + 1
                RowIndex = e.RowIndex
            End If
        Next
    End Sub

    Private Sub DGV1_DataSourceChanged(sender As Object, e As EventArgs) Handles DGV1.DataSourceChanged
        RowIndex = -1
    End Sub

    Private Sub CXTB_TextChanged(sender As Object, e As EventArgs) Handles CXTB.TextChanged
        CXButton.PerformClick()
        ' Focus returns to CXTB so typing continues after the filter button is pressed.
        CXTB.Focus()
    End Sub

    Private Sub CXTB_KeyDown(sender As Object, e As KeyEventArgs) Handles CXTB.KeyDown
        If e.KeyCode = Keys.Return Then
            CXButton.PerformClick()
        End If
    End Sub

    Private Sub TJTB_KeyDown(sender As Object, e As KeyEventArgs) Handles TJTB.KeyDown
        If e.KeyCode = Keys.Return Then
            TJButton.PerformClick()
        End If
    End Sub
End Class
End Namespace
