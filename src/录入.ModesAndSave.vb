' Derives dosing and volume fields from what the user has typed, adjusts which inputs are enabled
' or visible for the chosen treatment mode and anticoagulation method, and saves a finished entry
' as one database row. The two selection handlers record the choice in ZLMSz or KNFSz and reset or
' pre-fill the dependent boxes. For the citrate method and the PE and DFPP modes, they then call
' Xb, which recomputes the derived boxes from XbTB, HctTB, TzTB and XbCB. Saving runs from
' BcButton_Click through Yanzheng, which checks a record limit and a same-day duplicate before
' building an INSERT whose text values are quoted by SqlText. Fk blanks the form, and
' SxButton_Click rebinds the five combo boxes to fresh data sources.
Imports DBOperation
Imports unvell.ReoGrid
Imports unvell.ReoGrid.CellTypes
Imports unvell.ReoGrid.DataFormat

Partial Public Class 录入
    Inherits UIPage

    ''' <summary>
    ''' Recomputes the derived boxes from the current inputs. Every number is read through Val, so
    ''' an empty or non-numeric box counts as 0. Each block acts only when its selection text
    ''' matches exactly, and boxes outside the matching blocks are left as they are.
    ''' </summary>
    Private Sub Xb()
        If KnfsCB.Text = "4%枸橼酸钠+钙" Then
            If XbTB.Text = "" Then
                Jys4TB.Text = ""
                TgbTB.Text = ""
                CaclbTB.Text = ""
            Else
                ' Example: XbTB 150 gives 150*60*0.0222 = 199.8, formatted to "200". The rounded
                ' text, not 199.8, feeds the two calculations below.
                Jys4TB.Text = Format(Val(XbTB.Text) * 60 * 0.0222, "0")
                ' CaRB1 selects TgbTB and CaRB2 selects CaclbTB. The unused box is cleared and
                ' disabled, so only one of the two values is saved. With Jys4TB "200", TgbTB
                ' becomes "10.0" or CaclbTB becomes "6.5".
                If CaRB1.Checked Then
                    TgbTB.Enabled = True
                    TgbTB.Text = Format(Val(Jys4TB.Text) * 0.05, "0.0")
                    CaclbTB.Text = ""
                    CaclbTB.Enabled = False
                Else
                    CaclbTB.Enabled = True
                    CaclbTB.Text = Format(Val(Jys4TB.Text) * 0.0325, "0.0")
                    TgbTB.Text = ""
                    TgbTB.Enabled = False
                End If
            End If
        End If


        If ZlmsCB.Text = "PE" Then
            ' Needs both HCT and weight. The result depends only on these two and on the sex in
            ' XbCB, not on XbTB.
            If HctTB.Text <> "" And TzTB.Text <> "" Then
                If XbCB.Text = "男" Then
                    ' Example: HCT 40, weight 60, male gives 0.6*(1530+2460) = 2394. The same
                    ' inputs with any other XbCB value give 0.6*(864+2832) = 2217.6. The Double is
                    ' written into the text box without formatting.
                    MbxjlTB.Text = (1 - Val(HctTB.Text) / 100) * (1530 + 41 * Val(TzTB.Text)) * 1
                Else
                    MbxjlTB.Text = (1 - Val(HctTB.Text) / 100) * (864 + 47.2 * Val(TzTB.Text)) * 1
                End If
                ' Converting the Double to Integer rounds to the nearest whole number, with ties
                ' going to even, so 2217.6 becomes 2218 before banding.
                Dim Mbxjl As Integer = Val(MbxjlTB.Text)


                ' Steps of about 200 map the value to a preset XjTB amount. 2394 falls in
                ' 2300–2499 and gives 2400, and 2218 gives 2200. Anything under 1700 gives 1600,
                ' and 4100 or more gives 4200.
                If Mbxjl < 1700 Then
                    XjTB.Text = 1600
                ElseIf Mbxjl >= 1700 And Mbxjl < 1900 Then
                    XjTB.Text = 1800
                ElseIf Mbxjl >= 1900 And Mbxjl < 2100 Then
                    XjTB.Text = 2000
                ElseIf Mbxjl >= 2100 And Mbxjl < 2300 Then
                    XjTB.Text = 2200
                ElseIf Mbxjl >= 2300 And Mbxjl < 2500 Then
                    XjTB.Text = 2400
                ElseIf Mbxjl >= 2500 And Mbxjl < 2700 Then
                    XjTB.Text = 2600
                ElseIf Mbxjl >= 2700 And Mbxjl < 2900 Then
                    XjTB.Text = 2800
                ElseIf Mbxjl >= 2800 And Mbxjl < 3100 Then
                    XjTB.Text = 3000
                ElseIf Mbxjl >= 3100 And Mbxjl < 3300 Then
                    XjTB.Text = 3200
                ElseIf Mbxjl >= 3300 And Mbxjl < 3500 Then
                    XjTB.Text = 3400
                ElseIf Mbxjl >= 3500 And Mbxjl < 3700 Then
                    XjTB.Text = 3600
                ElseIf Mbxjl >= 3700 And Mbxjl < 3900 Then
                    XjTB.Text = 3800
                ElseIf Mbxjl >= 3900 And Mbxjl < 4100 Then
                    XjTB.Text = 4000
                ElseIf Mbxjl >= 4100 Then
                    XjTB.Text = 4200
                End If
            Else
                MbxjlTB.Text = ""
            End If
        End If

        If ZlmsCB.Text = "DFPP" Then
            ' An empty XbTB clears FjTB and QjTB here. The other DFPP outputs are cleared only by
            ' the inner Else or by the mode handler.
            If XbTB.Text = "" Then
                FjTB.Text = ""
                QjTB.Text = ""
            Else
                ' Example: XbTB 100 gives FjTB 100*60*0.25 = "1500" and QjTB "150". After
                ' rounding, QjTB is about a tenth of FjTB.
                FjTB.Text = Format(Val(XbTB.Text) * 60 * 0.25, "0")
                QjTB.Text = Format(Val(FjTB.Text) * 0.1, "0")
                ' The nonzero FjTB check guards the three divisions by FjTB below.
                If HctTB.Text <> "" And TzTB.Text <> "" And Val(FjTB.Text) <> 0 Then
                    If XbCB.Text = "男" Then
                        ' Same formula as the PE block, scaled by 1.5. HCT 40, weight 60, male
                        ' gives 2394*1.5 = 3591.
                        MbxjlTB.Text = (1 - Val(HctTB.Text) / 100) * (1530 + 41 * Val(TzTB.Text)) * 1.5
                    Else
                        MbxjlTB.Text = (1 - Val(HctTB.Text) / 100) * (864 + 47.2 * Val(TzTB.Text)) * 1.5
                    End If
                    ' MbxjlTB/FjTB*QjTB comes to about a tenth of MbxjlTB, and here it is further
                    ' divided by 4 and rounded to an Integer. With 3591, 1500 and 150 this is
                    ' 359.1/4 = 89.775, which rounds to 90.
                    Dim Mbbjxl As Integer = Val(MbxjlTB.Text) / Val(FjTB.Text) * Val(QjTB.Text) / 2 / 2
                    ' 90 lies in 75–124, so AlbTB becomes 100. The bands step by 50, from 50 up to
                    ' a cap of 200.
                    If Mbbjxl < 75 Then
                        AlbTB.Text = 50
                    ElseIf Mbbjxl >= 75 And Mbbjxl < 125 Then
                        AlbTB.Text = 100
                    ElseIf Mbbjxl >= 125 And Mbbjxl < 175 Then
                        AlbTB.Text = 150
                    ElseIf Mbbjxl >= 175 Then
                        AlbTB.Text = 200
                    End If
                    ' Na09TB always mirrors AlbTB in this mode.
                    Na09TB.Text = AlbTB.Text

                    ' AlbTB.Text is converted implicitly for the multiplication. Continuing the
                    ' example, 359.1 - 100*2 = 159.1, which rounds to 159.
                    Dim Knfmbxjl As Integer = Val(MbxjlTB.Text) / Val(FjTB.Text) * Val(QjTB.Text) - AlbTB.Text * 2
                    ' 159 lies in 125–224, giving XjTB 200. The bands step by 100, from 100 up to
                    ' a cap of 400.
                    If Knfmbxjl < 125 Then
                        XjTB.Text = 100
                    ElseIf Knfmbxjl >= 125 And Knfmbxjl < 225 Then
                        XjTB.Text = 200
                    ElseIf Knfmbxjl >= 225 And Knfmbxjl < 325 Then
                        XjTB.Text = 300
                    ElseIf Knfmbxjl >= 325 Then
                        XjTB.Text = 400
                    End If
                    ' Example: (200 + 100*2) / (3591/1500) = 400/2.394 ≈ 167.08, formatted to
                    ' "167".
                    HzhybTB.Text = Format((Val(XjTB.Text) + Val(AlbTB.Text) * 2) / (Val(MbxjlTB.Text) / Val(FjTB.Text)), "0")
                Else
                    ' Missing HCT or weight, or a zero FjTB, clears every derived DFPP output so
                    ' that no earlier result remains to be saved.
                    MbxjlTB.Text = ""
                    HzhybTB.Text = ""
                    Na09TB.Text = ""
                    AlbTB.Text = ""
                    XjTB.Text = ""
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the selected mode in ZLMSz and applies one of six branches. There is one branch for
    ''' each of the five named modes, and a fallback for any other text, including an empty one.
    ''' </summary>
    Private Sub ZlmsCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ZlmsCB.SelectedIndexChanged
        ZLMSz = ZlmsCB.Text
        ' CHD, CHF and CHDF share one layout except for which of HzhybTB, QzhybTB and txyTB stay
        ' enabled. All three disable and clear the PE/DFPP fields and the XjflqCB and EjmCB
        ' selectors, and enable XlqCB.
        If ZLMSz = "CHD" Then
            HzhybTB.Enabled = False
            QzhybTB.Enabled = False
            txyTB.Enabled = True
            HzhybTB.Text = ""
            QzhybTB.Text = ""

            XlqCB.Enabled = True
            XlqCB.Text = ""

            XjflqCB.Enabled = False
            EjmCB.Enabled = False
            XjflqCB.Text = ""
            EjmCB.Text = ""

            MbxjlTB.Enabled = False
            FjTB.Enabled = False
            QjTB.Enabled = False
            FjTB.Text = ""
            QjTB.Text = ""
            MbxjlTB.Text = ""
            XjTB.Text = ""
            Na09TB.Text = ""
            AlbTB.Text = ""
        End If

        If ZLMSz = "CHF" Then
            HzhybTB.Enabled = True
            QzhybTB.Enabled = True
            txyTB.Enabled = False
            HzhybTB.Text = ""
            QzhybTB.Text = ""
            txyTB.Text = ""

            XlqCB.Enabled = True
            XlqCB.Text = ""

            XjflqCB.Enabled = False
            EjmCB.Enabled = False
            XjflqCB.Text = ""
            EjmCB.Text = ""

            MbxjlTB.Enabled = False
            FjTB.Enabled = False
            QjTB.Enabled = False
            FjTB.Text = ""
            QjTB.Text = ""
            MbxjlTB.Text = ""
            XjTB.Text = ""
            Na09TB.Text = ""
            AlbTB.Text = ""
        End If

        If ZLMSz = "CHDF" Then
            HzhybTB.Enabled = True
            QzhybTB.Enabled = True
            txyTB.Enabled = True
            HzhybTB.Text = ""
            QzhybTB.Text = ""
            txyTB.Text = ""

            XlqCB.Enabled = True
            XlqCB.Text = ""

            XjflqCB.Enabled = False
            EjmCB.Enabled = False
            XjflqCB.Text = ""
            EjmCB.Text = ""

            MbxjlTB.Enabled = False
            FjTB.Enabled = False
            QjTB.Enabled = False
            FjTB.Text = ""
            QjTB.Text = ""
            MbxjlTB.Text = ""
            XjTB.Text = ""
            Na09TB.Text = ""
            AlbTB.Text = ""
        End If

        If ZLMSz = "PE" Then
            HzhybTB.Enabled = True
            QzhybTB.Enabled = False
            txyTB.Enabled = False
            QzhybTB.Text = ""
            txyTB.Text = ""

            XjflqCB.Enabled = True

            ' PE pre-fills XbTB with 150 and HzhybTB with 1200 before calling Xb. This fills the
            ' citrate boxes at once and, when HCT and weight are present, MbxjlTB and XjTB as
            ' well.
            XbTB.Text = 150
            HzhybTB.Text = 1200
            XjTB.Text = ""
            Na09TB.Text = ""
            AlbTB.Text = ""

            MbxjlTB.Enabled = True
            XlqCB.Enabled = False
            XlqCB.Text = ""
            EjmCB.Enabled = False
            FjTB.Enabled = False
            QjTB.Enabled = False
            FjTB.Text = ""
            QjTB.Text = ""
            Xb()
        End If

        ' DFPP keeps the user's XbTB and lets Xb rebuild FjTB, QjTB and the derived volumes from
        ' it. XjTB is cleared first so that a value left from another mode does not remain when Xb
        ' cannot compute one.
        If ZLMSz = "DFPP" Then
            HzhybTB.Enabled = True
            QzhybTB.Enabled = False
            txyTB.Enabled = False
            QzhybTB.Text = ""
            txyTB.Text = ""

            MbxjlTB.Enabled = True
            XlqCB.Enabled = False
            XlqCB.Text = ""

            XjflqCB.Enabled = True
            EjmCB.Enabled = True
            FjTB.Enabled = True
            QjTB.Enabled = True
            XjTB.Text = ""
            Xb()
        End If

        ' Fallback for any unlisted or empty mode text: every mode-dependent control is enabled
        ' and emptied.
        If ZLMSz <> "CHD" And ZLMSz <> "CHF" And ZLMSz <> "CHDF" And ZLMSz <> "PE" And ZLMSz <> "DFPP" Then
            HzhybTB.Enabled = True
            QzhybTB.Enabled = True
            txyTB.Enabled = True

            HzhybTB.Text = ""
            QzhybTB.Text = ""
            txyTB.Text = ""
            XlqCB.Enabled = True
            XlqCB.Text = ""

            MbxjlTB.Enabled = True
            XjflqCB.Enabled = True
            EjmCB.Enabled = True
            XjflqCB.Text = ""
            EjmCB.Text = ""
            FjTB.Enabled = True
            QjTB.Enabled = True

            MbxjlTB.Text = ""
            FjTB.Text = ""
            QjTB.Text = ""
            XjTB.Text = ""
            Na09TB.Text = ""
            AlbTB.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Stores the chosen method in KNFSz and toggles the dose boxes SjTB and cxTB, the unit label
    ''' DwLB, the red hint PzffLB and the citrate group. Only the citrate branch calls Xb to fill
    ''' its boxes.
    ''' </summary>
    Private Sub KnfsCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KnfsCB.SelectedIndexChanged
        KNFSz = KnfsCB.Text

        If KNFSz = "4%枸橼酸钠+钙" Then
            SjTB.Enabled = False
            cxTB.Enabled = False
            SjTB.Text = ""
            cxTB.Text = ""
            PzffLB.Visible = False

            Label4.Visible = True
            CaRB1.Visible = True
            CaRB2.Visible = True
            Jys4TB.Visible = True
            TgbTB.Visible = True
            CaclbTB.Visible = True
            CaRB1.Enabled = True
            CaRB2.Enabled = True
            Jys4TB.Enabled = True
            TgbTB.Enabled = True
            CaclbTB.Enabled = True
            Xb()
        End If

        ' Heparin and nafamostat each pre-fill default doses with their unit and show a
        ' preparation hint. They also hide and clear the citrate group, so no citrate values are
        ' saved.
        If KNFSz = "肝素" Then
            SjTB.Enabled = True
            cxTB.Enabled = True
            SjTB.Text = "2500"
            cxTB.Text = "1000"
            DwLB.Text = "U/h"
            PzffLB.Visible = True
            PzffLB.ForeColor = Color.Red
            PzffLB.Text = "配制方法：0.9%氯化钠48ml+肝素钠1支（12500U）"

            Label4.Visible = False
            CaRB1.Visible = False
            CaRB2.Visible = False
            Jys4TB.Visible = False
            TgbTB.Visible = False
            CaclbTB.Visible = False
            Jys4TB.Text = ""
            TgbTB.Text = ""
            CaclbTB.Text = ""
        End If

        If KNFSz = "甲磺酸萘莫司他" Then
            SjTB.Enabled = True
            cxTB.Enabled = True
            SjTB.Text = "0"
            cxTB.Text = "20"
            DwLB.Text = "mg/h"
            PzffLB.Visible = True
            PzffLB.ForeColor = Color.Red
            PzffLB.Text = "配制方法：5%葡萄糖50ml+甲磺酸萘莫司他1支（50mg）"

            Label4.Visible = False
            CaRB1.Visible = False
            CaRB2.Visible = False
            Jys4TB.Visible = False
            TgbTB.Visible = False
            CaclbTB.Visible = False
            Jys4TB.Text = ""
            TgbTB.Text = ""
            CaclbTB.Text = ""
        End If

        ' With no anticoagulation, both groups stay visible but are disabled and emptied.
        If KNFSz = "无抗凝" Then
            SjTB.Visible = True
            cxTB.Visible = True
            SjTB.Enabled = False
            cxTB.Enabled = False
            SjTB.Text = ""
            cxTB.Text = ""
            PzffLB.Visible = False

            Label4.Visible = True
            CaRB1.Visible = True
            CaRB2.Visible = True
            Jys4TB.Visible = True
            TgbTB.Visible = True
            CaclbTB.Visible = True
            CaRB1.Enabled = False
            CaRB2.Enabled = False
            Jys4TB.Enabled = False
            TgbTB.Enabled = False
            CaclbTB.Enabled = False
            Jys4TB.Text = ""
            TgbTB.Text = ""
            CaclbTB.Text = ""
        End If

        ' Any other method text re-enables every field, sets the unit to U/h and leaves the values
        ' empty.
        If KNFSz <> "4%枸橼酸钠+钙" And KNFSz <> "肝素" And KNFSz <> "甲磺酸萘莫司他" And KNFSz <> "无抗凝" Then
            SjTB.Visible = True
            cxTB.Visible = True
            SjTB.Enabled = True
            cxTB.Enabled = True
            SjTB.Text = ""
            cxTB.Text = ""
            DwLB.Text = "U/h"
            PzffLB.Visible = False

            Label4.Visible = True
            CaRB1.Visible = True
            CaRB2.Visible = True
            Jys4TB.Visible = True
            TgbTB.Visible = True
            CaclbTB.Visible = True
            CaRB1.Enabled = True
            CaRB2.Enabled = True
            Jys4TB.Enabled = True
            TgbTB.Enabled = True
            CaclbTB.Enabled = True
            Jys4TB.Text = ""
            TgbTB.Text = ""
            CaclbTB.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Checks the required fields first. Only while the button reads "保存" does it stamp HC3TB and
    ''' pass that stamp to Yanzheng, and the Boolean result is not used here.
    ''' </summary>
    Private Sub BcButton_Click(sender As Object, e As EventArgs) Handles BcButton.Click
        ' Uses And, so this check passes as soon as either the name or the hospital number is
        ' filled.
        If XmTB.Text = "" And ZyhTB.Text = "" Then
            UIMessageDialog.ShowMessageDialog("请输入姓名、住院号!", UILocalize.InfoTitle, False, Me.Style, True)
            Exit Sub
        End If
        If ZlmsCB.Text = "" Or KnfsCB.Text = "" Or ZlTB.Text = 0 Then
            UIMessageDialog.ShowMessageDialog("请先完成相关数据填入，否则无法保存/更新!", UILocalize.InfoTitle, False, Me.Style, True)
            Exit Sub
        End If
        If BcButton.Text = "保存" Then
            ' The yyyyMMddHHmmssffff pattern yields an 18-digit string, which is stored in the 唯一值
            ' column.
            HC3TB.Text = Now.ToString("yyyyMMddHHmmssffff")
            Dim NowStr As String = HC3TB.Text
            Yanzheng(NowStr)
        End If
    End Sub
    ''' <summary>
    ''' Validates and inserts one row. Returns False after showing a dialog when the record cap or a
    ''' same-day duplicate blocks the save.
    ''' </summary>
    Public Function Yanzheng(str As String) As Boolean
        Dim SqlStr As String = "SELECT * FROM 数据"
        Dim Data As DataTable = DBOperate(SqlStr)
        ' Reads the whole 数据 table only to count its rows. With 10 or more rows, the save stops
        ' unless CB is checked.
        If Data.Rows.Count >= 10 And CB.Checked = False Then
            ShowWarningDialog("未注册版本，无法保存超过10条记录", True)
            Return False
        End If


        ' A row with this name and hospital number on this start date is the patient's record for
        ' that day.
        SqlStr = "SELECT * FROM 数据 WHERE 姓名='" & SqlText(XmTB.Text) & "' and 住院号='" & SqlText(ZyhTB.Text) & "' and 开始日期='" & RqDTP.Value.ToString("yyyy-MM-dd") & "'"
        Dim Data1 As DataTable = DBOperate(SqlStr)
        ' Any match blocks a second save for that day, and the message directs the user to edit
        ' the existing record instead.
        If Data1.Rows.Count >= 1 Then
            ShowErrorDialog("该患者当日已有评估数据，如需修改，请点击查询，找到数据后，再点击修改", True)
            Return False
        End If


        ' The value list follows the column list position by position, so a column that is added
        ' or moved must change in both lists. Every value goes through SqlText, and yhm and the
        ' timestamp str supply the first and last columns.
        SqlStr = "INSERT INTO 数据(用户1,开始日期,姓名,住院号,性别,年龄,床号,体重,
