Imports System.IO

''' <summary>The 查询 page as the main window hosts it, on records saved as 录入 saves them.</summary>
Public Class RecordsTests
    Inherits TestSupport

    ''' <summary>
    ''' Folder that the backup button writes CRRT.mdb into and that the restore button reads from;
    ''' the constructor and Dispose keep any copy the user already has out of the tests' way.
    ''' </summary>
    Private ReadOnly backupFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "血液净化临床应用软件数据备份")
    ''' <summary>
    ''' Folder that the import test creates and copies a database into for the import button to
    ''' find; Dispose removes it whenever it exists.
    ''' </summary>
    Private ReadOnly importFolder As String = Path.Combine(Environment.CurrentDirectory, "c:")

    ''' <summary>A backup that the user already has is put aside for the test and brought back after it.</summary>
    Public Sub New()
        ' Dispose deletes the tests' own backup first and only then moves this copy back, because
        ' the move needs the original name to be free.
        If Directory.Exists(backupFolder) Then Directory.Move(backupFolder, backupFolder & ".before-tests")
    End Sub

    ''' <summary>
    ''' Every record gets the same gender, age, mode and total, so tests tell records apart by name,
    ''' number and the key stored in 唯一值, which later queries select on.
    ''' </summary>
    Private Shared Sub AddRecord(user As String, started As String, name As String, number As String, key As String, Optional ended As String = Nothing)
        ' When ended is Nothing, the SQL literal NULL is written unquoted, which leaves the
        ' treatment unfinished; any other value is quoted as text.
        DBOperation.DBOperate("INSERT INTO 数据(用户1,开始日期,姓名,住院号,性别,年龄,治疗模式,总量,唯一值,结束日期) VALUES('" & user & "','" & started & "','" & name & "','" & number & "','男','50','CHDF','4250','" & key & "'," & If(ended Is Nothing, "NULL", "'" & ended & "'") & ")")
    End Sub

    ''' <summary>
    ''' The rows are inserted before the page is opened, so the page's first listing already holds
    ''' them.
    ''' </summary>
    Private Function OpenRecords() As 查询
        ' This gives three records: key 1 is finished, and keys 2 and 3 are unfinished. Keys 1 and
        ' 2 belong to the default login, and key 3 belongs to a second user. Newest first, the
        ' grid reads key 2, key 3, key 1, which is what the row indexes in the tests rely on.
        AddRecord("elmevia", "2026-12-01", "张三", "Z001", "1", "2026-12-02")
        AddRecord("elmevia", "2026-12-10", "李四", "Z002", "2")
        AddRecord("doctor", "2026-12-05", "张五", "Z003", "3")
        Return OpenPage(Of 查询)(1)
    End Function

    Private Shared Function Names(records As 查询) As String()
        ' The names come back in the grid's display order, so the comparisons also check sorting
        ' and filtering.
        Return records.sjDGV.Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.Cells("姓名").Value)).ToArray()
    End Function

    Private Shared Function Count(table As String) As Integer
        ' The table is counted from the database, not the grid, so it shows what a refused or
        ' failed action actually left behind.
        Return DBOperation.DBOperate("SELECT * FROM " & table).Rows.Count
    End Function

    ''' <summary>
    ''' Backup and restore copy Application.StartupPath's database, and under the test host that is
    ''' the host's folder: the test's database is put there, as the program keeps it beside itself.
    ''' </summary>
    Private Sub UseStartupFolder()
        ' Setting this slot also marks the test for Dispose, which then deletes the database
        ' folder under the startup path.
        AppDomain.CurrentDomain.SetData("DataDirectory", Application.StartupPath)
        ' A database left by an earlier test is removed, so the test starts from a fresh copy.
        If File.Exists(StartupDatabase) Then File.Delete(StartupDatabase)
    End Sub

    Private ReadOnly Property StartupDatabase As String
        Get
            Return Path.Combine(Application.StartupPath, "database", "CRRT.mdb")
        End Get
    End Property

    ''' <summary>
    ''' The base class disposes the opened forms before the folders below are removed.
    ''' </summary>
    Public Overrides Sub Dispose()
        MyBase.Dispose()
        If AppDomain.CurrentDomain.GetData("DataDirectory") IsNot Nothing Then
            AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
            Directory.Delete(Path.GetDirectoryName(StartupDatabase), True)
        End If
        If Directory.Exists(backupFolder) Then Directory.Delete(backupFolder, True)
        If Directory.Exists(backupFolder & ".before-tests") Then Directory.Move(backupFolder & ".before-tests", backupFolder)
        If Directory.Exists(importFolder) Then Directory.Delete(importFolder, True)
    End Sub

    <Fact>
    Public Sub RecordsAreListedNewestFirstWithUnfinishedOnesHighlighted()
        Dim records As 查询 = OpenRecords()
        Assert.Equal({"李四", "张五", "张三"}, Names(records))
        ' Drawing the grid to a bitmap makes it paint, so the row colours that are set while
        ' painting are in place before they are checked.
        records.sjDGV.DrawToBitmap(New Bitmap(records.sjDGV.Width, records.sjDGV.Height), records.sjDGV.ClientRectangle)
        ' Row 0 is key 2, which has no end date. Row 2 is key 1, which is finished.
        Assert.Equal(Color.LightPink, records.sjDGV.Rows(0).DefaultCellStyle.BackColor)
        Assert.NotEqual(Color.LightPink, records.sjDGV.Rows(2).DefaultCellStyle.BackColor)
    End Sub

    <Fact>
    Public Sub SearchByNameNumberOrBoth()
        Dim records As 查询 = OpenRecords()
        ' The name match is partial: this value matches two of the three names.
        records.XmTB.Text = "张"
        Press(records, "CxButton")
        Assert.Equal(2, records.sjDGV.Rows.Count)
        records.XmTB.Text = ""
        records.ZyhTB.Text = "Z002"
        Press(records, "CxButton")
        Assert.Equal({"李四"}, Names(records))
        ' When both boxes are filled, both conditions must hold. The name alone matches two
        ' records and the number alone matches one, so only key 3 is left.
        records.XmTB.Text = "张"
        records.ZyhTB.Text = "Z003"
        Press(records, "CxButton")
        Assert.Equal({"张五"}, Names(records))
    End Sub

    <Fact>
    Public Sub DateRangeFiltersAndCorrectsAReversedRange()
        Dim records As 查询 = OpenRecords()
        records.KsrqDTP.Value = New Date(2026, 12, 4)
        records.JsrqDTP.Value = New Date(2026, 12, 10)
        ' Checking the box filters straight away, without the search button. Starts on the 10th
        ' and the 5th are kept and the 1st is dropped, so the end date is inclusive.
        records.rqCB.Checked = True
        Assert.Equal({"李四", "张五"}, Names(records))
        Assert.False(records.XmTB.Enabled)
        ' An end date before the start raises the warning and is set back to the start date, the
        ' 4th.
        Assert.Equal({"结束日期不能小于开始日期"}, Drive(Sub() records.JsrqDTP.Value = New Date(2026, 12, 3)))
        Assert.Equal(New Date(2026, 12, 4), records.JsrqDTP.Value)
        records.rqCB.Checked = False
        Assert.Equal(3, records.sjDGV.Rows.Count)
    End Sub

    <Fact>
    Public Sub DeleteRemovesOnlyTheUsersOwnRecords()
        Dim records As 查询 = OpenRecords()
        ' Row 1 is key 3, which the second user saved, so the logged-in user is refused and all
        ' three rows stay.
        ClickRow(records.sjDGV, 1)
        Assert.Equal({"仅能删除自己录入的数据！"}, Drive(Sub() Press(records, "ScButton")))
        Assert.Equal(3, Count("数据"))
        ClickRow(records.sjDGV, 0)
        ' Drive answers OK to every message box shown during the delete, and the list is refreshed
        ' without key 2.
        Drive(Sub() Press(records, "ScButton"))
        Assert.Equal({"张五", "张三"}, Names(records))
    End Sub

    Private Function Edit(records As 查询, row As Integer, fill As Action(Of 修改)) As List(Of String)
        ClickRow(records.sjDGV, row)
        ' The dialog handler fills the fields and presses save inside the dialog. Drive closes the
        ' dialog afterwards, whether or not save closed it.
        Return Drive(Sub() Press(records, "XgButton"), onDialog:=Sub(form)
                                                                     fill(DirectCast(form, 修改))
                                                                     Press(form, "BcButton")
                                                                 End Sub)
    End Function

    <Fact>
    Public Sub EditSavesTheEndOfTreatment()
        Dim records As 查询 = OpenRecords()
        Dim shownName As String = Nothing, shownDuration As String = Nothing
        Assert.Contains("保存成功", Edit(records, 0, Sub(edit)
                                                       edit.ScTB.Text = "24"
                                                       edit.ZzhylTB.Text = "48000"
                                                       edit.JsrqDTP.Value = New Date(2026, 12, 11)
                                                   End Sub))
        ' The saving user goes into 用户2, the date is stored as yyyy-MM-dd, and with RB2 left
        ' unchecked the outcome defaults to 正常下机.
        Dim row As DataRow = DBOperation.DBOperate("SELECT * FROM 数据 WHERE 唯一值='2'").Rows(0)
        Assert.Equal({"elmevia", "2026-12-11", "24", "48000", "正常下机"}, {row("用户2"), row("结束日期"), row("时长"), row("总置换液量"), row("结局")})

        ' Start dates are unchanged by the edit, so row 2 is still key 1.
        Edit(records, 2, Sub(edit)
                             shownName = edit.XmTB.Text
                             shownDuration = edit.ScTB.Text
                             edit.RB2.Checked = True
                             edit.JjTB.Text = "管路凝血"
                             edit.ScTB.Text = "6"
                         End Sub)
        ' The dialog is loaded from the selected record, and an empty duration shows as an empty
        ' string.
        Assert.Equal({"张三", ""}, {shownName, shownDuration})
        Assert.Equal("管路凝血", DBOperation.DBOperate("SELECT 结局 FROM 数据 WHERE 唯一值='1'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub EditRequiresTheDurationAndAReasonForAnUnplannedStop()
        Dim records As 查询 = OpenRecords()
        ' A missing duration is rejected. The following case, a duration with RB2 checked but no
        ' reason, gets the same message.
        Assert.Equal("关键数据未输入， 如： 时长或选择了非计划下机没有添加原因", Edit(records, 0, Sub(edit) edit.ScTB.Text = "")(0))
        Assert.Equal("关键数据未输入， 如： 时长或选择了非计划下机没有添加原因", Edit(records, 0, Sub(edit)
                                                                                           edit.ScTB.Text = "24"
                                                                                           edit.RB2.Checked = True
                                                                                       End Sub)(0))
        ' Neither rejected save wrote anything: the duration of key 2 is still null.
        Assert.Equal(DBNull.Value, DBOperation.DBOperate("SELECT 时长 FROM 数据 WHERE 唯一值='2'").Rows(0)(0))
    End Sub

    Private Function Events(records As 查询, row As Integer, act As Action(Of 特殊事件)) As List(Of String)
        ClickRow(records.sjDGV, row)
        ' Unlike Edit, no button is pressed for the caller; act does every step inside the dialog.
        Return Drive(Sub() Press(records, "Xg2Button"), onDialog:=Sub(form) act(DirectCast(form, 特殊事件)))
    End Function

    <Fact>
    Public Sub SpecialEventsAreAddedListedAndDeletedPerRecord()
        Dim records As 查询 = OpenRecords()
        Dim listed As Integer = -1
        Dim started As Date
        Assert.Contains("添加成功", Events(records, 0, Sub(events)
                                                        events.SjnrTB.Text = "血压下降"
                                                        Press(events, "BcButton")
                                                        listed = events.sjDGV.Rows.Count
                                                        started = events.RqDTP.Value
                                                    End Sub))
        Assert.Equal(1, listed)
        ' The event date picker starts at the selected record's start date, the 10th for key 2.
        Assert.Equal(New Date(2026, 12, 10), started.Date)
        Assert.Equal("2", DBOperation.DBOperate("SELECT 唯一值 FROM 特殊事件").Rows(0)(0))
        ' Events are listed per record: key 1 shows none of key 2's events.
        Events(records, 2, Sub(events) listed = events.sjDGV.Rows.Count)
        Assert.Equal(0, listed)

        Events(records, 0, Sub(events)
                               ClickRow(events.sjDGV, 0)
                               Press(events, "scButton")
                               listed = events.sjDGV.Rows.Count
                           End Sub)
        Assert.Equal(0, listed)
        Assert.Equal(0, Count("特殊事件"))
    End Sub

    <Fact>
    Public Sub SpecialEventsNeedTextAndOnlyOwnAreDeleted()
        Dim records As 查询 = OpenRecords()
        ' This inserts an event on key 2 saved by the second user, for the ownership check below.
        DBOperation.DBOperate("INSERT INTO 特殊事件(时间节点,事件内容,唯一值,用户,时间戳) VALUES('2026-12-10 08:00','发热','2','doctor','1')")
        Assert.Contains("请录入事件内容", Events(records, 0, Sub(events) Press(events, "BcButton")))
        Assert.Contains("仅能删除自己录入的数据！", Events(records, 0, Sub(events)
                                                                  ClickRow(events.sjDGV, 0)
                                                                  Press(events, "scButton")
                                                              End Sub))
        Assert.Equal(1, Count("特殊事件"))
    End Sub

    <Fact>
    Public Sub ExportWritesTheListForExcel()
        Dim records As 查询 = OpenRecords()
        Dim before = Directory.GetFiles(Environment.CurrentDirectory, "*.csv")
        Press(records, "DcButton")
        ' The new file is found as the difference from the earlier listing, and Single fails
        ' unless exactly one CSV was added.
        Dim written As String = Directory.GetFiles(Environment.CurrentDirectory, "*.csv").Except(before).Single()
        Dim lines() As String = File.ReadAllLines(written)
        ' The file is deleted before the asserts run, so a failing check does not leave it behind.
        File.Delete(written)
        ' The file holds a header line plus one line per record, newest first, with the columns in
        ' table order.
        Assert.Equal(4, lines.Length)
        Assert.StartsWith("用户1,开始日期,姓名,住院号", lines(0))
        Assert.StartsWith("elmevia,2026-12-10,李四,Z002,男,50", lines(1))
    End Sub

    <Fact>
    Public Sub ExportOfAnEmptyListWarns()
        ' No records are added, so the list is empty and export stops before writing a file.
        Dim records As 查询 = OpenPage(Of 查询)(1)
        Dim before = Directory.GetFiles(Environment.CurrentDirectory, "*.csv")
        Assert.Equal({"无数据，无需导出！"}, Drive(Sub() Press(records, "DcButton")))
        Assert.Equal(before, Directory.GetFiles(Environment.CurrentDirectory, "*.csv"))
    End Sub

    <Fact>
    Public Sub ImportAddsTheOtherDatabaseAndDropsRowsRepeatedInEveryColumn()
        Dim records As 查询 = OpenRecords()
        Directory.CreateDirectory(importFolder)
        ' Key 4 is added before the database file is copied and deleted after it. The copy
        ' therefore holds four records, three of which match the live ones in every column.
        AddRecord("doctor", "2026-12-12", "王六", "Z004", "4")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "database", "CRRT.mdb"), Path.Combine(importFolder, "CRRT.mdb"))
        DBOperation.DBOperate("DELETE FROM 数据 WHERE 唯一值='4'")

        Assert.Contains("成功导入数据库,已自动删除完全重复的数据记录！", Drive(Sub() Press(records, "DrButton")))
        ' After the import only the new record is added; the three exact repeats are dropped.
        Assert.Equal({"王六", "李四", "张五", "张三"}, Names(records))
        Assert.Equal({4, 1, 5, 4}, {Count("数据"), Count("用户"), Count("治疗模式"), Count("抗凝方式")})
        ' The import's working table is not left in the database.
        Assert.Equal(0, DBOperation.Statistics("SELECT COUNT(*) FROM sqlite_master WHERE name='临时表'"))
    End Sub

    <Fact>
    Public Sub ImportWithoutTheFileWarns()
        Dim records As 查询 = OpenRecords()
        Assert.Equal({"没有发现可以导入的数据库！" & vbCrLf & "请复制其它数据库文件(CRRT.mdb)并放在C盘根目录下！"}, Drive(Sub() Press(records, "DrButton")))
    End Sub

    <Fact>
    Public Sub BackupAndRestore()
        UseStartupFolder()
        Dim records As 查询 = OpenRecords()
        Assert.Contains("数据库备份成功！", Drive(Sub() Press(records, "BfButton")))
        Assert.True(File.Exists(Path.Combine(backupFolder, "CRRT.mdb")))
        AddRecord("elmevia", "2026-12-14", "赵七", "Z005", "5")
        ' Answering Cancel to the overwrite question keeps the first backup. The first line of the
        ' message is the question's heading.
        Assert.Equal("数据库备份文件已经存在", Drive(Sub() Press(records, "BfButton"), answer:=False)(0).Split(ControlChars.CrLf)(0))
        Assert.Contains("成功恢复数据库！", Drive(Sub() Press(records, "HfButton")))
        ' The restore brings back the first backup, so key 5, added after it, is gone.
        Assert.Equal({"李四", "张五", "张三"}, Names(records))
    End Sub

    <Fact>
    Public Sub RestoreWithoutABackupWarns()
        UseStartupFolder()
        Dim records As 查询 = OpenRecords()
        ' The constructor moved any existing backup aside, so there is nothing to restore.
        Assert.Equal({"没有发现可以恢复的数据库！"}, Drive(Sub() Press(records, "HfButton")))
        Assert.Equal(3, Count("数据"))
    End Sub

    <Fact>
    Public Sub PrintFillsTheTemplateWithTheSelectedRecord()
        Dim records As 查询 = OpenRecords()
        ClickRow(records.sjDGV, 2)
        Assert.Equal({"打印预览"}, Drive(Sub() Press(records, "DyButton")))
        Dim sheet = records.grid.CurrentWorksheet
        ' Row 2 is key 1. The age is printed with a 岁 suffix, and the saving user and start date
        ' fill the signature row.
        Assert.Equal({"张三", "Z001", "50岁", "CHDF", "4250", "elmevia", "2026-12-01"},
                     {sheet.GetCellData("C3"), sheet.GetCellData("E3"), sheet.GetCellData("I3"), sheet.GetCellData("D5"), sheet.GetCellData("E21"), sheet.GetCellData("D25"), sheet.GetCellData("G25")})
        ' The click on row 1 comes before the search refreshes the list. The second printout then
        ' matches the first row of the refreshed list, and the same worksheet object is refilled.
        ClickRow(records.sjDGV, 1)
        records.ZyhTB.Text = "Z00"
        Press(records, "CxButton")
        Drive(Sub() Press(records, "DyButton"))
        Assert.Equal(records.sjDGV.Rows(0).Cells("姓名").Value, sheet.GetCellData("C3"))
    End Sub
End Class
