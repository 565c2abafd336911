' Fills the grid's current worksheet with the entry form's values and opens a print preview of it,
' and filters keystrokes in the numeric boxes. The print handler reads the Text of each form
' control and the shared getYhmQx.yhm field. It writes them to fixed cell addresses, so the
' sheet's layout and these addresses must agree. Boxes not in the key filter's Handles list, such
' as HbTB and the m-prefixed ones, take any text, and all values reach the sheet as plain strings.
Imports Sunny.UI
Imports System.Drawing.Printing
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Print

Partial Public Class 录入
    Inherits UIPage

    ''' <summary>
    ''' Builds the printout in a fixed order: it checks for a printer, writes the cells, then shows
    ''' a modal preview and disposes of it.
    ''' </summary>
    Private Sub DyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DyButton.Click
        '检查系统打印机安装
        If PrinterSettings.InstalledPrinters.Count <= 0 Then
            ' With no printer installed the handler stops here, before any cell is written.
            UIMessageDialog.ShowMessageDialog("当前系统未安装打印，无法使用打印功能!", UILocalize.InfoTitle, false, Style, True)
            Exit Sub
        End If

        '获取当前工作表
        Dim sheet As Worksheet = Grid.CurrentWorksheet


        '将输入框信息写入相应单元格
        sheet.SetCellData(New CellPosition("A1"), YyTB.Text) '医院名称
        ' Patient details go along row 3 in every second column, from C to K.
        sheet.SetCellData(New CellPosition("C3"), XmTB.Text) '姓名
        sheet.SetCellData(New CellPosition("E3"), ZyhTB.Text) '住院号
        sheet.SetCellData(New CellPosition("G3"), XbCB.Text) '性别
        ' The unit is appended to the text, so "45" prints as "45岁", and an empty box still prints
        ' "岁".
        sheet.SetCellData(New CellPosition("I3"), NlTB.Text & "岁") '年龄
        sheet.SetCellData(New CellPosition("K3"), ChTB.Text) '床号
        sheet.SetCellData(New CellPosition("D5"), ZlmsCB.Text) '治疗模式
        sheet.SetCellData(New CellPosition("D6"), KnfsCB.Text) '抗凝方式

        ' Row 7 takes the text of five boxes that all go through the numeric key filter below.
        sheet.SetCellData(New CellPosition("C7"), SjTB.Text)
        sheet.SetCellData(New CellPosition("E7"), cxTB.Text)
        sheet.SetCellData(New CellPosition("G7"), Jys4TB.Text)
        sheet.SetCellData(New CellPosition("I7"), TgbTB.Text)
        sheet.SetCellData(New CellPosition("K7"), CaclbTB.Text)


        sheet.SetCellData(New CellPosition("C9"), TzTB.Text) '体重
        sheet.SetCellData(New CellPosition("E9"), XlqCB.Text) '血滤器
        sheet.SetCellData(New CellPosition("G9"), XjflqCB.Text)
        sheet.SetCellData(New CellPosition("I9"), EjmCB.Text)
        sheet.SetCellData(New CellPosition("C10"), XbTB.Text) '血泵
        sheet.SetCellData(New CellPosition("E10"), HzhybTB.Text) '后置换液泵
        sheet.SetCellData(New CellPosition("G10"), QzhybTB.Text) '前置换液泵
        sheet.SetCellData(New CellPosition("I10"), txyTB.Text) '透析液泵
        sheet.SetCellData(New CellPosition("K10"), CllTB.Text)
        sheet.SetCellData(New CellPosition("C11"), HctTB.Text) 'HCT
        sheet.SetCellData(New CellPosition("E11"), LHhctTB.Text) '滤后HCT
        sheet.SetCellData(New CellPosition("G11"), MbxjlTB.Text)
        sheet.SetCellData(New CellPosition("I11"), FjTB.Text)
        sheet.SetCellData(New CellPosition("K11"), QjTB.Text)
        sheet.SetCellData(New CellPosition("C12"), HbTB.Text) 'Hb
        sheet.SetCellData(New CellPosition("E12"), SjclTB.Text)
        sheet.SetCellData(New CellPosition("G12"), LgfsTB.Text)
        sheet.SetCellData(New CellPosition("I12"), SjzljlTB.Text)

        ' Rows 14 to 21 hold two columns of amounts, one in C and one in E.
        sheet.SetCellData(New CellPosition("C14"), JcyTB.Text)
        sheet.SetCellData(New CellPosition("C15"), Na09TB.Text) '0.9NaCl
        sheet.SetCellData(New CellPosition("C16"), Na10TB.Text)
        sheet.SetCellData(New CellPosition("C17"), K10TB.Text)
        sheet.SetCellData(New CellPosition("C18"), TgTB.Text)
        sheet.SetCellData(New CellPosition("C19"), MgTB.Text)
        sheet.SetCellData(New CellPosition("C20"), MjsTB.Text)
        sheet.SetCellData(New CellPosition("C21"), AlbTB.Text) '白蛋白

        sheet.SetCellData(New CellPosition("E14"), Glu5TB.Text)
        sheet.SetCellData(New CellPosition("E15"), Glu10TB.Text)
        sheet.SetCellData(New CellPosition("E16"), Glu50TB.Text)
        sheet.SetCellData(New CellPosition("E17"), K15TB.Text)
        sheet.SetCellData(New CellPosition("E18"), CaclTB.Text)
        sheet.SetCellData(New CellPosition("E19"), HTB.Text)
        sheet.SetCellData(New CellPosition("E20"), XjTB.Text)
        sheet.SetCellData(New CellPosition("E21"), ZlTB.Text)

        ' Column I, rows 15 to 21, holds the values labelled by the comments, ending with mHTB.
        sheet.SetCellData(New CellPosition("I15"), mGluTB.Text) '糖
        sheet.SetCellData(New CellPosition("I16"), mNaTB.Text) 'Na+
        sheet.SetCellData(New CellPosition("I17"), mKTB.Text) 'K+
        sheet.SetCellData(New CellPosition("I18"), mClTB.Text) 'cl-
        sheet.SetCellData(New CellPosition("I19"), mCaTB.Text) 'ca2+
        sheet.SetCellData(New CellPosition("I20"), mMgTB.Text) 'mg2+
        sheet.SetCellData(New CellPosition("I21"), mHTB.Text)

        ' Prints whatever the shared module field holds at the moment of printing.
        sheet.SetCellData(New CellPosition("D25"), getYhmQx.yhm) '录入者
        ' The pattern gives a four-digit year and two-digit month and day, whatever the culture's
        ' date order.
        sheet.SetCellData(New CellPosition("G25"), RqDTP.Value.ToString("yyyy-MM-dd")) '日期

        '打印输出
        Dim printSession As PrintSession = sheet.CreatePrintSession()
        Dim previewControl As New PrintPreviewDialog()
        ' Starts at the top-left cell and spans 29 rows and 29 columns, so it covers the row 25
        ' footer cells.
        sheet.PrintableRange = New RangePosition(0, 0, 29, 29)
        previewControl.Document = printSession.PrintDocument
        ' Places the preview window at the screen's top-left corner at 1024 by 1080 pixels, and
        ' the next line shows the page at 100%.
        previewControl.SetBounds(0, 0, 1024, 1080)
        previewControl.PrintPreviewControl.Zoom = 1.0
        ' The dialog is modal, so the two Dispose calls run only after the user closes the
        ' preview.
        previewControl.ShowDialog(Me)
        previewControl.Dispose()
        printSession.PrintDocument.Dispose()
    End Sub

    ''' <summary>
    ''' Shared by every numeric box. It accepts digits, one decimal point and Backspace. A
    ''' minus sign is accepted only while the box is empty, so it can only come first.
    ''' </summary>
    Private Sub NlTB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NlTB.KeyPress, XbTB.KeyPress, HzhybTB.KeyPress, txyTB.KeyPress, TzTB.KeyPress, QzhybTB.KeyPress, HctTB.KeyPress, CllTB.KeyPress, CaclbTB.KeyPress, TgbTB.KeyPress, Jys4TB.KeyPress, Na09TB.KeyPress, Glu5TB.KeyPress, JcyTB.KeyPress, K10TB.KeyPress, TgTB.KeyPress, MgTB.KeyPress, MjsTB.KeyPress, K15TB.KeyPress, CaclTB.KeyPress, HTB.KeyPress, Na10TB.KeyPress, Glu10TB.KeyPress, Glu50TB.KeyPress, FjTB.KeyPress, QjTB.KeyPress, XjTB.KeyPress, MbxjlTB.KeyPress, AlbTB.KeyPress, SjTB.KeyPress, cxTB.KeyPress
        '控制只可以输入数值或者小数点及删除键,空框时可输入负号
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Back) Then
            '小数点只能输入一次
            If e.KeyChar = "." And InStr(CType(sender, Control).Text, ".") > 0 Then
                ' A second decimal point is rejected: typing "." into "1.5" does nothing. The
                ' check reads the whole text, not the selection.
                e.Handled = True
            Else
                ' Digits, Backspace and a first decimal point pass through, so "." typed into "12"
                ' gives "12.".
                e.Handled = False
            End If
        ElseIf e.KeyChar = "-" And CType(sender, Control).Text = "" Then
            ' Typing "-" into an empty box is accepted, but the same key in a box holding "5" is
            ' dropped.
            e.Handled = False
        Else
            ' Letters, spaces and any other characters are dropped by marking the key as handled.
            e.Handled = True
        End If
    End Sub

End Class