治疗模式,抗凝方式,首剂,持续,单位,枸橼酸钠,糖钙,氯化钙,
血泵,后置换,前置换,透析液,超滤量,HCT,目标血浆量,分浆,弃浆,
碳酸氢钠,实际超滤,滤过分数,滤后HCT,治疗剂量,血滤器,血浆分离器,二级膜,
置换液基础液,生理盐水,氯化钠10,葡萄糖5,葡萄糖10,葡萄糖50,氯化钾10,氯化钾15,
葡萄糖酸钙10,氯化钙5,硫酸镁25,碳酸氢钠5,灭菌注射用水,新鲜血浆,白蛋白5,总量,
糖,钠,钾,氯,钙,镁,碳酸氢根,唯一值) VALUES('" & SqlText(yhm) & "','" & RqDTP.Value.ToString("yyyy-MM-dd") & "','" & SqlText(XmTB.Text) & "','" & SqlText(ZyhTB.Text) & "','" & SqlText(XbCB.Text) & "','" & SqlText(NlTB.Text) & "','" & SqlText(ChTB.Text) & "', '" & SqlText(TzTB.Text) & "',
'" & SqlText(ZlmsCB.Text) & "','" & SqlText(KnfsCB.Text) & "','" & SqlText(SjTB.Text) & "','" & SqlText(cxTB.Text) & "','" & SqlText(DwLB.Text) & "','" & SqlText(Jys4TB.Text) & "','" & SqlText(TgbTB.Text) & "','" & SqlText(CaclbTB.Text) & "',
'" & SqlText(XbTB.Text) & "','" & SqlText(HzhybTB.Text) & "','" & SqlText(QzhybTB.Text) & "','" & SqlText(txyTB.Text) & "','" & SqlText(CllTB.Text) & "','" & SqlText(HctTB.Text) & "','" & SqlText(MbxjlTB.Text) & "','" & SqlText(FjTB.Text) & "','" & SqlText(QjTB.Text) & "',
'" & SqlText(HbTB.Text) & "','" & SqlText(SjclTB.Text) & "','" & SqlText(LgfsTB.Text) & "','" & SqlText(LHhctTB.Text) & "','" & SqlText(SjzljlTB.Text) & "','" & SqlText(XlqCB.Text) & "','" & SqlText(XjflqCB.Text) & "','" & SqlText(EjmCB.Text) & "',
'" & SqlText(JcyTB.Text) & "','" & SqlText(Na09TB.Text) & "','" & SqlText(Na10TB.Text) & "','" & SqlText(Glu5TB.Text) & "','" & SqlText(Glu10TB.Text) & "','" & SqlText(Glu50TB.Text) & "','" & SqlText(K10TB.Text) & "','" & SqlText(K15TB.Text) & "',
'" & SqlText(TgTB.Text) & "','" & SqlText(CaclTB.Text) & "','" & SqlText(MgTB.Text) & "','" & SqlText(HTB.Text) & "','" & SqlText(MjsTB.Text) & "','" & SqlText(XjTB.Text) & "','" & SqlText(AlbTB.Text) & "','" & SqlText(ZlTB.Text) & "',
'" & SqlText(mGluTB.Text) & "','" & SqlText(mNaTB.Text) & "','" & SqlText(mKTB.Text) & "','" & SqlText(mClTB.Text) & "','" & SqlText(mCaTB.Text) & "','" & SqlText(mMgTB.Text) & "','" & SqlText(mHTB.Text) & "','" & SqlText(str) & "')"

        Dim dt As DataTable = DBOperate(SqlStr)
        ' Shows the success tip only when DBOperate returns a table, but the function returns True
        ' either way.
        If dt IsNot Nothing Then ShowSuccessTip("保存成功", 1000, True)
        Return True
    End Function

    Private Function SqlText(value As String) As String
        ' Doubles each single quote, so a'b is written as 'a''b' inside the SQL literal instead of
        ' ending it.
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Returns the form to a blank entry. It clears the inputs and derived boxes, resets XbCB to
    ''' its first item and the date to now, and hides PzffLB. It restores black text on the
    ''' m-prefixed boxes without clearing their text, and empties HC3TB so the next save gets a new
    ''' stamp.
    ''' </summary>
    Private Sub Fk()
        XmTB.Text = ""
        ZyhTB.Text = ""
        XbCB.SelectedIndex = 0
        NlTB.Text = ""
        ChTB.Text = ""
        TzTB.Text = ""
        RqDTP.Value = Now
        ZlmsCB.Text = ""
        KnfsCB.Text = ""
        SjTB.Text = ""
        cxTB.Text = ""
        PzffLB.Visible = False
        Jys4TB.Text = ""
        TgbTB.Text = ""
        CaclbTB.Text = ""
        XbTB.Text = ""
        HzhybTB.Text = ""
        QzhybTB.Text = ""
        txyTB.Text = ""
        CllTB.Text = ""
        HctTB.Text = ""
        HbTB.Text = ""
        SjclTB.Text = ""
        LgfsTB.Text = ""
        LHhctTB.Text = ""
        SjzljlTB.Text = ""
        XlqCB.Text = ""
        XjflqCB.Text = ""
        EjmCB.Text = ""
        MbxjlTB.Text = ""
        FjTB.Text = ""
        QjTB.Text = ""
        CB1.Checked = False
        JcyTB.Text = ""
        Na09TB.Text = ""
        Na10TB.Text = ""
        Glu5TB.Text = ""
        Glu10TB.Text = ""
        Glu50TB.Text = ""
        K10TB.Text = ""
        K15TB.Text = ""
        TgTB.Text = ""
        CaclTB.Text = ""
        MgTB.Text = ""
        HTB.Text = ""
        MjsTB.Text = ""
        XjTB.Text = ""
        AlbTB.Text = ""
        mGluTB.ForeColor = Color.Black
        mNaTB.ForeColor = Color.Black
        mClTB.ForeColor = Color.Black
        mKTB.ForeColor = Color.Black
        mCaTB.ForeColor = Color.Black
        mMgTB.ForeColor = Color.Black
        mHTB.ForeColor = Color.Black
        HC3TB.Text = ""
    End Sub

    ''' <summary>
    ''' Rebinds the five combo boxes to freshly fetched sources. Each DisplayMember names the column
    ''' that is shown, so the sources must expose 治疗模式, 抗凝方式 or 名称 respectively.
    ''' </summary>
    Private Sub SxButton_Click(sender As Object, e As EventArgs) Handles SxButton.Click
        ZlmsCB.DataSource = Zlms()
        ZlmsCB.DisplayMember = "治疗模式"

        KnfsCB.DataSource = Knfs()
        KnfsCB.DisplayMember = "抗凝方式"

        XlqCB.DataSource = Xlq()
        XlqCB.DisplayMember = "名称"

        XjflqCB.DataSource = Xjflq()
        XjflqCB.DisplayMember = "名称"

        EjmCB.DataSource = Ejm()
        EjmCB.DisplayMember = "名称"
    End Sub

End Class
