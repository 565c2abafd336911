Namespace Forms
''' <summary>
''' Windows form for maintaining the 用户 table. The grid lists 用户名, 密码 and 权限, and the text boxes
''' add, search, modify and delete rows. Every change is followed by a fresh reload of the grid.
''' </summary>
Public Class 用户
    Dim 个人 As 个人
    Dim 字典 As 字典
    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
    End Sub
    ''' <summary>
    ''' Keeps a reference to the 个人 form that opened this one. The designer setup still runs first.
    ''' </summary>
    Public Sub New(ByVal form As 个人)
        InitializeComponent()
        个人 = form
    End Sub
    ''' <summary>
    ''' Same as the 个人 overload, but it keeps a reference to a 字典 form.
    ''' </summary>
    Public Sub New(ByVal form As 字典)
        InitializeComponent()
        字典 = form
    End Sub
    ''' <summary>
    ''' Grid row chosen for deletion. It is reset to -1 whenever the grid's data source changes, so
    ''' a delete needs a fresh click after every reload.
    ''' </summary>
    Dim RowIndex As Integer                                                       '点击行

    ''' <summary>
    ''' Doubles each single quote so the value stays inside its SQL literal, e.g. O'Neil becomes
    ''' O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function

    '''''''数据表格加载表格'''''''
    Private Sub 用户名列表_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DGV1.DataSource = LoadClass()
        DGV1.Columns(0).Width = 80
        DGV1.Columns(1).Width = 70
        DGV1.Columns(2).Width = 77
        TJ3CB.SelectedIndex = 0
        ' The panel is hidden only when getYhmQx.qx equals "管理员" and is shown for any other value.
        If getYhmQx.qx = "管理员" Then
            UiPanel1.Visible = False
        Else
            UiPanel1.Visible = True
        End If
    End Sub
    Function LoadClass() As DataTable                                              '加载表格
        DGV1.ReadOnly = True
        Dim SQLstr As String
        Dim SQLTable As DataTable
        SQLstr = "SELECT 用户名,密码,权限 FROM 用户"
        SQLTable = DBOperate(SQLstr)
        Return SQLTable
    End Function
    Function LoadClass1() As DataTable                                              '加载表格
        Dim SQLstr As String
        Dim SQLTable As DataTable
        ' Matches names containing the search text anywhere. An empty box gives '%%', which
        ' returns every row with a non-null name.
        SQLstr = "select 用户名,密码,权限 from 用户 where 用户名 like '%" & SqlText(CXTB.Text) & "%'"
        SQLTable = DBOperate(SQLstr)
        Return SQLTable
    End Function

    '''''''确认有无用户'''''''
    Function Yanzheng(ByVal str As String) As Boolean                             '添加记录
        Dim SQLstr As String
        Dim SQLTable As DataTable

        '判断表中是否已经有这个值
        SQLstr = "SELECT * FROM 用户 WHERE 用户名='" & SqlText(str) & "'"
        SQLTable = DBOperate(SQLstr)
        If SQLTable.Rows.Count >= 1 Then
            ShowWarningDialog("你输入的名称已经存在", True)
            Return False
        End If

        '表中没有，则可以添加
        SQLstr = "INSERT INTO 用户(用户名,密码,权限) VALUES('" & SqlText(str) & "','" & SqlText(TJ2TB.Text) & "','" & SqlText(TJ3CB.Text) & "')"
        SQLTable = DBOperate(SQLstr)
        Return True
    End Function

    '''''''条件检索查询'''''''
    Private Sub CXButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CXButton.Click     '查询事件
        DGV1.DataSource = LoadClass1()
    End Sub
    ''' <summary>
    ''' Every keystroke re-runs the search through the button, then focus returns to the box.
    ''' </summary>
    Private Sub CXTB_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CXTB.TextChanged '只输入检举查询
        CXButton.PerformClick()
        CXTB.Focus()
    End Sub
    Private Sub CXTB_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles CXTB.KeyDown     '回车检索查询记录
        If e.KeyCode = Keys.Enter Then
            CXButton.PerformClick()
        End If
    End Sub


    '''''''添加记录'''''''
    Private Sub TJTB_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TJ1TB.KeyDown '回车添加记录
        If e.KeyCode = Keys.Enter Then
            TJButton.PerformClick()
        End If
    End Sub
    Private Sub TJButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TJButton.Click
        Dim strName As String
        ' Only the name and permission are required, so the password may be empty.
        If TJ1TB.Text = "" Or TJ3CB.Text = "" Then ShowWarningDialog("请输入名称、权限!!!", True) : Exit Sub
        strName = TJ1TB.Text
        Yanzheng(strName)   '查询是否用户不存在添加                                        '添加用户
        ' The grid reloads whether or not the insert happened.
        DGV1.DataSource = LoadClass()  '添加后显示
        TJ1TB.Clear()
        TJ2TB.Clear()
    End Sub

    '''''''修改记录'''''''
    Private Sub XGButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XGButton.Click     '修改记录事件
        If XG1TB.Text = "" Or XG3CB.Text = "" Then ShowWarningDialog("名称或权限不能为空!!!", True) : Exit Sub
        Modify_Record()
        DGV1.DataSource = LoadClass()
        XG1TB.Clear()
    End Sub
    Function Modify_Record() As DataTable                                         '修改记录
        Dim SQLstr As String
        Dim SQLTable As DataTable
        ' The WHERE uses HC1TB, which holds the name captured at the last cell click, while XG1TB
        ' carries the new name. This lets the key column itself be renamed. All four values are
        ' trimmed first.
        SQLstr = " UPDATE 用户 SET 用户名 ="
        SQLstr &= " '" & SqlText(XG1TB.Text.Trim) & "' , 密码="
        SQLstr &= " '" & SqlText(XG2TB.Text.Trim) & "', 权限="
        SQLstr &= " '" & SqlText(XG3CB.Text.Trim) & "'"
        SQLstr &= " where 用户名='" & SqlText(HC1TB.Text.Trim) & "' "
        SQLTable = DBOperate(SQLstr)
        Return SQLTable
    End Function

    '''''''删除记录'''''''
    Private Sub SCButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SCButton.Click     '删除记录事件
        Dim StrName As String
        ' Skips the delete when no row has been clicked since the last reload (RowIndex is -1).
        If RowIndex >= 0 And DGV1.Rows.Count > 0 Then
            StrName = Trim(CStr(DGV1.Rows(RowIndex).Cells(0).Value))
            Del_Record(StrName)
            XG1TB.Text = ""
            DGV1.DataSource = LoadClass()
        End If
    End Sub

    Private Sub DGV1_DataSourceChanged(sender As Object, e As EventArgs) Handles DGV1.DataSourceChanged
        RowIndex = -1
    End Sub
    Function Del_Record(ByVal str As String) As Boolean
        Dim SQLstr As String

        SQLstr = "DELETE FROM 用户 WHERE 用户名='" & SqlText(str) & "'"
        DBOperate(SQLstr)
        ShowSuccessTip("成功删除", 1000, True)
        Return True
    End Function

    '''''''读取记录'''''''
    Private Sub DGV1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DGV1.CellClick
        Dim i As Integer
        i = DGV1.Rows.Count
        ' Copies the selected row into the edit boxes and HC1TB. Setting i past the last index
        ' ends the loop after the first selected row.
        For i = 0 To DGV1.Rows.Count - 1
            If DGV1.Rows(i).Selected = True Then
                HC1TB.Text = CStr(DGV1.Rows(i).Cells(0).Value)
                XG1TB.Text = CStr(DGV1.Rows(i).Cells(0).Value)
                XG2TB.Text = CStr(DGV1.Rows(i).Cells(1).Value)
                XG3CB.Text = CStr(DGV1.Rows(i).Cells(2).Value)
                i = DGV1.Rows.Count + 1
                RowIndex = e.RowIndex
            End If
        Next
    End Sub

    Private Sub XGTB_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles XG1TB.KeyDown '回车修改记录
        If e.KeyCode = Keys.Enter Then
            XGButton.PerformClick()
        End If
    End Sub

    Private Sub 用户_Initialize(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Initialize

    End Sub
End Class
End Namespace
