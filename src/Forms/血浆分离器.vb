' Manages the names stored in table 滤器 under category 血浆分离器. The grid DGV1 shows them, CXTB
' filters them by substring, TJTB adds a name and SCButton deletes the clicked one. Every query
' goes through DBOperate, and Label1 is reset to the visible row count after each change to the
' grid. Deletion relies on RowIndex, which DGV1_CellClick sets and DGV1_DataSourceChanged clears,
' so a row must be clicked again after any reload.
Imports Sunny.UI
Imports System.Data
Imports System.Data.SqlClient


Namespace Forms
Public Class 血浆分离器
    Dim 字典 As 字典
    Sub New(ByVal form As 字典)
        InitializeComponent()
        字典 = form
    End Sub

    Private Sub 血浆分离器_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGV1.DataSource = LoadClass()
        DGV1.Columns.Item(0).Width = 276
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
        Label1.ForeColor = Color.Red
    End Sub

    Function LoadClass() As DataTable
        DGV1.ReadOnly = True
        Dim sqlstr As String = "SELECT 名称 FROM 滤器 where 类别 = '血浆分离器'"
        Dim dt As DataTable = DBOperate(sqlstr)
        Return dt
    End Function

    Function LoadClass1() As DataTable
        ' Single quotes are doubled so the typed text stays inside the literal. An empty CXTB
        ' gives like '%%', which returns every name in this category.
        Dim sqlstr As String = "SELECT 名称 FROM 滤器 where 类别='血浆分离器' and 名称 like '%" & Replace(CXTB.Text, "'", "''") & "%'"
        Dim dt As DataTable = DBOperate(sqlstr)
        Return dt
    End Function

    Public Function Yanzheng(ByVal str As String) As Boolean
        ' An exact name match is checked first; on a match it warns and returns False without
        ' inserting.
        Dim sqlstr As String = "SELECT 名称 FROM 滤器 where 类别='血浆分离器' and 名称 ='" & Replace(str, "'", "''") & "'"
        Dim DT As DataTable = DBOperate(sqlstr)
        If DT.Rows.Count >= 1 Then
            Me.ShowWarningDialog("你输入的名称已经存在", True)
            Return False
        End If
        sqlstr = "INSERT INTO 滤器(名称,类别) VALUES('" & Replace(str, "'", "''") & "','血浆分离器')"
        DT = DBOperate(sqlstr)
        Return True
    End Function

    Private Sub TJButton_Click(sender As Object, e As EventArgs) Handles TJButton.Click
        If TJTB.Text = "" Then
            Me.ShowWarningDialog("请输入名称!!!", True)
        Else
            Dim str As String = TJTB.Text
            If 1 = 1 Then
                ' The list is reloaded and TJTB is cleared whether or not the insert happened.
                Yanzheng(str)
                DGV1.DataSource = LoadClass()
                TJTB.Clear()
            End If
        End If
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)

    End Sub

    Private Sub CXButton_Click(sender As Object, e As EventArgs) Handles CXButton.Click
        Dim dt As DataTable = LoadClass1()
        DGV1.DataSource = dt
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)

    End Sub


    Public Function Del_Record(ByVal str As String) As Boolean
        '删除数据
        Dim sqlStr As String
        ' The category condition leaves rows with the same name in other categories untouched.
        sqlStr = "DELETE FROM 滤器 WHERE 类别='血浆分离器' and 名称='" & Replace(str, "'", "''") & "'"
        DBOperate(sqlStr)

        ShowSuccessTip("成功删除", 1000, True)
        Return True
    End Function

    Dim RowIndex As Integer
    Private Sub SCButton_Click(sender As Object, e As EventArgs) Handles SCButton.Click

        ' RowIndex is -1 until a row of the list now shown is clicked, so nothing is deleted
        ' without a click.
        If RowIndex < 0 Or DGV1.Rows.Count <= 0 Or RowIndex >= DGV1.Rows.Count Then
            Exit Sub
        End If
        Dim temp As String = Trim(DGV1.Rows(RowIndex).Cells(0).Value)

        ' These four names are refused here before any delete is sent.
        If temp = "4%枸橼酸钠+钙" Or temp = "肝素" Or temp = "甲磺酸萘莫司他" Or temp = "无抗凝" Then
            Me.ShowWarningDialog("内置名称，请勿删除", True)
            Exit Sub
        End If
        Del_Record(temp)
        DGV1.DataSource = LoadClass()
        Label1.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)

    End Sub


    Private Sub DGV1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV1.CellClick
        Dim rowns As Integer = DGV1.Rows.Count
        For rowns = 0 To DGV1.Rows.Count - 1
            If DGV1.Rows(rowns).Selected = True Then
                HC1TB.Text = DGV1.Rows(rowns).Cells(0).Value
                ' Pushing the counter past the end stops the loop after the first selected row, so
                ' HC1TB shows that row's name.
                rowns = DGV1.Rows.Count + 1
                ' The clicked cell's row is stored, not the loop's. A header click gives -1, which
                ' SCButton_Click treats as no selection.
                RowIndex = e.RowIndex
            End If
        Next
    End Sub

    Private Sub DGV1_DataSourceChanged(sender As Object, e As EventArgs) Handles DGV1.DataSourceChanged
        ' A new data source can reorder or shrink the rows, so an old index would point at a
        ' different name.
        RowIndex = -1
    End Sub

    Private Sub CXTB_TextChanged(sender As Object, e As EventArgs) Handles CXTB.TextChanged
        ' The search runs on every edit, so the grid follows the text as it is typed.
        CXButton.PerformClick()
        Me.CXTB.Focus()
    End Sub

    Private Sub CXTB_KeyDown(sender As Object, e As KeyEventArgs) Handles CXTB.KeyDown
        ' 13 is the Enter key.
        If e.KeyCode = 13 Then
            CXButton.PerformClick()
        End If
    End Sub

    Private Sub TJTB_KeyDown(sender As Object, e As KeyEventArgs) Handles TJTB.KeyDown
        If e.KeyCode = 13 Then
            TJButton.PerformClick()
        End If

    End Sub


End Class
End Namespace
