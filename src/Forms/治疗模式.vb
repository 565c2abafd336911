' Lists every row of the 治疗模式 table in a grid and lets the user add a name, filter by substring
' and delete the clicked row. Each add, search or delete rebuilds the grid's data source and
' refreshes the row count shown in Label1. Every SQL string is built by concatenation, with single
' quotes in the user's text doubled. RowIndex links a grid click to a later delete, and it resets
' to -1 whenever the data source changes, so each delete needs a click on the current list.
Namespace Forms
Public Class 治疗模式
    Inherits UIPage
    Private 字典 As 字典
    Sub New(form As 字典)
        InitializeComponent() '不能删除
        Me.字典 = form
    End Sub

    Private Sub 治疗模式_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGV1.DataSource = LoadClass()
        DGV1.Columns(0).Width = 276
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
        Label1.ForeColor = Color.Red
    End Sub
    Function LoadClass() As DataTable '加载数据
        DGV1.ReadOnly = True
        Dim dt1 As DataTable
        Dim mysql2 As String
        mysql2 = "SELECT * FROM 治疗模式"
        dt1 = DBOperate(mysql2)
        Return dt1
    End Function
    Function LoadClass1() As DataTable '加载数据
        Dim mysql3 As String
        Dim dt3 As DataTable
        ' Matches names containing the search text anywhere; for example "CH" finds CHD, CHF and
        ' CHDF.
        mysql3 = "select * from 治疗模式 where 治疗模式 like '%" + Replace(CXTB.Text, "'", "''") + "%'"
        dt3 = DBOperate(mysql3)
        Return dt3
    End Function
    Public Function Yanzheng(ByVal str As String) As Boolean
        ''验证存在
        Dim mysql1 As String
        ' An exact-name lookup runs first, so a name is inserted only when no row already has it.
        mysql1 = "SELECT * FROM 治疗模式 WHERE 治疗模式='" & Replace(str, "'", "''") & "'"
        Dim dt As DataTable
        dt = DBOperate(mysql1)
        If dt.Rows.Count < 1 Then
            ''存在不存在
            Dim mysql As String
            mysql = "INSERT INTO 治疗模式(治疗模式) VALUES('" & Replace(str, "'", "''") & "')"
            DBOperate(mysql)
            Return True
        Else
            ShowWarningDialog("你输入的名称已经存在", True)
            ' The grid reload in TJButton_Click runs even when this returns False.
            Return False
        End If
    End Function
    Private Sub TJButton_Click(sender As Object, e As EventArgs) Handles TJButton.Click
        ' Only a fully empty box is rejected; a name of spaces is passed on.
        If TJTB.Text = "" Then
            ShowWarningDialog("请输入名称!!!", True)
        Else
            Dim str As String = TJTB.Text
            Yanzheng(str)
            DGV1.DataSource = LoadClass()
            TJTB.Clear()
        End If
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub
    Private Sub CXButton_Click(sender As Object, e As EventArgs) Handles CXButton.Click
        DGV1.DataSource = LoadClass1()
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub
    Public Function Del_Record(ByVal str As String) As Boolean
        ' Removes every row with exactly this name, then reports success and returns True without
        ' checking the result.
        Dim mysql As String = "DELETE FROM 治疗模式 WHERE 治疗模式='" & Replace(str, "'", "''") & "'"
        DBOperate(mysql)
        ShowSuccessTip("成功删除", 1000, True)
        Return True
    End Function
    Private RowIndex As Integer
    Private Sub SCButton_Click(sender As Object, e As EventArgs) Handles SCButton.Click
        Dim a As String
        ' RowIndex is -1 until a row of the list now shown is clicked, and a header click stores
        ' -1 too, which this check rejects.
        If RowIndex >= 0 And DGV1.Rows.Count > 0 And RowIndex < DGV1.Rows.Count Then
            a = Trim(DGV1.Rows(RowIndex).Cells(0).Value)
            ' The five built-in names are compared after Trim, so they cannot be deleted from this
            ' page.
            If a = "CHD" Or a = "CHF" Or a = "CHDF" Or a = "PE" Or a = "DFPP" Then
                ShowWarningDialog("内置名称，请勿删除", True)
            Else
                Del_Record(a)
                DGV1.DataSource = LoadClass()
                Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
            End If
        End If
    End Sub
    Private Sub DGV1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV1.CellClick '点击单元格事件
        Dim row As Integer = 0
        Dim row1 As Integer = 0
        row1 = DGV1.Rows.Count
        row = DGV1.Rows.Count - 1
        ' Copies column 0 of the first selected row into HC1TB; setting row1 past the last index
        ' ends the loop early.
        For row1 = 0 To row
            If DGV1.Rows(row1).Selected = True Then
                HC1TB.Text = DGV1.Rows(row1).Cells(0).Value
                row1 = DGV1.Rows.Count + 1
                ' Stores the clicked row from the event, which SCButton_Click later deletes.
                RowIndex = e.RowIndex
            End If
        Next
    End Sub

    Private Sub DGV1_DataSourceChanged(sender As Object, e As EventArgs) Handles DGV1.DataSourceChanged
        ' A delete cannot reach a row index from an earlier list.
        RowIndex = -1
    End Sub
    Private Sub CXTB_TextChanged(sender As Object, e As EventArgs) Handles CXTB.TextChanged
        ' Reruns the search on every keystroke and keeps focus in the search box.
        Me.CXButton.PerformClick()
        Me.CXTB.Focus()
    End Sub

    Private Sub CXTB_KeyDown(sender As Object, e As KeyEventArgs) Handles CXTB.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.CXButton.PerformClick()
        End If
    End Sub
    Private Sub TJTB_KeyDown(sender As Object, e As KeyEventArgs) Handles TJTB.KeyDown
        If e.KeyCode = Keys.Enter Then
            '按下回车键
            Me.TJButton.PerformClick()
        End If
    End Sub
End Class
End Namespace
