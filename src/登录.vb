''' <summary>
''' Checks the entered user name and password against the 用户 table through DBOperate, stores the
''' user name and 权限 in yhm and qx, and sets DialogResult OK, which is what Program.Main checks
''' before it opens the main window. On load it may prefill one known account and sets the heading
''' text that is also kept in yymc.
''' </summary>
Public Class 登录
    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        If edtUser.Text <> "" And edtPassword.Text <> "" Then

            ' Single quotes are doubled so a quote typed by the user stays inside the string
            ' literal of the query.
            Dim Sqlstr As String = "SELECT 用户名,权限 FROM 用户 where 用户名 ='" + edtUser.Text.Replace("'", "''") + "' and 密码 = '" + edtPassword.Text.Replace("'", "''") + "' "
            Dim dt As DataTable = DBOperate(Sqlstr)

            ' Only exactly one matching row counts as success; zero rows or several rows both show
            ' the warning.
            If dt.Rows.Count = 1 Then
                yhm = dt.Rows(0)("用户名").ToString
                qx = dt.Rows(0)("权限").ToString
                edtUser.Text = ""
                edtPassword.Text = ""
                ShowSuccessTip("登录成功", 1000, True)
                ' Setting OK before Close matters because Program.Main reads DialogResult after
                ' Application.Run returns.
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                ShowWarningDialog("无此用户或用户名/密码错误！", True)
            End If
        Else
            ShowWarningDialog("请输入用户名/密码！", True)
        End If

    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Application.Exit()
    End Sub

    Private Sub 登录_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '初始化密码
        Dim Sqlstr As String = "SELECT 用户名 FROM 用户 where 用户名 ='elmevia'"
        Dim dt As DataTable = DBOperate(Sqlstr)

        ' When that account exists, both boxes are prefilled and LL is shown in red.
        If dt.Rows.Count = 1 Then
            LL.Visible = True
            LL.ForeColor = Color.Red
            edtUser.Text = "elmevia"
            edtPassword.Text = "1"

        Else
            LL.Visible = False
        End If
        ' BBCheckBox decides whether yymc gets the fixed notice text or the text in YyTB.
        If (Not BBCheckBox.Checked) Then

            SqLB.Text = "未授权版本，仅能保存10条数据"
            yymc = SqLB.Text
        Else

            SqLB.Text = YyTB.Text
            yymc = YyTB.Text
        End If
        Dim X As Double
        ' Centers the label horizontally: a form 400 wide and a label 200 wide give X = 100.
        X = Me.Width / 2 - SqLB.Width / 2
        SqLB.Location = New System.Drawing.Point(CInt(X), 50)
        Dim X1 As Double
        X1 = Me.Width / 2 - UiLabel1.Width / 2
        UiLabel1.Location = New System.Drawing.Point(CInt(X1), 100)

    End Sub
End Class
