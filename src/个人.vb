''' <summary>
''' Lets the user change their password. The click handler requires the two new-password boxes to
''' match and be non-empty, then checks the old password against the 用户 table for the name in
''' getYhmQx.yhm, and writes the new password only when exactly one row matches.
''' </summary>
Public Class 个人
    Dim FHeaderMain As FHeaderMain
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub
    Public Sub New(ByVal form As FHeaderMain)

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.FHeaderMain = form
    End Sub

    Private Sub XGButton_Click(sender As Object, e As EventArgs) Handles XGButton.Click
        If edt3Password.Text = edt2Password.Text And edt2Password.Text <> "" Then
            ' Single quotes are doubled so typed text stays inside the SQL string literals.
            Dim sql As String = "SELECT * FROM 用户 where 用户名 = '" & Replace(getYhmQx.yhm, "'", "''") & "' and 密码 = '" & Replace(edt1Password.Text, "'", "''") & "' "
            Dim dt As DataTable
            dt = DBOperate(sql)
            If dt.Rows.Count = 1 Then
                Dim sqlUpdate As String = " UPDATE 用户 SET 密码 ='" & Replace(edt3Password.Text, "'", "''") & "'where 用户名 = '" & Replace(getYhmQx.yhm, "'", "''") & "' and 密码 = '" & Replace(edt1Password.Text, "'", "''") & "' "
                DBOperate(sqlUpdate)
                ShowSuccessTip("修改成功", 1000, True)
            Else
                ShowWarningDialog("原密码输入错误！", True)
            End If

        Else
            ShowWarningDialog("两次输入的密码不正确", True)
        End If

    End Sub
End Class
