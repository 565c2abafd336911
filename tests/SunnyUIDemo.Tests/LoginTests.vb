''' <summary>
''' Tests the 登录 form on its own. On load it shows the unregistered notice, which also lands in
''' yymc, and it prefills the default user only while that user is in 用户. Pressing btnLogin checks
''' the entered user and password against that table. A match closes the form with DialogResult.OK
''' and sets yhm and qx. A wrong password or an empty field shows a message and leaves yhm Nothing.
''' </summary>
Public Class LoginTests
    Inherits TestSupport

    <Fact>
    Public Sub LoadFillsTheDefaultUserAndShowsTheUnregisteredNotice()
        Dim form As 登录 = Open(New 登录)
        Assert.True(form.LL.Visible)
        Assert.Equal(Color.Red, form.LL.ForeColor)
        Assert.Equal("elmevia", form.edtUser.Text)
        Assert.Equal("1", form.edtPassword.Text)
        Assert.Equal("未授权版本，仅能保存10条数据", form.SqLB.Text)
        Assert.Equal("未授权版本，仅能保存10条数据", yymc)
    End Sub

    <Fact>
    Public Sub LoadWithoutTheDefaultUserHidesTheHint()
        ' Removing the default user from 用户 leaves both login boxes empty.
        DBOperation.DBOperate("DELETE FROM 用户 WHERE 用户名='elmevia'")
        Dim form As 登录 = Open(New 登录)
        Assert.False(form.LL.Visible)
        Assert.Equal("", form.edtUser.Text)
        Assert.Equal("", form.edtPassword.Text)
    End Sub

    <Fact>
    Public Sub RightUserAndPasswordCloseWithOk()
        Dim form As 登录 = Open(New 登录)
        ' Drive collects the messages shown during the click, so the success text can be checked.
        Dim shown = Drive(Sub() form.btnLogin.PerformClick())
        Assert.Equal(DialogResult.OK, form.DialogResult)
        Assert.Equal("elmevia", yhm)
        Assert.Equal("管理员", qx)
        Assert.Contains("登录成功", shown)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Dim form As 登录 = Open(New 登录)
        form.edtPassword.Text = "2"
        Dim shown = Drive(Sub() form.btnLogin.PerformClick())
        Assert.Equal({"无此用户或用户名/密码错误！"}, shown)
        ' A refused login must not set DialogResult to OK, because only an OK login lets the
        ' program open the main window.
        Assert.NotEqual(DialogResult.OK, form.DialogResult)
        Assert.Null(yhm)
    End Sub

    <Fact>
    Public Sub EmptyFieldsAskForUserAndPassword()
        Dim form As 登录 = Open(New 登录)
        ' Only the user box is emptied and the password stays filled, yet the empty-field message
        ' still appears.
        form.edtUser.Text = ""
        Dim shown = Drive(Sub() form.btnLogin.PerformClick())
        Assert.Equal({"请输入用户名/密码！"}, shown)
        Assert.Null(yhm)
    End Sub
End Class
