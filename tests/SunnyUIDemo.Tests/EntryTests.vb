Imports System.Diagnostics

''' <summary>The 录入 page as the main window hosts it.</summary>
Public Class EntryTests
    Inherits TestSupport

    Private Function OpenEntry() As 录入
        ' Header index 0 holds the 录入 page.
        Return OpenPage(Of 录入)(0)
    End Function

    ''' <summary>Fills the worked example: CHDF with heparin, pump 150, Hct 30, 60 kg, 2000 post, 100 UF, 4000 base, 250 bicarbonate.</summary>
    Private Shared Sub FillExample(entry As 录入)
        ' Mode and anticoagulant are chosen first. Choosing a mode can overwrite boxes such as
        ' XbTB and HzhybTB, as EachModeSetsItsFields shows, so the numbers typed after them stand.
        Choose(entry.ZlmsCB, "CHDF")
        Choose(entry.KnfsCB, "肝素")
        entry.XmTB.Text = "张三"
        entry.ZyhTB.Text = "Z001"
        entry.XbTB.Text = "150"
        entry.HctTB.Text = "30"
        entry.TzTB.Text = "60"
        entry.HzhybTB.Text = "2000"
        entry.CllTB.Text = "100"
        entry.JcyTB.Text = "4000"
        entry.HTB.Text = "250"
    End Sub

    <Fact>
    Public Sub ListsAreFilledOnLoadAndKeepTheirNamesAfterRefresh()
        ' Filters are seeded before the page opens because its lists are filled on load.
        DBOperation.DBOperate("INSERT INTO 滤器(名称,类别) VALUES('AN69','血滤器')")
        DBOperation.DBOperate("INSERT INTO 滤器(名称,类别) VALUES('PE-2A','血浆分离器')")
        Dim entry As 录入 = OpenEntry()
        ' Five modes and four anticoagulants are expected from the seeded dictionary tables.
        Assert.Equal(5, entry.ZlmsCB.Items.Count)
        Assert.Equal(4, entry.KnfsCB.Items.Count)
        Assert.Equal("AN69", entry.XlqCB.GetItemText(entry.XlqCB.Items(0)))

        ' Rows added after load appear only once SxButton refreshes the lists, so the mode count
        ' goes from 5 to 6.
        DBOperation.DBOperate("INSERT INTO 滤器(名称,类别) VALUES('EC-4A','二级膜')")
        DBOperation.DBOperate("INSERT INTO 治疗模式(治疗模式) VALUES('HP')")
        Press(entry, "SxButton")
        Assert.Equal(6, entry.ZlmsCB.Items.Count)
        ' The filter present at load keeps its place at the head of its list after the refresh.
        Assert.Equal("AN69", entry.XlqCB.GetItemText(entry.XlqCB.Items(0)))
        Assert.Equal("PE-2A", entry.XjflqCB.GetItemText(entry.XjflqCB.Items(0)))
        Assert.Equal("EC-4A", entry.EjmCB.GetItemText(entry.EjmCB.Items(0)))
    End Sub

    <Fact>
    Public Sub EachModeSetsItsFields()
        ' HP is added so it can be chosen at the end of the test.
        DBOperation.DBOperate("INSERT INTO 治疗模式(治疗模式) VALUES('HP')")
        Dim entry As 录入 = OpenEntry()
        ' As first loaded, these four boxes are disabled and txyTB is enabled.
        Assert.False(entry.HzhybTB.Enabled Or entry.QzhybTB.Enabled Or entry.SjTB.Enabled Or entry.cxTB.Enabled)
        Assert.True(entry.txyTB.Enabled)
        Choose(entry.ZlmsCB, "CHF")
        Assert.True(entry.HzhybTB.Enabled)
        Assert.False(entry.txyTB.Enabled)

        Choose(entry.ZlmsCB, "CHD")
        Assert.False(entry.HzhybTB.Enabled)
        Assert.False(entry.QzhybTB.Enabled)
        Assert.True(entry.txyTB.Enabled)
        Assert.False(entry.XjflqCB.Enabled)

        Choose(entry.ZlmsCB, "CHDF")
        Assert.True(entry.HzhybTB.Enabled And entry.QzhybTB.Enabled And entry.txyTB.Enabled)
        Assert.False(entry.FjTB.Enabled)

        ' Choosing PE also writes defaults: 150 into XbTB and 1200 into HzhybTB.
        Choose(entry.ZlmsCB, "PE")
        Assert.Equal("150", entry.XbTB.Text)
        Assert.Equal("1200", entry.HzhybTB.Text)
        Assert.False(entry.XlqCB.Enabled)
        Assert.True(entry.XjflqCB.Enabled)
        Assert.False(entry.EjmCB.Enabled)

        Choose(entry.ZlmsCB, "DFPP")
        Assert.True(entry.EjmCB.Enabled And entry.FjTB.Enabled And entry.QjTB.Enabled)
        ' DFPP writes 2250 and 225 as defaults.
        Assert.Equal("2250", entry.FjTB.Text)
        Assert.Equal("225", entry.QjTB.Text)
        entry.HctTB.Text = "30"
        entry.TzTB.Text = "60"
        ' With XbTB at 0, FjTB becomes 0 and the albumin and plasma boxes stay empty, even though
        ' Hct and weight are given.
        entry.XbTB.Text = "0"
        Assert.Equal({"0", "", ""}, {entry.FjTB.Text, entry.AlbTB.Text, entry.XjTB.Text})

        ' HP re-enables the boxes the earlier modes disabled and clears FjTB.
        Choose(entry.ZlmsCB, "HP")
        Assert.True(entry.HzhybTB.Enabled And entry.QzhybTB.Enabled And entry.txyTB.Enabled And entry.XlqCB.Enabled And entry.EjmCB.Enabled)
        Assert.Equal("", entry.FjTB.Text)
    End Sub

    ''' <summary>
    ''' The weights 33.39 and 33.4146 sit on either side of a band edge, moving the male result from
    ''' 2800 to 3000. Weight 0 gives the lowest result shown (1600) and 100 the highest (4200).
    ''' </summary>
    <Theory>
    <InlineData("男", "30", "60", "2800")>
    <InlineData("男", "0", "0", "1600")>
    <InlineData("男", "0", "33.39", "2800")>
    <InlineData("男", "0", "33.4146", "3000")>
    <InlineData("男", "0", "100", "4200")>
    <InlineData("女", "0", "20", "1800")>
    Public Sub PlasmaExchangeBandsThePlasmaVolume(sex As String, hct As String, weight As String, plasma As String)
        Dim entry As 录入 = OpenEntry()
        Choose(entry.XbCB, sex)
        Choose(entry.ZlmsCB, "PE")
        entry.HctTB.Text = hct
        entry.TzTB.Text = weight
        Assert.Equal(plasma, entry.XjTB.Text)
    End Sub

    ''' <summary>
    ''' Weights 11.1 and 11.5 straddle a band edge: albumin moves from 50 to 100 and plasma from 200
    ''' to 100. Na09TB must mirror AlbTB in every row, and HzhybTB is recomputed each time.
    ''' </summary>
    <Theory>
    <InlineData("30", "60", "100", "200", "215")>
    <InlineData("0", "11.1", "50", "200", "227")>
    <InlineData("0", "11.5", "100", "100", "225")>
    <InlineData("0", "100", "200", "400", "213")>
    Public Sub DoubleFiltrationBandsAlbuminAndPlasma(hct As String, weight As String, albumin As String, plasma As String, post As String)
        Dim entry As 录入 = OpenEntry()
        entry.XbTB.Text = "150"
        Choose(entry.ZlmsCB, "DFPP")
        entry.HctTB.Text = hct
        entry.TzTB.Text = weight
        Assert.Equal(albumin, entry.AlbTB.Text)
        Assert.Equal(albumin, entry.Na09TB.Text)
        Assert.Equal(plasma, entry.XjTB.Text)
        Assert.Equal(post, entry.HzhybTB.Text)
    End Sub

    <Fact>
    Public Sub EachAnticoagulantSetsItsDoses()
        ' 阿加曲班 is added so the last case can be chosen.
        DBOperation.DBOperate("INSERT INTO 抗凝方式(抗凝方式) VALUES('阿加曲班')")
        Dim entry As 录入 = OpenEntry()
        Choose(entry.KnfsCB, "4%枸橼酸钠+钙")
        ' With XbTB at 150, the citrate doses become 200 and 10.0. Choosing CaRB2 instead puts the
        ' dose in CaclbTB (6.5) and clears and disables TgbTB.
        entry.XbTB.Text = "150"
        Assert.Equal("200", entry.Jys4TB.Text)
        Assert.Equal("10.0", entry.TgbTB.Text)
        Assert.False(entry.CaclbTB.Enabled)
        entry.CaRB2.Checked = True
        Assert.Equal("6.5", entry.CaclbTB.Text)
        Assert.Equal("", entry.TgbTB.Text)
        Assert.False(entry.TgbTB.Enabled)

        Choose(entry.KnfsCB, "肝素")
        ' Heparin fills 2500 and 1000 with the unit U/h and shows its preparation text, while
        ' Jys4TB is hidden and cleared.
        Assert.Equal({"2500", "1000", "U/h"}, {entry.SjTB.Text, entry.cxTB.Text, entry.DwLB.Text})
        Assert.Equal("配制方法：0.9%氯化钠48ml+肝素钠1支（12500U）", entry.PzffLB.Text)
        Assert.False(entry.Jys4TB.Visible)
        Assert.Equal("", entry.Jys4TB.Text)

        Choose(entry.KnfsCB, "甲磺酸萘莫司他")
        Assert.Equal({"0", "20", "mg/h"}, {entry.SjTB.Text, entry.cxTB.Text, entry.DwLB.Text})

        ' 无抗凝 disables and clears the dose boxes.
        Choose(entry.KnfsCB, "无抗凝")
        Assert.False(entry.SjTB.Enabled)
        Assert.False(entry.CaRB1.Enabled)
        Assert.False(entry.Jys4TB.Enabled)
        Assert.Equal("", entry.SjTB.Text)

        Choose(entry.KnfsCB, "阿加曲班")
        ' An added anticoagulant re-enables the boxes that 无抗凝 disabled and keeps the unit U/h.
        Assert.True(entry.SjTB.Enabled And entry.Jys4TB.Enabled And entry.CaRB1.Enabled)
        Assert.Equal("U/h", entry.DwLB.Text)
    End Sub

    <Fact>
    Public Sub FormulaGivesTheWorkedExample()
        Dim entry As 录入 = OpenEntry()
        FillExample(entry)
        ' Each result is compared as formatted text, so the number of decimals is part of what is
        ' checked, for example 33.3 against 141.40.
        Assert.Equal("4250", entry.ZlTB.Text)
        Assert.Equal("125", entry.HbTB.Text)
        Assert.Equal("-25", entry.SjclTB.Text)
        Assert.Equal("33.3", entry.LgfsTB.Text)
        Assert.Equal("39.1", entry.LHhctTB.Text)
        Assert.Equal("35.0", entry.SjzljlTB.Text)
        Assert.Equal({"141.40", "0.00", "110.82", "1.50", "0.75", "35.01", "9.98"},
                     {entry.mNaTB.Text, entry.mKTB.Text, entry.mClTB.Text, entry.mCaTB.Text, entry.mMgTB.Text, entry.mHTB.Text, entry.mGluTB.Text})
        ' All seven concentrations of the worked example are in range, so none is red.
        For Each box In {entry.mNaTB, entry.mKTB, entry.mClTB, entry.mCaTB, entry.mMgTB, entry.mHTB, entry.mGluTB}
            Assert.Equal(Color.Black, box.ForeColor)
        Next
        ' Clearing Hct empties the three values that depend on it.
        entry.HctTB.Text = ""
        Assert.Equal({"", "", ""}, {entry.LgfsTB.Text, entry.LHhctTB.Text, entry.SjzljlTB.Text})
    End Sub

    <Fact>
    Public Sub OutOfRangeConcentrationsTurnRed()
        Dim entry As 录入 = OpenEntry()
        Choose(entry.KnfsCB, "4%枸橼酸钠+钙")
        ' With citrate, checking CB1 fills JcyTB with 4000 and clears HTB; unchecking it clears
        ' JcyTB again.
        entry.CB1.Checked = True
        Assert.Equal("4000", entry.JcyTB.Text)
        Assert.Equal("", entry.HTB.Text)
        ' The resulting sodium of 113.04 and the mHTB value are flagged red, while calcium stays
        ' black.
        Assert.Equal("113.04", entry.mNaTB.Text)
        Assert.Equal(Color.Red, entry.mNaTB.ForeColor)
        Assert.Equal(Color.Red, entry.mHTB.ForeColor)
        Assert.Equal(Color.Black, entry.mCaTB.ForeColor)
        ' K10TB at 30 pushes the potassium result out of range.
        entry.K10TB.Text = "30"
        Assert.Equal(Color.Red, entry.mKTB.ForeColor)
        entry.CB1.Checked = False
        Assert.Equal("", entry.JcyTB.Text)
    End Sub

    <Fact>
    Public Sub NumericBoxesTakeOnlyNumbers()
        Dim entry As 录入 = OpenEntry()
        ' An empty box takes a leading minus and digits. Once it holds 1.5, a second point,
        ' another minus and a letter are refused, while backspace (ChrW(8)) is still accepted.
        Assert.True(TypeKey(entry.XbTB, "-"c))
        Assert.True(TypeKey(entry.XbTB, "5"c))
        entry.XbTB.Text = "1.5"
        Assert.False(TypeKey(entry.XbTB, "."c))
        Assert.False(TypeKey(entry.XbTB, "-"c))
        Assert.False(TypeKey(entry.XbTB, "a"c))
        Assert.True(TypeKey(entry.XbTB, ChrW(8)))
    End Sub

    <Fact>
    Public Sub SaveInsertsTheRecordThatTheRecordsPageShows()
        ' Two 血滤器 rows are seeded so the save must store the chosen AN69. One row of each other
        ' kind lets the PE save name its plasma filter.
        DBOperation.DBOperate("INSERT INTO 滤器(名称,类别) VALUES('AV600S','血滤器')")
        DBOperation.DBOperate("INSERT INTO 滤器(名称,类别) VALUES('AN69','血滤器')")
        DBOperation.DBOperate("INSERT INTO 滤器(名称,类别) VALUES('PE-2A','血浆分离器')")
        DBOperation.DBOperate("INSERT INTO 滤器(名称,类别) VALUES('EC-4A','二级膜')")
        Dim entry As 录入 = OpenEntry()
        FillExample(entry)
        Choose(entry.XlqCB, "AN69")
        ' The saved row is then checked against the page: HC3TB holds its 唯一值 key, 18 characters
        ' long.
        Assert.Contains("保存成功", Drive(Sub() Press(entry, "BcButton")))
        Dim row As DataRow = DBOperation.DBOperate("SELECT * FROM 数据").Rows(0)
        Assert.Equal(entry.HC3TB.Text, row("唯一值"))
        Assert.Equal(18, entry.HC3TB.Text.Length)
        Assert.Equal({"elmevia", Today.ToString("yyyy-MM-dd"), "张三", "CHDF", "肝素", "4250", "141.40"},
                     {row("用户1"), row("开始日期"), row("姓名"), row("治疗模式"), row("抗凝方式"), row("总量"), row("钠")})
        ' The filter columns of the other kinds stay empty for a CHDF record.
        Assert.Equal({"AN69", "", ""}, {row("血滤器"), row("血浆分离器"), row("二级膜")})
        ' Saving again for the same patient on the same day is refused.
        Assert.Equal({"该患者当日已有评估数据，如需修改，请点击查询，找到数据后，再点击修改"}, Drive(Sub() Press(entry, "BcButton")))

        ' A different ZyhTB lets a second record be saved for the same day; as a PE record it
        ' stores only the plasma filter.
        entry.ZyhTB.Text = "Z002"
        Choose(entry.ZlmsCB, "PE")
        Choose(entry.XjflqCB, "PE-2A")
        Drive(Sub() Press(entry, "BcButton"))
        row = DBOperation.DBOperate("SELECT * FROM 数据 WHERE 治疗模式='PE'").Rows(0)
        Assert.Equal({"", "PE-2A", ""}, {row("血滤器"), row("血浆分离器"), row("二级膜")})

        ' The entry page's ParentForm is the main window, whose header switches to the 查询 page.
        Dim main As FHeaderMain = entry.ParentForm
        main.Header.SelectedIndex = 1
        Dim records As 查询 = main.MainTabControl.SelectedTab.Controls(0)
        ' The records page lists the saved record after its CxButton query.
        Press(records, "CxButton")
        Assert.Equal("张三", records.sjDGV.Rows(0).Cells("姓名").Value)
    End Sub

    <Fact>
    Public Sub SaveWarnsWhenFieldsAreMissing()
        Dim entry As 录入 = OpenEntry()
        ' With nothing filled the first message appears; filling ZyhTB alone is enough to move on
        ' to the second.
        Assert.Equal({"请输入姓名、住院号!"}, Drive(Sub() Press(entry, "BcButton")))
        entry.ZyhTB.Text = "Z001"
        Assert.Equal({"请先完成相关数据填入，否则无法保存/更新!"}, Drive(Sub() Press(entry, "BcButton")))
        ' Even with JcyTB given, an unselected mode still blocks the save, and none of the three
        ' attempts writes a row.
        entry.JcyTB.Text = "4000"
        entry.ZlmsCB.SelectedIndex = -1
        Assert.Equal({"请先完成相关数据填入，否则无法保存/更新!"}, Drive(Sub() Press(entry, "BcButton")))
        Assert.Equal(0, DBOperation.DBOperate("SELECT * FROM 数据").Rows.Count)
    End Sub

    <Fact>
    Public Sub UnregisteredVersionSavesNoMoreThanTenRecords()
        For i As Integer = 1 To 10
            ' Ten rows are seeded, each with its own 唯一值, to reach the limit before the page
            ' opens.
            DBOperation.DBOperate("INSERT INTO 数据(姓名,唯一值) VALUES('旧','" & i & "')")
        Next
        Dim entry As 录入 = OpenEntry()
        FillExample(entry)
        Assert.True(entry.CB.Checked)
        entry.CB.Checked = False
        ' The save is refused and the row count stays at ten.
        Assert.Equal({"未注册版本，无法保存超过10条记录"}, Drive(Sub() Press(entry, "BcButton")))
        Assert.Equal(10, DBOperation.DBOperate("SELECT * FROM 数据").Rows.Count)
    End Sub

    <Fact>
    Public Sub PrintFillsTheTemplateAndOpensThePreview()
        Dim entry As 录入 = OpenEntry()
        FillExample(entry)
        ' Printing opens the preview window. The worksheet cells hold the page values, while B3
        ' keeps its template label.
        Assert.Equal({"打印预览"}, Drive(Sub() Press(entry, "DyButton")))
        Dim sheet = entry.Grid.CurrentWorksheet
        Assert.Equal({"张三", "Z001", "CHDF", "肝素", "150", "141.40", "elmevia", "姓名"},
                     {sheet.GetCellData("C3"), sheet.GetCellData("E3"), sheet.GetCellData("D5"), sheet.GetCellData("D6"), sheet.GetCellData("C10"), sheet.GetCellData("I16"), sheet.GetCellData("D25"), sheet.GetCellData("B3")})
        ' The preview control must show the very document the preview exposes.
        Assert.Same(Preview.Document, Preview.PrintPreviewControl.Document)
    End Sub

    <Fact>
    Public Sub PrintWithoutAPrinterWarns()
        Dim entry As 录入 = OpenEntry()
        FillExample(entry)
        ' lpadmin removes the PDF printer queue, so no printer is installed while the button is
        ' pressed.
        Process.Start("lpadmin", "-x PDF").WaitForExit()
        Try
            Assert.Equal({"当前系统未安装打印，无法使用打印功能!"}, Drive(Sub() Press(entry, "DyButton")))
        Finally
            ' The Finally block restores the queue even when the assertion fails, so later print
            ' tests still find a printer.
            Process.Start("lpadmin", "-p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd").WaitForExit()
        End Try
        ' Without a printer the template is not filled, so C3 stays empty.
        Assert.Null(entry.Grid.CurrentWorksheet.GetCellData("C3"))
    End Sub
End Class
