''' <summary>
''' Form that edits one row of table 数据. The numeric boxes accept only digits, a single dot, and a
''' minus typed into an empty box. Choosing RB1 locks the outcome box and fills it with RB1's own
''' caption, while RB2 unlocks it for a typed reason. Saving checks the required fields, runs an
''' UPDATE matched on WyzTB, refreshes the grid of the 查询 form passed to the constructor, and
''' closes.
''' </summary>
Public Class 修改
    Dim 查询 As 查询
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' The given form is kept so the save handler can reload its grid.
    ''' </summary>
    Public Sub New(form As 查询)
        InitializeComponent()

        查询 = form

    End Sub

    ''' <summary>
    ''' One handler serves all eight numeric boxes. Backspace passes through the first branch.
    ''' </summary>
    Private Sub ScTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ScTB.KeyPress, ZzhylTB.KeyPress, ZtxylTB.KeyPress, ZclylTB.KeyPress, ZxjlTB.KeyPress, ZalbTB.KeyPress, ZfjlTB.KeyPress, ZqjlTB.KeyPress
        ' 只允许输入0到9之间的整数和小数点。
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Back) Then
            ' 如果输入的是小数点，则只允许输入一个
            If e.KeyChar = "." And InStr(CType(sender, TextBox).Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        ElseIf e.KeyChar = "-" And CType(sender, TextBox).Text = "" Then
            '允许输入 "-"。
            e.Handled = False
        Else
            ' 输入的是非法字符，取消 KeyPress 事件。
            e.Handled = True
        End If

    End Sub

    Private Sub BcButton_Click(sender As Object, e As EventArgs) Handles BcButton.Click
        ' With RB2 chosen, the end counts as unplanned, so a reason is required.
        If ScTB.Text = "" Or (RB2.Checked = True And JjTB.Text = "") Then
            ShowWarningDialog("关键数据未输入， 如： 时长或选择了非计划下机没有添加原因", True)
        Else
            Dim sql As String
            ' Single quotes are doubled so typed text stays inside each SQL literal.
            sql = "UPDATE 数据 SET " & "用户2='" & Replace(yhm, "'", "''") & "', " & vbCrLf & "结束日期 ='" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "',时长='" & Replace(ScTB.Text, "'", "''") & "',总置换液量 ='" & Replace(ZzhylTB.Text, "'", "''") & "',总透析液量 ='" & Replace(ZtxylTB.Text, "'", "''") & "',总超滤液量='" & Replace(ZclylTB.Text, "'", "''") & "'," & vbCrLf & "总血浆量='" & Replace(ZxjlTB.Text, "'", "''") & "',总白蛋白量='" & Replace(ZalbTB.Text, "'", "''") & "',总分浆量='" & Replace(ZfjlTB.Text, "'", "''") & "',总弃浆量='" & Replace(ZqjlTB.Text, "'", "''") & "',结局='" & Replace(JjTB.Text, "'", "''") & "' WHERE 唯一值='" & Replace(WyzTB.Text, "'", "''") & "'"
            DBOperate(sql)
            ShowSuccessTip("保存成功", 1000, True)
            查询.sjDGV.DataSource = 查询.SjCX()
            Close()
        End If

    End Sub

    Private Sub RB1_ValueChanged(sender As Object, value As Boolean) Handles RB1.ValueChanged, RB2.ValueChanged
        If RB1.Checked = True Then
            JjTB.Enabled = False
            JjTB.Text = RB1.Text
        Else
            JjTB.Enabled = True
            JjTB.Text = ""
            JjTB.Watermark = "填入非计划下机原因"
        End If
    End Sub

    ''' <summary>
    ''' Fills the outcome box the same way the RB1 branch does.
    ''' </summary>
    Private Sub 修改_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        JjTB.Text = RB1.Text
    End Sub
End Class
