''' <summary>
''' Tests the whole program and its main window, FHeaderMain. RunProgram calls Program.Main on the
''' test thread and lets a timer act on each visible window, so the login can be clicked and the
''' main window closed to end the run. The other tests log in and open FHeaderMain, then switch
''' Header to reach the 录入, 查询 and 字典 pages at indexes 0, 1 and 2. They also use the user link to
''' open the 个人 dialog and change the password.
''' </summary>
Public Class MainWindowTests
    Inherits TestSupport

    ''' <summary>Runs Program.Main; each tick hands the open windows to the step.</summary>
    Private Shared Sub RunProgram(stepOn As Action(Of Form))
        ' A Windows Forms timer ticks on the UI thread, so its handler runs inside the message
        ' loops of the windows Program.Main shows.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' The open-form list is copied first because a step may close a
                                   ' form, which would change Application.OpenForms during the
                                   ' loop.
                                   For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If form.Visible Then stepOn(form)
                                   Next
                               End Sub
        timer.Start()
        Try
            Program.Main()
        Finally
            ' Disposing the timer in Finally stops it ticking into later tests, even if Main
            ' throws.
            timer.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowOnlyAfterAnOkLogin()
        Dim seen As New List(Of String)
        RunProgram(Sub(form)
                       ' The seen check keeps later ticks from clicking login again while the
                       ' login form is still visible.
                       If TypeOf form Is 登录 AndAlso Not seen.Contains("登录") Then
                           seen.Add("登录")
                           DirectCast(form, 登录).btnLogin.PerformClick()
                       ElseIf TypeOf form Is FHeaderMain Then
                           seen.Add(form.Text)
                           form.Close()
                       ElseIf TypeOf form Is UITipForm Then
                           form.Close()
                       End If
                   End Sub)
        ' The login comes first, then the main window's title with the unregistered notice.
        Assert.Equal({"登录", "血液净化临床应用软件2.0（未授权版本，仅能保存10条数据）"}, seen)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgramWithoutTheMainWindow()
        Dim seen As New List(Of String)
        RunProgram(Sub(form)
                       seen.Add(form.GetType().Name)
                       If TypeOf form Is 登录 Then DirectCast(form, 登录).btnExit.PerformClick()
                   End Sub)
        ' Exit ends Main without FHeaderMain ever being visible, and no user is logged in.
        Assert.DoesNotContain("FHeaderMain", seen)
        Assert.Null(yhm)
    End Sub

    <Fact>
    Public Sub HeaderShowsTheUserAndEachNodeItsPage()
        Login()
        Dim main As FHeaderMain = Open(New FHeaderMain)
        Assert.Equal("血液净化临床应用软件2.0（未授权版本，仅能保存10条数据）", main.Text)
        Assert.Equal("elmevia（管理员）", main.YhmLL.Text)
        Assert.IsType(Of 录入)(main.MainTabControl.SelectedTab.Controls(0))
        Dim entry As 录入 = main.MainTabControl.SelectedTab.Controls(0)
        ' The entry page hosted in the main window loads its five modes on open.
        Assert.Equal(5, entry.ZlmsCB.Items.Count)

        ' A record for the default user is inserted so the 查询 page has a row to show as soon as
        ' its tab opens. No message is expected while switching.
        DBOperation.DBOperate("INSERT INTO 数据(用户1,开始日期,姓名,唯一值) VALUES('elmevia','2026-12-01','张三','1')")
        Assert.Empty(Drive(Sub()
                               main.Header.SelectedIndex = 1
                               Application.DoEvents()
                           End Sub))
        Dim records As 查询 = main.MainTabControl.SelectedTab.Controls(0)
        Assert.Equal("张三", records.sjDGV.Rows(0).Cells("姓名").Value)

        Assert.Empty(Drive(Sub()
                               main.Header.SelectedIndex = 2
                               Application.DoEvents()
                           End Sub))
        Dim dictionary As 字典 = main.MainTabControl.SelectedTab.Controls(0)
        Dim modes As Forms.治疗模式 = dictionary.TabPage1.Controls(0)
        ' The first tab of 字典 lists the five seeded modes.
        Assert.Equal(5, modes.DGV1.Rows.Count)
    End Sub

    Private Function ChangePassword(main As FHeaderMain, old As String, new1 As String, new2 As String) As List(Of String)
        ' Clicking YhmLL opens the 个人 dialog. onDialog fills its three password boxes and presses
        ' XGButton inside it, and the messages shown come back from Drive.
        Return Drive(Sub() ClickOn(main.YhmLL), onDialog:=Sub(form)
                                                               Dim personal As 个人 = form
                                                               personal.edt1Password.Text = old
                                                               personal.edt2Password.Text = new1
                                                               personal.edt3Password.Text = new2
                                                               Press(personal, "XGButton")
                                                           End Sub)
    End Function

    <Fact>
    Public Sub UserLinkChangesThePassword()
        Login()
        Dim main As FHeaderMain = Open(New FHeaderMain)
        Assert.Contains("修改成功", ChangePassword(main, "1", "abc", "abc"))
        ' yhm is cleared so the following login proves that the new password works.
        yhm = Nothing
        Login("elmevia", "abc")
        Assert.Equal("elmevia", yhm)
    End Sub

    <Fact>
    Public Sub PasswordChangeChecksTheOldAndTheRepeatedPassword()
        Login()
        Dim main As FHeaderMain = Open(New FHeaderMain)
        Assert.Equal({"原密码输入错误！"}, ChangePassword(main, "9", "abc", "abc"))
        Assert.Equal({"两次输入的密码不正确"}, ChangePassword(main, "1", "abc", "abd"))
        ' After both refused changes, exactly one user still has the password 1.
        Assert.Equal(1, DBOperation.DBOperate("SELECT * FROM 用户 WHERE 密码='1'").Rows.Count)
    End Sub
End Class
