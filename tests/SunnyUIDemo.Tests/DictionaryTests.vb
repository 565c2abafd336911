Imports System.Reflection

''' <summary>The 字典 page as the main window hosts it; its six tabs hold the lists.</summary>
Public Class DictionaryTests
    Inherits TestSupport

    ''' <summary>Opens the 字典 page and the list on the given tab (0 治疗模式 ... 5 用户).</summary>
    Private Function OpenList(tab As Integer, Optional user As String = "elmevia", Optional password As String = "1") As Form
        ' Header index 2 selects the 字典 page, as the main-window test also shows. The optional
        ' user and password are the login OpenPage uses, so a non-administrator can be tested too.
        Dim dictionary As 字典 = OpenPage(Of 字典)(2, user, password)
        dictionary.UTC3.SelectedIndex = tab
        ' Lets pending window messages run after the tab switch, so the list form on the newly
        ' selected tab is in place before its controls are read.
        Application.DoEvents()
        ' Each tab page is expected to hold its list form as its first control; the cast fails if
        ' it does not.
        Return DirectCast(dictionary.UTC3.TabPages(tab).Controls(0), Form)
    End Function

    Private Shared Function Find(Of T As Control)(list As Form, name As String) As T
        ' Searches all nested controls. With no match the (0) index throws, so a renamed control
        ' fails the test at once.
        Return DirectCast(list.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function Rows(list As Form) As String()
        ' Reads the first cell of every grid row as text, so the arrays compared below are the
        ' visible names in grid order.
        Return Find(Of DataGridView)(list, "DGV1").Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.Cells(0).Value)).ToArray()
    End Function

    Private Shared Sub PressEnter(box As Control)
        ' OnKeyDown is protected, so it is called through reflection to raise the box's KeyDown
        ' handlers with Enter, as if the key were typed.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Function Add(list As Form, name As String) As List(Of String)
        Find(Of TextBox)(list, "TJTB").Text = name
        ' Returns the messages Drive collected while the add button ran; an empty list means the
        ' add passed without a message.
        Return Drive(Sub() Press(list, "TJButton"))
    End Function

    Private Function Delete(list As Form, name As String) As List(Of String)
        ' IndexOf finds the name among the shown rows, so that row is selected before the delete
        ' button is pressed.
        ClickRow(Find(Of DataGridView)(list, "DGV1"), Array.IndexOf(Rows(list), name))
        Return Drive(Sub() Press(list, "SCButton"))
    End Function

    <Theory>
    <InlineData(0, "CHD", "HP")>
    <InlineData(1, "4%枸橼酸钠+钙", "阿加曲班")>
    Public Sub BuiltInListsAddSearchAndKeepTheirOwnNames(tab As Integer, builtIn As String, added As String)
        Dim list As Form = OpenList(tab)
        Dim count As Integer = Rows(list).Length
        ' Label1 is expected to show the row count, both before and after the add.
        Assert.Equal(count.ToString(), Find(Of Label)(list, "Label1").Text)
        Assert.Empty(Add(list, added))
        Assert.Equal(count + 1, Rows(list).Length)
        Assert.Equal((count + 1).ToString(), Find(Of Label)(list, "Label1").Text)
        ' Adding the same name a second time is refused, and an empty name gives its own message.
        Assert.Equal({"你输入的名称已经存在"}, Add(list, added))
        Assert.Equal({"请输入名称!!!"}, Add(list, ""))
        ' The built-in entry given by the InlineData is refused for deletion.
        Assert.Equal({"内置名称，请勿删除"}, Delete(list, builtIn))
        Find(Of TextBox)(list, "CXTB").Text = added
        ' Typing in CXTB filters the grid without any key press, leaving only the added name.
        Assert.Equal({added}, Rows(list))
        ' With the filter applied and no row clicked, the delete button shows nothing and the row
        ' stays.
        Assert.Empty(Drive(Sub() Press(list, "SCButton")))
        Assert.Equal({added}, Rows(list))
        Find(Of TextBox)(list, "CXTB").Text = ""
        Assert.Contains("成功删除", Delete(list, added))
        ' A second press right after the successful delete shows nothing, so the deleted row's
        ' selection does not carry over.
        Assert.Empty(Drive(Sub() Press(list, "SCButton")))
        Assert.Equal(count, Rows(list).Length)
    End Sub

    <Theory>
    <InlineData(2, "血滤器")>
    <InlineData(3, "血浆分离器")>
    <InlineData(4, "二级膜")>
    Public Sub FilterListsAddSearchAndDelete(tab As Integer, kind As String)
        ' M100 is seeded under a different kind than the tab's, so the tab starts empty. Adding
        ' M100 here still succeeds, because the duplicate check looks only within one kind.
        DBOperation.DBOperate("INSERT INTO 滤器(名称,类别) VALUES('M100','" & If(kind = "二级膜", "血滤器", "二级膜") & "')")
        Dim list As Form = OpenList(tab)
        Assert.Empty(Rows(list))
        Find(Of TextBox)(list, "TJTB").Text = "AN69"
        ' Enter in TJTB adds the typed name just as the add button does.
        Drive(Sub() PressEnter(Find(Of TextBox)(list, "TJTB")))
        Add(list, "M100")
        Assert.Equal({"你输入的名称已经存在"}, Add(list, "M100"))
        Assert.Equal({"AN69", "M100"}, Rows(list))
        ' Both new names are stored with the tab's kind in 类别.
        Assert.Equal(2, DBOperation.DBOperate("SELECT * FROM 滤器 WHERE 类别='" & kind & "'").Rows.Count)
        ClickRow(Find(Of DataGridView)(list, "DGV1"), 0)
        ' A clicked row followed by a filter leaves the delete button silent, as the press below
        ' shows.
        Find(Of TextBox)(list, "CXTB").Text = "M1"
        PressEnter(Find(Of TextBox)(list, "CXTB"))
        Assert.Equal({"M100"}, Rows(list))
        Assert.Empty(Drive(Sub() Press(list, "SCButton")))
        Assert.Contains("成功删除", Delete(list, "M100"))
        Assert.Empty(Drive(Sub() Press(list, "SCButton")))
        Assert.Equal({"AN69"}, Rows(list))
        ' The seeded M100 of the other kind remains, so deleting on this tab removed only this
        ' kind's M100.
        Assert.Equal(2, DBOperation.DBOperate("SELECT * FROM 滤器").Rows.Count)
    End Sub

    <Fact>
    Public Sub AddedFiltersAppearInTheEntryListsAfterRefresh()
        Dim list As Form = OpenList(2)
        Add(list, "AN69")
        ' The list form sits in the 字典 page, which sits in the main window, hence two ParentForm
        ' steps.
        Dim main As FHeaderMain = list.ParentForm.ParentForm
        main.Header.SelectedIndex = 0
        Dim entry As 录入 = main.MainTabControl.SelectedTab.Controls(0)
        ' The entry page shows the new filter only after its SxButton refresh.
        Press(entry, "SxButton")
        Assert.Equal("AN69", entry.XlqCB.GetItemText(entry.XlqCB.Items(0)))
    End Sub

    <Fact>
    Public Sub AdministratorManagesUsers()
        Dim users As Forms.用户 = OpenList(5)
        ' UiPanel1 stays hidden for the administrator; the next test shows it for other users.
        Assert.False(users.UiPanel1.Visible)
        Assert.Equal({"elmevia"}, Rows(users))

        users.TJ1TB.Text = "nurse"
        users.TJ2TB.Text = "pw"
        ' Choose picks the role item in TJ3CB, and the add then stores all three boxes.
        Choose(users.TJ3CB, "护士")
        Drive(Sub() Press(users, "TJButton"))
        Assert.Equal({"elmevia", "nurse"}, Rows(users))
        users.TJ1TB.Text = "nurse"
        Assert.Equal({"你输入的名称已经存在"}, Drive(Sub() Press(users, "TJButton")))

        ' Selecting a row and then filtering leaves the delete button silent, as on the other
        ' lists.
        ClickRow(users.DGV1, 0)
        users.CXTB.Text = "nur"
        Assert.Equal({"nurse"}, Rows(users))
        Assert.Empty(Drive(Sub() Press(users, "SCButton")))
        users.CXTB.Text = ""

        ClickRow(users.DGV1, 1)
        ' Clicking a row copies its name, password and role into the edit boxes.
        Assert.Equal({"nurse", "pw", "护士"}, {users.XG1TB.Text, users.XG2TB.Text, users.XG3CB.Text})
        users.XG2TB.Text = "new"
        ' Enter in XG1TB saves the edited row, and logging in with the new password below proves
        ' it.
        Drive(Sub() PressEnter(users.XG1TB))
        ' yhm is cleared first, so the value checked afterwards comes from this login.
        yhm = Nothing
        Login("nurse", "new")
        Assert.Equal("护士", qx)

        ClickRow(users.DGV1, 1)
        Assert.Contains("成功删除", Drive(Sub() Press(users, "SCButton")))
        Assert.Empty(Drive(Sub() Press(users, "SCButton")))
        Assert.Equal({"elmevia"}, Rows(users))
    End Sub

    <Fact>
    Public Sub OtherUsersSeeTheNonAdministratorPanel()
        ' A second user whose role is not 管理员 is inserted to log in with.
        DBOperation.DBOperate("INSERT INTO 用户(用户名,密码,权限) VALUES('doctor','2','医生')")
        Dim users As Forms.用户 = OpenList(5, "doctor", "2")
        Assert.True(users.UiPanel1.Visible)
        Assert.Equal("非管理员用户，无法操作", users.UiPanel1.Text)
    End Sub
End Class
