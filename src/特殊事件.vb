''' <summary>
''' Lists, adds and deletes 特殊事件 rows for the 唯一值 in WyzTB. SjCX fills the grid on load and after
''' each save or delete. Saving stores the picked time, text, yhm and a timestamp, then reloads.
''' Clicking a cell sets RowIndex, rebinding resets it, and delete removes the row by 时间戳 only when
''' its 用户 equals yhm.
''' </summary>
Public Class 特殊事件
    Private 查询 As 查询
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(form As 查询)
        InitializeComponent()
        查询 = form
    End Sub
    '窗体加载
    Private Sub 特殊事件_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SjDTP.Value = Now()
        sjDGV.DataSource = SjCX()
        sjDGV.Columns(0).Width = 143
        sjDGV.Columns(1).Width = 407
        sjDGV.Columns(2).Width = 80
        sjDGV.Columns(2).Width = 80
    End Sub
    '录入记录查询
    Function SjCX() As DataTable
        sjDGV.ReadOnly = True
        ' Doubling single quotes keeps WyzTB text inside the SQL literal; newest 时间节点 rows come
        ' first.
        Dim sjcxstr As String = "SELECT 时间节点,事件内容,用户,时间戳 FROM 特殊事件 where 唯一值='" & Replace(WyzTB.Text, "'", "''") & "'  order by 时间节点 desc"
        Dim DT As DataTable = DBOperate(sjcxstr)
        Return DT
    End Function

    Private Sub BcButton_Click(sender As Object, e As EventArgs) Handles BcButton.Click
        If SjnrTB.Text = "" Then
            ShowWarningDialog("请录入事件内容", True)
            Exit Sub
        Else
            ' 时间戳 has 14 date-time digits plus 4 fraction digits, and delete later matches rows on
            ' it.
            Dim BcData As String = "INSERT INTO 特殊事件(时间节点,事件内容,唯一值,用户,时间戳) VALUES('" & SjDTP.Value.ToString("yyyy-MM-dd HH:mm") & "','" & Replace(SjnrTB.Text, "'", "''") & "','" & Replace(WyzTB.Text, "'", "''") & "'," & vbCrLf & "'" & Replace(yhm, "'", "''") & "','" & Now().ToString("yyyyMMddHHmmssffff") & "')"
            DBOperate(BcData)
            ShowSuccessTip("添加成功", 1000, True)
            sjDGV.DataSource = SjCX()
            SjDTP.Value = Now()
            SjnrTB.Text = ""
        End If
    End Sub
    Private RowIndex As Integer
    Private Sub sjDGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles sjDGV.CellClick
        Dim i = sjDGV.Rows.Count
        For i = 0 To sjDGV.Rows.Count - 1
            If sjDGV.Rows(i).Selected = True Then
                ' Pushing i past the end stops the loop at the first selected row; RowIndex takes
                ' the clicked row.
                i = sjDGV.Rows.Count + 1
                RowIndex = e.RowIndex
            End If
        Next
    End Sub

    Private Sub sjDGV_DataSourceChanged(sender As Object, e As EventArgs) Handles sjDGV.DataSourceChanged
        ' A rebind sets -1, so delete cannot act on a row from the previous data.
        RowIndex = -1
    End Sub

    Private Sub scButton_Click(sender As Object, e As EventArgs) Handles scButton.Click
        If RowIndex >= 0 And sjDGV.Rows.Count > 0 Then
            If sjDGV.Rows(RowIndex).Cells("用户").Value = yhm Then
                Dim 删除字段 As String = "DELETE FROM 特殊事件 WHERE 时间戳= '" & Replace(Convert.ToString(sjDGV.Rows(RowIndex).Cells("时间戳").Value), "'", "''") & "' "
                DBOperate(删除字段)
                sjDGV.DataSource = SjCX()
            Else

                ShowWarningTip("仅能删除自己录入的数据！", 1000, True)
            End If
        Else
            ShowWarningTip("无数据！", 1000, True)
        End If
    End Sub

End Class
