' A Windows form that lists the rows of table 数据 in sjDGV and acts on them. The list is filtered
' either by name and hospital number or, while rqCB is checked, by a date range. The selected row
' drives deleting, editing in the 修改 or 特殊事件 dialogs, and printing through a ReoGrid template. The
' whole list can be exported to Excel. Whole database files can be merged in, backed up or
' restored. Every reload goes through sjDGV.DataSource, which resets RowIndex to 0, and every row
' action checks RowIndex against the current row count before reading cells.
Imports IO = System.IO
Imports unvell.ReoGrid
Imports unvell.ReoGrid.CellTypes
Imports unvell.ReoGrid.IO
Imports unvell.ReoGrid.Actions
Imports unvell.ReoGrid.Events
Imports unvell.ReoGrid.Views
Imports unvell.ReoGrid.DataFormat
Imports unvell.ReoGrid.Rendering

Public Class 查询
    ''' <summary>
    ''' Index of the grid row that the delete, edit and print buttons act on. It is set by cell
    ''' clicks and reset to 0 on every reload, and it is never cleared when the list becomes empty,
    ''' so every use first checks it against sjDGV.Rows.Count.
    ''' </summary>
    Dim RowIndex As Integer
    ''' <summary>
    ''' One dialog instance per query form is reused on every edit click; ShowDialog hides a closed
    ''' modal form rather than disposing it, so the same instance can be shown again.
    ''' </summary>
    Dim 修改 As 修改 = New 修改(Me)
    Dim 特殊事件 As 特殊事件 = New 特殊事件(Me)
    Private Sub 查询_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A new 登录 instance is created only to read its YyTB text; it is never shown.
        Dim dl As 登录 = New 登录
        YyTB.Text = dl.YyTB.Text
        ' Setting either date fires the ValueChanged handler below, which runs Rqxj and reloads
        ' the grid. The end is set to Today first so the range check sees no reversed range.
        JsrqDTP.Value = Today
        KsrqDTP.Value = Today
        ' Replaces whatever the date handlers loaded with the full, newest-first list.
        sjDGV.DataSource = SjCX()
        '-----------------------------------------------------------------------------------
        Using ms As New IO.MemoryStream(My.Resources.DYtemplate)
            grid.Load(ms, unvell.ReoGrid.IO.FileFormat.ReoGridFormat)
        End Using

    End Sub
    ''' <summary>
    ''' Returns every row with the latest start date first; used for each unfiltered reload in this
    ''' form.
    ''' </summary>
    Public Function SjCX() As DataTable
        sjDGV.ReadOnly = True
        Dim strSQL As String = "SELECT * FROM 数据 order by 开始日期 desc"
        Dim dt As DataTable = DBOperate(strSQL)
        Return dt
    End Function

    ''' <summary>
    ''' Exactly one of the four conditions holds, so strsql is always set. Name and hospital number
    ''' match as substrings, and the two filters are ANDed when both are given. Only the no-filter
    ''' case is sorted. With XmTB = "李" and ZyhTB empty, the query keeps rows whose 姓名 contains 李.
    ''' </summary>
    Public Function LoadClass1() As DataTable
        Dim strsql As String = ""
        If XmTB.Text <> "" And ZyhTB.Text = "" Then strsql = "select * from 数据 where 姓名 like '%" & XmTB.Text.Replace("'", "''") & "%'"
        If XmTB.Text = "" And ZyhTB.Text <> "" Then strsql = "select * from 数据 where 住院号 like '%" & ZyhTB.Text.Replace("'", "''") & "%'"
        If XmTB.Text <> "" And ZyhTB.Text <> "" Then strsql = "select * from 数据 where 姓名 like '%" & XmTB.Text.Replace("'", "''") & "%'and 住院号 like '%" & ZyhTB.Text.Replace("'", "''") & "%'"
        If XmTB.Text = "" And ZyhTB.Text = "" Then strsql = "SELECT * FROM 数据 order by 开始日期 desc"
        Dim dt As DataTable = DBOperate(strsql)
        Return dt
    End Function

    Private Sub CxButton_Click(sender As Object, e As EventArgs) Handles CxButton.Click
        sjDGV.DataSource = LoadClass1()
    End Sub

    ''' <summary>
    ''' Updates RowIndex only when some row is selected. Setting the counter past the end makes the
    ''' loop exit after the first selected row is found. A header click gives e.RowIndex = -1, which
    ''' the action buttons reject.
    ''' </summary>
    Private Sub SjDGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles sjDGV.CellClick
        Dim RowsCount As Integer = sjDGV.Rows.Count '行数
        Dim RowCount As Integer = sjDGV.Rows.Count - 1 '行数 
        RowsCount = 0
        Do While RowsCount <= RowCount
            If sjDGV.Rows(RowsCount).Selected = True Then
                RowsCount = sjDGV.Rows.Count + 1
                RowIndex = e.RowIndex
            End If
            RowsCount = RowsCount + 1
        Loop

    End Sub

    ''' <summary>
    ''' A reloaded list shows its first row selected, so the buttons act on that row until another
    ''' is clicked.
    ''' </summary>
    Private Sub SjDGV_DataSourceChanged(sender As Object, e As EventArgs) Handles sjDGV.DataSourceChanged
        RowIndex = 0
    End Sub

    ''' <summary>
    ''' Deletes by 唯一值 only when the row's 用户1 equals the current user yhm. The list is then
    ''' reloaded unfiltered.
    ''' </summary>
    Private Sub ScButton_Click(sender As Object, e As EventArgs) Handles ScButton.Click
        If RowIndex >= 0 And RowIndex < sjDGV.Rows.Count And sjDGV.Rows.Count > 0 Then
            If sjDGV.Rows(RowIndex).Cells.Item("用户1").Value = yhm Then
                Dim strSQL As String
                strSQL = "DELETE FROM 数据 WHERE 唯一值= '" & sjDGV.Rows(RowIndex).Cells.Item("唯一值").Value & "' "
                DBOperate(strSQL)
                sjDGV.DataSource = SjCX()
            Else
                ShowWarningTip("仅能删除自己录入的数据！")
            End If
        Else
                ShowWarningTip("无数据！")
        End If

    End Sub

    ''' <summary>
    ''' Called only while rqCB is checked. Both dates are passed as yyyy-MM-dd text and BETWEEN
    ''' includes both ends, so a start and end on the same day select that single day.
    ''' </summary>
    Public Function Where1() As DataTable
        Dim SqlText As String = ""
        If rqCB.Checked = True Then
            SqlText = "select * from 数据 Where 开始日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' order by 开始日期 desc"
        End If

        Dim dt As DataTable = DBOperate(SqlText)
        Return dt
    End Function

    ''' <summary>
    ''' Shared by both date pickers. Rqxj runs first so a reversed range is corrected before the
    ''' query. When rqCB is checked, the name and number search is disabled and the date filter
    ''' applies; otherwise the full list returns. This body is duplicated in RqCB_ValueChanged, so
    ''' change both together.
    ''' </summary>
    Private Sub KsrqDTP_ValueChanged(ByVal sender As Object, ByVal value As Date) Handles KsrqDTP.ValueChanged, JsrqDTP.ValueChanged
        Call Rqxj()
        If rqCB.Checked = True Then
            XmTB.Enabled = False
            ZyhTB.Enabled = False
            CxButton.Enabled = False
            sjDGV.DataSource = Where1()
        Else
            XmTB.Enabled = True
            ZyhTB.Enabled = True
            CxButton.Enabled = True
            sjDGV.DataSource = SjCX()
        End If

    End Sub

    ''' <summary>
    ''' Same switching logic as the date handler, run when the date filter is turned on or off.
    ''' </summary>
    Private Sub RqCB_ValueChanged(sender As Object, value As Boolean) Handles rqCB.ValueChanged
        Call Rqxj()
        If rqCB.Checked = True Then
            XmTB.Enabled = False
            ZyhTB.Enabled = False
            CxButton.Enabled = False
            sjDGV.DataSource = Where1()
        Else
            XmTB.Enabled = True
            ZyhTB.Enabled = True
            CxButton.Enabled = True
            sjDGV.DataSource = SjCX()
        End If

    End Sub

    ''' <summary>
    ''' Only the dates are compared: an end on the start's day at an earlier hour gives Days = 0 and
    ''' no warning, and an end on any earlier day gives a negative Days and is reset.
    ''' </summary>
    Private Sub Rqxj()
        Dim ts As TimeSpan
        Dim ls_ksrq, ls_jsrq As Date

        ls_ksrq = KsrqDTP.Value
        ls_jsrq = JsrqDTP.Value

        ts = ls_jsrq.Date.Subtract(ls_ksrq.Date)
        If ts.Days < 0 Then
            ShowWarningDialog("结束日期不能小于开始日期")
            ' The reset copies the time of day as well. Because it changes JsrqDTP, the date
            ' handler runs again and may reload the grid a second time.
            JsrqDTP.Value = KsrqDTP.Value
        End If
    End Sub
    ''' <summary>
    ''' Rows with an empty 结束日期 are highlighted pink, and red when selected.
    ''' </summary>
    Private Sub SjDGV_RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs) Handles sjDGV.RowPrePaint
        If e.RowIndex < sjDGV.Rows.Count Then

            Dim row As DataGridViewRow = sjDGV.Rows(e.RowIndex)

            Try
                ' A DBNull value converts to "" here, so unfinished records match. Any exception,
                ' such as a missing column or a Nothing value, is swallowed and the row keeps its
                ' default colours.
                If row.Cells.Item("结束日期").Value.ToString = "" Then
                    row.DefaultCellStyle.BackColor = Color.LightPink
                    row.DefaultCellStyle.SelectionBackColor = Color.Red
                End If

            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub DcButton_Click(sender As Object, e As EventArgs) Handles DcButton.Click
        ' From here on, a failing statement is skipped and the next one runs, so the export
        ' carries on past bad cells. Err.Number is checked only right after CreateObject.
        On Error Resume Next

        Dim excel As Object
        ' This CreateObject tests whether Excel can be started, and the export below uses the same
        ' instance.
        excel = CreateObject("Excel.Application")
        If Err.Number <> 0 Then
            Err.Clear()
            ShowWarningDialog("本机没有安装Excel，如想使用Excel相关功能，需安装有Microsoft Excel才行！")
            excel = Nothing
            Exit Sub
        End If

        '查询显示记录的条数
        If sjDGV.Rows.Count <= 0 Then
            ShowWarningTip("无数据，无需导出！")
            Exit Sub
        End If

        Dim excelapp As Object
        Dim Xlbook As Object
        Dim XlSheet As Object
        Dim i As Integer
        Dim j As Integer


        excelapp = excel
        ' A new workbook is added to the running Excel instance, and its first sheet receives the
        ' data.
        Xlbook = excelapp.workbooks.add
        XlSheet = Xlbook.worksheets(1)

        With sjDGV
            ' Excel cells are 1-based while grid columns are 0-based, so grid column i-1 goes to
            ' sheet column i on header row 1.
            For i = 1 To .Columns.Count
                XlSheet.cells(1, i) = .Columns(i - 1).HeaderCell.Value
            Next
        End With

        ' The array is 0-based and sized rows by columns. Data starts below the header row.
        Dim myArray(sjDGV.Rows.Count - 1, sjDGV.Columns.Count - 1) As Object
        For i = 1 To sjDGV.Rows.Count
            For j = 1 To sjDGV.Columns.Count
                ' Guid values are stored as their string form; all other values are copied as they
                ' are.
                If sjDGV.Item(j - 1, i - 1).Value.GetType().ToString <> "System.Guid" Then
                    myArray(i - 1, j - 1) = sjDGV.Item(j - 1, i - 1).Value
                Else
                    myArray(i - 1, j - 1) = sjDGV.Item(j - 1, i - 1).Value.ToString
                End If
            Next
        Next

        With XlSheet
            ' The whole array is written in one assignment. For 3 rows and 5 columns, the range A2
            ' is resized to A2:E4.
            .Range("A2").Resize(sjDGV.Rows.Count, sjDGV.Columns.Count).Value = myArray
            .Cells.EntireColumn.AutoFit()
            ' The sheet is named by the current time down to the second.
            .Name = Now.ToString("yyyyMMddHHmmss")
        End With

        ' Excel is left open and visible for the user. Only this code's references to it are
        ' dropped.
        excelapp.visible = True

        XlSheet = Nothing
        excelapp = Nothing
    End Sub

    ''' <summary>
    ''' Merges six tables from C:\CRRT.mdb into the working database. For each table, the source
    ''' rows are appended, the distinct rows are copied into 临时表, the table is emptied, and the
    ''' distinct rows are copied back. A row identical in every column on both sides ends up once,
    ''' while rows differing in any column are all kept.
    ''' </summary>
    Private Sub DrButton_Click(sender As Object, e As EventArgs) Handles DrButton.Click
        Dim Sfilepath As String '源文件
        Sfilepath = "c:/CRRT.mdb"
        Dim sfile As New IO.FileInfo(Sfilepath) '创建文件类

        If sfile.Exists = False Then
            ShowWarningDialog("没有发现可以导入的数据库！" + vbCrLf + "请复制其它数据库文件(CRRT.mdb)并放在C盘根目录下！")
            Exit Sub
        End If

        If ShowAskDialog("导入后会以添加的形式加入现有的数据中？" & vbCrLf & "需导入的数据库最后修改时间:" & sfile.LastWriteTime & vbCrLf & "确定要导入到新的数据库中吗？") = False Then Exit Sub

        ' The append must come before the DISTINCT copy, so that duplicates between the two
        ' databases collapse along with any duplicates already present.
        Dim strSQL As String = "insert into .\database\CRRT.mdb.数据 Select * From C:\CRRT.mdb.数据"
        DBOperate(strSQL)
        ' SELECT INTO creates 临时表, so each block must drop it before the next block creates it
        ' again.
        Dim strSQLa As String = "Select distinct * into .\database\CRRT.mdb.临时表 from .\database\CRRT.mdb.数据"
        DBOperate(strSQLa)
        Dim strSQLb As String = "delete from .\database\CRRT.mdb.数据"
        DBOperate(strSQLb)
        Dim strSQLc As String = "insert into .\database\CRRT.mdb.数据 Select * From .\database\CRRT.mdb.临时表"
        DBOperate(strSQLc)
        Dim strSQLd As String = "DROP TABLE .\database\CRRT.mdb.临时表"
        DBOperate(strSQLd)

        '----------------------------------------------------------------------------------------------
        Dim strSQL1 As String = "insert into .\database\CRRT.mdb.用户 Select * From C:\CRRT.mdb.用户"
        DBOperate(strSQL1)
        Dim strSQL1a As String = "Select distinct * into .\database\CRRT.mdb.临时表 from .\database\CRRT.mdb.用户"
        DBOperate(strSQL1a)
        Dim strSQL1b As String = "delete from .\database\CRRT.mdb.用户"
        DBOperate(strSQL1b)
        Dim strSQL1c As String = "insert into .\database\CRRT.mdb.用户 Select * From .\database\CRRT.mdb.临时表"
        DBOperate(strSQL1c)
        Dim strSQL1d As String = "DROP TABLE .\database\CRRT.mdb.临时表"
        DBOperate(strSQL1d)
        '----------------------------------------------------------------------------------------------
        Dim strSQL2 As String = "insert into .\database\CRRT.mdb.滤器 Select * From C:\CRRT.mdb.滤器"
        DBOperate(strSQL2)
        Dim strSQL2a As String = "Select distinct * into .\database\CRRT.mdb.临时表 from .\database\CRRT.mdb.滤器"
        DBOperate(strSQL2a)
        Dim strSQL2b As String = "delete from .\database\CRRT.mdb.滤器"
        DBOperate(strSQL2b)
        Dim strSQL2c As String = "insert into .\database\CRRT.mdb.滤器 Select * From .\database\CRRT.mdb.临时表"
        DBOperate(strSQL2c)
        Dim strSQL2d As String = "DROP TABLE .\database\CRRT.mdb.临时表"
        DBOperate(strSQL2d)
        '----------------------------------------------------------------------------------------------
        Dim strSQL3 As String = "insert into .\database\CRRT.mdb.治疗模式 Select * From C:\CRRT.mdb.治疗模式"
        DBOperate(strSQL3)
        Dim strSQL3a As String = "Select distinct * into .\database\CRRT.mdb.临时表 from .\database\CRRT.mdb.治疗模式"
        DBOperate(strSQL3a)
        Dim strSQL3b As String = "delete from .\database\CRRT.mdb.治疗模式"
        DBOperate(strSQL3b)
        Dim strSQL3c As String = "insert into .\database\CRRT.mdb.治疗模式 Select * From .\database\CRRT.mdb.临时表"
        DBOperate(strSQL3c)
        Dim strSQL3d As String = "DROP TABLE .\database\CRRT.mdb.临时表"
        DBOperate(strSQL3d)
        '----------------------------------------------------------------------------------------------
        Dim strSQL4 As String = "insert into .\database\CRRT.mdb.抗凝方式 Select * From C:\CRRT.mdb.抗凝方式"
        DBOperate(strSQL4)
        Dim strSQL4a As String = "Select distinct * into .\database\CRRT.mdb.临时表 from .\database\CRRT.mdb.抗凝方式"
        DBOperate(strSQL4a)
        Dim strSQL4b As String = "delete from .\database\CRRT.mdb.抗凝方式"
        DBOperate(strSQL4b)
        Dim strSQL4c As String = "insert into .\database\CRRT.mdb.抗凝方式 Select * From .\database\CRRT.mdb.临时表"
        DBOperate(strSQL4c)
        Dim strSQL4d As String = "DROP TABLE .\database\CRRT.mdb.临时表"
        DBOperate(strSQL4d)

        '----------------------------------------------------------------------------------------------
        Dim strSQL5 As String = "insert into .\database\CRRT.mdb.特殊事件 Select * From C:\CRRT.mdb.特殊事件"
        DBOperate(strSQL5)
        Dim strSQL5a As String = "Select distinct * into .\database\CRRT.mdb.临时表 from .\database\CRRT.mdb.特殊事件"
        DBOperate(strSQL5a)
        Dim strSQL5b As String = "delete from .\database\CRRT.mdb.特殊事件"
        DBOperate(strSQL5b)
        Dim strSQL5c As String = "insert into .\database\CRRT.mdb.特殊事件 Select * From .\database\CRRT.mdb.临时表"
        DBOperate(strSQL5c)
        Dim strSQL5d As String = "DROP TABLE .\database\CRRT.mdb.临时表"
        DBOperate(strSQL5d)
        '----------------------------------------------------------------------------------------------
        sjDGV.DataSource = SjCX()
        ShowSuccessTip("成功导入数据库,已自动删除完全重复的数据记录！")

    End Sub

    Private Sub BfButton_Click(sender As Object, e As EventArgs) Handles BfButton.Click
        ' Backups go to a fixed folder under the user's Documents folder, which is created on
        ' first use.
        Dim Myddress As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\血液净化临床应用软件数据备份\"
        Dim di As New System.IO.DirectoryInfo(Myddress)
        If Not di.Exists Then
            FileIO.FileSystem.CreateDirectory(Myddress)
        End If

        Dim Afilepath, Bfilepath As String '源文件和备份文件


        Afilepath = Application.StartupPath & "\database\CRRT.mdb"
        Bfilepath = Myddress & "CRRT.mdb"

        Dim bfile As New IO.FileInfo(Bfilepath) '创建文件类

        ' An existing backup is replaced only after the user confirms; cancelling leaves it
        ' untouched.
        If bfile.Exists = True Then
            If ShowAskDialog("数据库备份文件已经存在" & vbCrLf & "备份时间:" & bfile.LastWriteTime & vbCrLf & "是否替换？") = True Then
            Else
                Exit Sub
            End If
        End If


        ' The third argument allows overwriting the previous backup.
        FileIO.FileSystem.CopyFile(Afilepath, Bfilepath, True)
        ShowSuccessTip("数据库备份成功！")
    End Sub

    ''' <summary>
    ''' Copies the backup over the working database, replacing all its current data, then reloads
    ''' the list from the restored file.
    ''' </summary>
    Private Sub HfButton_Click(sender As Object, e As EventArgs) Handles HfButton.Click
        Dim Myddress As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\血液净化临床应用软件数据备份\"

        Dim Afilepath, Bfilepath As String '源文件和备份文件
        Afilepath = Application.StartupPath & "\database\CRRT.mdb"
        Bfilepath = Myddress & "CRRT.mdb"

        Dim bfile As New IO.FileInfo(Bfilepath) '创建文件类

        If bfile.Exists = False Then
            ShowWarningTip("没有发现可以恢复的数据库！")
            Exit Sub
        End If

        If ShowAskDialog("待恢复的数据库备份时间:" & bfile.LastWriteTime & vbCrLf & vbCrLf & "恢复数据库会丢失最近的数据，确定要恢复备份文件吗？") = False Then Exit Sub

        FileIO.FileSystem.CopyFile(Bfilepath, Afilepath, True)
        ShowSuccessTip("成功恢复数据库！")
        sjDGV.DataSource = SjCX()

    End Sub

    ''' <summary>
    ''' Copies the selected row's name, number, date, 唯一值 and totals into the reused 修改 dialog and
    ''' shows it modally.
    ''' </summary>
    Private Sub XgButton_Click(sender As Object, e As EventArgs) Handles XgButton.Click
        If RowIndex >= 0 And RowIndex < sjDGV.Rows.Count And sjDGV.Rows.Count > 0 Then
            修改.XmTB.Text = sjDGV.Rows(RowIndex).Cells.Item("姓名").Value.ToString
            修改.ZyhTB.Text = sjDGV.Rows(RowIndex).Cells.Item("住院号").Value.ToString
            修改.RqDTP.Value = CDate(sjDGV.Rows(RowIndex).Cells.Item("开始日期").Value.ToString)
            修改.WyzTB.Text = sjDGV.Rows(RowIndex).Cells.Item("唯一值").Value.ToString
            修改.ScTB.Text = sjDGV.Rows(RowIndex).Cells.Item("时长").Value.ToString
            修改.ZzhylTB.Text = sjDGV.Rows(RowIndex).Cells.Item("总置换液量").Value.ToString
            修改.ZtxylTB.Text = sjDGV.Rows(RowIndex).Cells.Item("总透析液量").Value.ToString
            修改.ZclylTB.Text = sjDGV.Rows(RowIndex).Cells.Item("总超滤液量").Value.ToString
            修改.ZxjlTB.Text = sjDGV.Rows(RowIndex).Cells.Item("总血浆量").Value.ToString
            修改.ZalbTB.Text = sjDGV.Rows(RowIndex).Cells.Item("总白蛋白量").Value.ToString
            修改.ZfjlTB.Text = sjDGV.Rows(RowIndex).Cells.Item("总分浆量").Value.ToString
            修改.ZqjlTB.Text = sjDGV.Rows(RowIndex).Cells.Item("总弃浆量").Value.ToString
            修改.ShowDialog()
        Else
            ShowWarningTip("无数据，无需修改！")
        End If

    End Sub

    ''' <summary>
    ''' Fills the 特殊事件 dialog with the selected row's identity fields before its own SjCX loads its
    ''' grid, then shows it modally.
    ''' </summary>
    Private Sub Xg2Button_Click(sender As Object, e As EventArgs) Handles Xg2Button.Click
        If RowIndex >= 0 And RowIndex < sjDGV.Rows.Count And sjDGV.Rows.Count > 0 Then
            特殊事件.XmTB.Text = sjDGV.Rows(RowIndex).Cells.Item("姓名").Value.ToString
            特殊事件.ZyhTB.Text = sjDGV.Rows(RowIndex).Cells.Item("住院号").Value.ToString
            特殊事件.RqDTP.Value = CDate(sjDGV.Rows(RowIndex).Cells.Item("开始日期").Value.ToString)
            特殊事件.WyzTB.Text = sjDGV.Rows(RowIndex).Cells.Item("唯一值").Value.ToString
            特殊事件.sjDGV.DataSource = 特殊事件.SjCX()
            特殊事件.ShowDialog()
        Else
            ShowWarningTip("无数据，无需修改！")
        End If
    End Sub

    ''' <summary>
    ''' Without an installed printer, the method stops before touching the template.
    ''' </summary>
    Private Sub DyButton_Click(sender As Object, e As EventArgs) Handles DyButton.Click
        If Printing.PrinterSettings.InstalledPrinters.Count <= 0 Then
            ShowWarningDialog("当前系统未安装打印，无法使用打印功能")
            Exit Sub
        End If
        Dim worksheet As Worksheet = grid.CurrentWorksheet

        ' Row data is written only for a valid RowIndex; otherwise the preview shows the worksheet
        ' as it already stands.
        If RowIndex >= 0 And RowIndex < sjDGV.Rows.Count And sjDGV.Rows.Count > 0 Then
            worksheet.SetCellData(New CellPosition("A1"), YyTB.Text)
            worksheet.SetCellData(New CellPosition("C3"), sjDGV.Rows(RowIndex).Cells.Item("姓名").Value)
            worksheet.SetCellData(New CellPosition("E3"), sjDGV.Rows(RowIndex).Cells.Item("住院号").Value)
            worksheet.SetCellData(New CellPosition("G3"), sjDGV.Rows(RowIndex).Cells.Item("性别").Value)
            ' Age is printed with the unit 岁 appended, for example 45 becomes 45岁.
            worksheet.SetCellData(New CellPosition("I3"), sjDGV.Rows(RowIndex).Cells.Item("年龄").Value & "岁")
            worksheet.SetCellData(New CellPosition("K3"), sjDGV.Rows(RowIndex).Cells.Item("床号").Value)

            worksheet.SetCellData(New CellPosition("D5"), sjDGV.Rows(RowIndex).Cells.Item("治疗模式").Value)
            worksheet.SetCellData(New CellPosition("D6"), sjDGV.Rows(RowIndex).Cells.Item("抗凝方式").Value)
            worksheet.SetCellData(New CellPosition("C7"), sjDGV.Rows(RowIndex).Cells.Item("首剂").Value)
            worksheet.SetCellData(New CellPosition("E7"), sjDGV.Rows(RowIndex).Cells.Item("持续").Value)
            worksheet.SetCellData(New CellPosition("G7"), sjDGV.Rows(RowIndex).Cells.Item("枸橼酸钠").Value)
            worksheet.SetCellData(New CellPosition("I7"), sjDGV.Rows(RowIndex).Cells.Item("糖钙").Value)
            worksheet.SetCellData(New CellPosition("K7"), sjDGV.Rows(RowIndex).Cells.Item("氯化钙").Value)

            worksheet.SetCellData(New CellPosition("C9"), sjDGV.Rows(RowIndex).Cells.Item("体重").Value)
            worksheet.SetCellData(New CellPosition("E9"), sjDGV.Rows(RowIndex).Cells.Item("血滤器").Value)
            worksheet.SetCellData(New CellPosition("G9"), sjDGV.Rows(RowIndex).Cells.Item("血浆分离器").Value)
            worksheet.SetCellData(New CellPosition("I9"), sjDGV.Rows(RowIndex).Cells.Item("二级膜").Value)

            worksheet.SetCellData(New CellPosition("C10"), sjDGV.Rows(RowIndex).Cells.Item("血泵").Value)
            worksheet.SetCellData(New CellPosition("E10"), sjDGV.Rows(RowIndex).Cells.Item("后置换").Value)
            worksheet.SetCellData(New CellPosition("G10"), sjDGV.Rows(RowIndex).Cells.Item("前置换").Value)
            worksheet.SetCellData(New CellPosition("I10"), sjDGV.Rows(RowIndex).Cells.Item("透析液").Value)
            worksheet.SetCellData(New CellPosition("K10"), sjDGV.Rows(RowIndex).Cells.Item("超滤量").Value)

            worksheet.SetCellData(New CellPosition("C11"), sjDGV.Rows(RowIndex).Cells.Item("HCT").Value)
            worksheet.SetCellData(New CellPosition("E11"), sjDGV.Rows(RowIndex).Cells.Item("滤后HCT").Value)
            worksheet.SetCellData(New CellPosition("G11"), sjDGV.Rows(RowIndex).Cells.Item("目标血浆量").Value)
            worksheet.SetCellData(New CellPosition("I11"), sjDGV.Rows(RowIndex).Cells.Item("分浆").Value)
            worksheet.SetCellData(New CellPosition("K11"), sjDGV.Rows(RowIndex).Cells.Item("弃浆").Value)

            worksheet.SetCellData(New CellPosition("C12"), sjDGV.Rows(RowIndex).Cells.Item("碳酸氢钠").Value)
            worksheet.SetCellData(New CellPosition("E12"), sjDGV.Rows(RowIndex).Cells.Item("实际超滤").Value)
            worksheet.SetCellData(New CellPosition("G12"), sjDGV.Rows(RowIndex).Cells.Item("滤过分数").Value)
            worksheet.SetCellData(New CellPosition("I12"), sjDGV.Rows(RowIndex).Cells.Item("治疗剂量").Value)

            worksheet.SetCellData(New CellPosition("C14"), sjDGV.Rows(RowIndex).Cells.Item("置换液基础液").Value)
            worksheet.SetCellData(New CellPosition("C15"), sjDGV.Rows(RowIndex).Cells.Item("生理盐水").Value)
            worksheet.SetCellData(New CellPosition("C16"), sjDGV.Rows(RowIndex).Cells.Item("氯化钠10").Value)
            worksheet.SetCellData(New CellPosition("C17"), sjDGV.Rows(RowIndex).Cells.Item("氯化钾10").Value)
            worksheet.SetCellData(New CellPosition("C18"), sjDGV.Rows(RowIndex).Cells.Item("葡萄糖酸钙10").Value)
            worksheet.SetCellData(New CellPosition("C19"), sjDGV.Rows(RowIndex).Cells.Item("硫酸镁25").Value)
            worksheet.SetCellData(New CellPosition("C20"), sjDGV.Rows(RowIndex).Cells.Item("灭菌注射用水").Value)
            worksheet.SetCellData(New CellPosition("C21"), sjDGV.Rows(RowIndex).Cells.Item("白蛋白5").Value)


            worksheet.SetCellData(New CellPosition("E14"), sjDGV.Rows(RowIndex).Cells.Item("葡萄糖5").Value)
            worksheet.SetCellData(New CellPosition("E15"), sjDGV.Rows(RowIndex).Cells.Item("葡萄糖10").Value)
            worksheet.SetCellData(New CellPosition("E16"), sjDGV.Rows(RowIndex).Cells.Item("葡萄糖50").Value)
            worksheet.SetCellData(New CellPosition("E17"), sjDGV.Rows(RowIndex).Cells.Item("氯化钾15").Value)
            worksheet.SetCellData(New CellPosition("E18"), sjDGV.Rows(RowIndex).Cells.Item("氯化钙5").Value)
            worksheet.SetCellData(New CellPosition("E19"), sjDGV.Rows(RowIndex).Cells.Item("碳酸氢钠5").Value)
            worksheet.SetCellData(New CellPosition("E20"), sjDGV.Rows(RowIndex).Cells.Item("新鲜血浆").Value)
            worksheet.SetCellData(New CellPosition("E21"), sjDGV.Rows(RowIndex).Cells.Item("总量").Value)


            worksheet.SetCellData(New CellPosition("I15"), sjDGV.Rows(RowIndex).Cells.Item("糖").Value)
            worksheet.SetCellData(New CellPosition("I16"), sjDGV.Rows(RowIndex).Cells.Item("钠").Value)
            worksheet.SetCellData(New CellPosition("I17"), sjDGV.Rows(RowIndex).Cells.Item("钾").Value)
            worksheet.SetCellData(New CellPosition("I18"), sjDGV.Rows(RowIndex).Cells.Item("氯").Value)
            worksheet.SetCellData(New CellPosition("I19"), sjDGV.Rows(RowIndex).Cells.Item("钙").Value)
            worksheet.SetCellData(New CellPosition("I20"), sjDGV.Rows(RowIndex).Cells.Item("镁").Value)
            worksheet.SetCellData(New CellPosition("I21"), sjDGV.Rows(RowIndex).Cells.Item("碳酸氢根").Value)

            ' The current user yhm is printed as the operator, next to the record's start date.
            worksheet.SetCellData(New CellPosition("D25"), yhm)
            worksheet.SetCellData(New CellPosition("G25"), sjDGV.Rows(RowIndex).Cells.Item("开始日期").Value)
        End If
        Dim ps As unvell.ReoGrid.Print.PrintSession = worksheet.CreatePrintSession()
        Dim options As PrintPreviewDialog = New PrintPreviewDialog()
        ' The range is given as row 0, column 0, 29 rows by 29 columns, which is A1:AC29 and
        ' covers every cell filled above.
        worksheet.PrintableRange = New RangePosition(0, 0, 29, 29)
        options.Document = ps.PrintDocument
        ' The preview window is placed at the screen's top-left, sized 1024 by 1080, and shown at
        ' 100% zoom.
        options.SetBounds(0, 0, 1024, 1080)
        options.PrintPreviewControl.Zoom = 1
        options.ShowDialog(Me)
        ' The dialog is modal, so both it and the print document are disposed only after the user
        ' closes the preview.
        options.Dispose()
        ps.PrintDocument.Dispose()
    End Sub
End Class
