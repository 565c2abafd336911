' Loads a data-entry page whose combo boxes are filled from database lookup tables and whose
' ReoGrid is loaded from an embedded template. Whenever an input box changes, it recalculates a
' set of derived volumes, percentages and concentrations. All parsing goes through Val, so a blank
' or non-numeric box counts as 0. Every change handler ends in ZHY, which writes its results into
' output text boxes and colours the concentration boxes red when they fall outside fixed ranges.
' Some handlers call Xb first. ZHY depends on its own step order, because later formulas read back
' text that earlier steps wrote.
Partial Public Class 录入
    Inherits UIPage

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub 录入_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Now includes the current time of day as well as the date.
        RqDTP.Value = Now
        XbCB.SelectedIndex = 0
        ' YyTB's text is copied from a newly constructed 登录 instance, so it is whatever that new
        ' form holds at construction, not text typed into any other open instance.
        Dim fr As 登录 = New 登录
        YyTB.Text = fr.YyTB.Text

        ' Each DisplayMember must equal the column selected by the matching query, or the combo
        ' box cannot show that column.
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

        ' The Using block disposes the memory stream once Grid.Load has read the embedded
        ' template.
        Using ms As New System.IO.MemoryStream(My.Resources.DYtemplate)
            Grid.Load(ms, unvell.ReoGrid.IO.FileFormat.ReoGridFormat)
        End Using
    End Sub

    ''' <summary>
    ''' Each of the five lookup functions runs one fixed query through DBOperate and returns its
    ''' DataTable unchanged; the three 滤器 queries differ only in the 类别 value they match.
    ''' </summary>
    Function Zlms() As DataTable
        Dim strsql As String
        Dim dt As DataTable
        strsql = "SELECT 治疗模式  FROM 治疗模式"
        dt = DBOperate(strsql)
        Return dt
    End Function

    Function Knfs() As DataTable
        Dim strsql As String
        Dim dt As DataTable
        strsql = "SELECT 抗凝方式  FROM 抗凝方式"
        dt = DBOperate(strsql)
        Return dt
    End Function

    Function Xlq() As DataTable
        Dim strsql As String
        Dim dt As DataTable
        strsql = "SELECT 名称 FROM 滤器 where 类别 = '血滤器' "
        dt = DBOperate(strsql)
        Return dt
    End Function
    Function Xjflq() As DataTable
        Dim strsql As String
        Dim dt As DataTable
        strsql = "SELECT 名称 FROM 滤器 where 类别 = '血浆分离器' "
        dt = DBOperate(strsql)
        Return dt
    End Function

    Function Ejm() As DataTable
        Dim strsql As String
        Dim dt As DataTable
        strsql = "SELECT 名称 FROM 滤器 where 类别 = '二级膜' "
        dt = DBOperate(strsql)
        Return dt
    End Function

    ''' <summary>
    ''' Results are written as formatted text and later steps read them back through Val, so values
    ''' are rounded before reuse and the order of the steps matters.
    ''' </summary>
    Private Sub ZHY()

        mNaTB.Text = ""
        mGluTB.Text = ""
        HbTB.Text = "" 'Hb
        ' Fifteen input volumes are totalled; Val reads blank text as 0, so JcyTB 4000 and HTB 250
        ' with the rest empty give 4250.
        ZlTB.Text = Val(JcyTB.Text) + Val(Na09TB.Text) + Val(Na10TB.Text) + Val(Glu5TB.Text) + Val(Glu10TB.Text) + Val(Glu50TB.Text) + Val(K10TB.Text) + Val(K15TB.Text) + Val(TgTB.Text) + Val(CaclTB.Text) + Val(MgTB.Text) + Val(HTB.Text) + Val(MjsTB.Text) + Val(AlbTB.Text) + Val(XjTB.Text)
        Dim zl As Double

        ' zl is the divisor for every concentration below, and a zero total falls back to 1 so
        ' those formulas never divide by zero.
        If ZlTB.Text = 0 Then zl = 1 Else zl = ZlTB.Text
        ' HbTB is blanked when HTB is empty, when HzhybTB, QzhybTB and txyTB sum to 0, or when HTB
        ' equals the total, which would make the divisor ZlTB − HTB zero.
        If HTB.Text = "" Or (Val(HzhybTB.Text) + Val(QzhybTB.Text) + Val(txyTB.Text)) = 0 Or Val(ZlTB.Text) = Val(HTB.Text) Then
            HbTB.Text = ""
            SjclTB.Text = ""
        Else
            ' Example: those three boxes summing to 2000, HTB 250 and a total of 4250 give 2000 ×
            ' 250 / 4000 = 125, rounded to a whole number.
            HbTB.Text = Format(((Val(HzhybTB.Text) + Val(QzhybTB.Text) + Val(txyTB.Text)) * Val(HTB.Text)) / (Val(ZlTB.Text) - Val((HTB.Text))), "0")
            ' Continuing the example, CllTB 3000 minus HbTB 125, with the other three boxes blank,
            ' gives 2875.
            SjclTB.Text = Format((Val(CllTB.Text) - Val(HbTB.Text) - Val(Jys4TB.Text) - Val(TgbTB.Text) - Val(CaclbTB.Text)), "0")
        End If

        ' nlls keeps its default 0 when the branch below is skipped, and the test before SjzljlTB
        ' relies on that.
        Dim nlls As Double
        If XbTB.Text = "" Or (Val(HzhybTB.Text) + Val(QzhybTB.Text) + Val(txyTB.Text)) = 0 Or HctTB.Text = "" Then
            LgfsTB.Text = ""
            LHhctTB.Text = ""
        Else
            ' Example: XbTB 100 and HctTB 40 give 100 × 0.6 × 60 = 3600.
            nlls = Val(XbTB.Text) * (1 - Val(HctTB.Text) / 100) * 60
            ' With HzhybTB 2000, CllTB 1000, and QzhybTB and Jys4TB blank, this is 3000 / 3600 ×
            ' 100 = 83.3.
            LgfsTB.Text = Format(((Val(HzhybTB.Text) + Val(QzhybTB.Text) + Val(CllTB.Text)) / (nlls + Val(QzhybTB.Text) + Val(Jys4TB.Text))) * 100, "0.0")
            ' The same inputs give 2400 / (6000 − 2000 − 1000) × 100 = 80.0.
            LHhctTB.Text = Format(Val(XbTB.Text) * Val(HctTB.Text) / 100 * 60 / (Val(XbTB.Text) * 60 + Val(Jys4TB.Text) - Val(HzhybTB.Text) - Val(CllTB.Text)) * 100, "0.0")
        End If
        If TzTB.Text = "" Or (Val(HzhybTB.Text) + Val(QzhybTB.Text) + Val(txyTB.Text)) = 0 Or nlls = 0 Then
            SjzljlTB.Text = ""
        Else
            ' Continuing the example: (2000 + 1000) × 3600 / 3600 / TzTB 60 = 50.0.
            SjzljlTB.Text = Format(((Val(HzhybTB.Text) + Val(QzhybTB.Text) + Val(txyTB.Text) + Val(CllTB.Text)) * (nlls / (nlls + Val(QzhybTB.Text) + Val(Jys4TB.Text))) / (Val(TzTB.Text))), "0.0")
        End If


        ' This block reads LgfsTB and HbTB, so it must run after they are set; all four results
        ' divide by the same volume sum. When Jys4TB is blank the four boxes are emptied, and Val
        ' makes them add 0 further down.
        If Jys4TB.Text = "" Then
            mjysTB.Text = ""
            mjysCaTB.Text = ""
            mjysGluTB.Text = ""
            mjysClTB.Text = ""
        Else
            mjysTB.Text = Format(224.4134648078885 * Val(Jys4TB.Text) * (1 - Val(LgfsTB.Text) / 100) / 1000 / (((Val(HzhybTB.Text) + Val(txyTB.Text) + Val(HbTB.Text) + Val(TgbTB.Text) + Val(CaclbTB.Text) + Val(Jys4TB.Text) * (1 - Val(LgfsTB.Text) / 100)) / 1000)), "0.00")
            mjysGluTB.Text = Format(Val(TgbTB.Text) * 0.1 / 448.4 * 1000 / (((Val(HzhybTB.Text) + Val(txyTB.Text) + Val(HbTB.Text) + Val(TgbTB.Text) + Val(CaclbTB.Text) + Val(Jys4TB.Text) * (1 - Val(LgfsTB.Text) / 100)) / 1000)), "0.00")
            mjysCaTB.Text = Format(((Val(TgbTB.Text) * 0.1 / 448.4 + Val(CaclbTB.Text) * 0.05 / 147.02) * 1000 / (((Val(HzhybTB.Text) + Val(txyTB.Text) + Val(HbTB.Text) + Val(TgbTB.Text) + Val(CaclbTB.Text) + Val(Jys4TB.Text) * (1 - Val(LgfsTB.Text) / 100)) / 1000))), "0.00")
            mjysClTB.Text = Format(Val(CaclbTB.Text) * 0.05 * 2 / 147.02 * 1000 / (((Val(HzhybTB.Text) + Val(txyTB.Text) + Val(HbTB.Text) + Val(TgbTB.Text) + Val(CaclbTB.Text) + Val(Jys4TB.Text) * (1 - Val(LgfsTB.Text) / 100)) / 1000)), "0.00")
        End If

        ' Each term is a volume times a fixed factor, and the sum is multiplied by 1000 and
        ' divided by zl/1000, i.e. scaled by 1,000,000 / zl.
        mGluTB.Text = Format(((0.010601687388987566 * Val(JcyTB.Text) / 1000 + (Val(TgTB.Text) * 0.1) / 448.4 + Val(Glu5TB.Text) * 0.05 / 198.17 + Val(Glu10TB.Text) * 0.1 / 198.17 + Val(Glu50TB.Text) * 0.5 / 198.17) * 1000 / (zl / 1000)), "0.00")
        ' Adding the value read back from the formatted text means both parts are rounded to two
        ' decimals before summing.
        mGluTB.Text = Format(Val(mGluTB.Text) + Val(mjysGluTB.Text), "0.00")

        mNaTB.Text = Format((0.11304347826086956 * Val(JcyTB.Text) / 1000 + (Val(Na09TB.Text) * 0.009) / 58.44 + Val(Na10TB.Text) * 0.1 / 58.44 + Val(HTB.Text) * 0.05 / 84.01) * 1000 / (zl / 1000), "0.00")
        ' mjysTB is added here and again to mHTB below.
        mNaTB.Text = Format(Val(mNaTB.Text) + Val(mjysTB.Text), "0.00")

        ' mKTB and mMgTB receive no share from the Jys4TB block.
        mKTB.Text = Format((Val(K10TB.Text) * 0.1 / 74.55 + Val(K15TB.Text) * 0.15 / 74.55) * 1000 / (zl / 1000), "0.00")

        mClTB.Text = Format((0.11774647887323943 * Val(JcyTB.Text) / 1000 + Val(CaclTB.Text) * 0.05 * 2 / 147.02 + Val(Na09TB.Text) * 0.009 / 58.44 + Val(Na10TB.Text) * 0.1 / 58.44 + Val(K10TB.Text) * 0.1 / 74.55 + Val(K15TB.Text) * 0.15 / 74.55) * 1000 / (zl / 1000), "0.00")
        mClTB.Text = Format(Val(mClTB.Text) + Val(mjysClTB.Text), "0.00")

        mCaTB.Text = Format(((0.0015975 * Val(JcyTB.Text) / 1000 + Val(TgTB.Text) * 0.1 / 448.4 + Val(CaclTB.Text) * 0.05 / 147.02) * 1000 / (zl / 1000)), "0.00")
        mCaTB.Text = Format(Val(mCaTB.Text) + Val(mjysCaTB.Text), "0.00")

        mMgTB.Text = Format((0.0007983539094650206 * Val(JcyTB.Text) / 1000 + Val(MgTB.Text) * 0.25 / 246.48) * 1000 / (zl / 1000), "0.00")

        mHTB.Text = Format(Val(HTB.Text) * 0.05 / 84.01 * 1000 / (zl / 1000), "0.00")
        mHTB.Text = Format(Val(mHTB.Text) + Val(mjysTB.Text), "0.00")

        ' The range checks include both ends, so 5.5 and 11.1 stay black; mKTB below is checked
        ' only against an upper limit of 4.
        If Val(mGluTB.Text) < 5.5 Or Val(mGluTB.Text) > 11.1 Then
            mGluTB.ForeColor = Color.Red
        Else
            mGluTB.ForeColor = Color.Black
        End If
        If Val(mNaTB.Text) < 135 Or Val(mNaTB.Text) > 145 Then
            mNaTB.ForeColor = Color.Red
        Else
            mNaTB.ForeColor = Color.Black
        End If
        If Val(mClTB.Text) < 100 Or Val(mClTB.Text) > 115 Then
            mClTB.ForeColor = Color.Red
        Else
            mClTB.ForeColor = Color.Black
        End If
        If Val(mKTB.Text) > 4 Then
            mKTB.ForeColor = Color.Red
        Else
            mKTB.ForeColor = Color.Black
        End If
        If Val(mCaTB.Text) < 1.25 Or Val(mCaTB.Text) > 1.75 Then
            mCaTB.ForeColor = Color.Red
        Else
            mCaTB.ForeColor = Color.Black
        End If
        If Val(mMgTB.Text) < 0.25 Or Val(mMgTB.Text) > 0.75 Then
            mMgTB.ForeColor = Color.Red
        Else
            mMgTB.ForeColor = Color.Black
        End If
        If Val(mHTB.Text) < 30 Or Val(mHTB.Text) > 40 Then
            mHTB.ForeColor = Color.Red
        Else
            mHTB.ForeColor = Color.Black
        End If


    End Sub

    ''' <summary>
    ''' HzhybTB, QzhybTB, txyTB and CllTB are also listed in the next handler, so a change in any of
    ''' them runs both handlers and ZHY runs twice.
    ''' </summary>
    Private Sub HctTB_TextChanged(sender As Object, e As EventArgs) Handles HctTB.TextChanged, TzTB.TextChanged, txyTB.TextChanged, HzhybTB.TextChanged, QzhybTB.TextChanged, CllTB.TextChanged
        Xb()
        ZHY()
    End Sub


    Private Sub JcyTB_TextChanged(sender As Object, e As EventArgs) Handles JcyTB.TextChanged, TgTB.TextChanged, Na09TB.TextChanged, Na10TB.TextChanged, Glu5TB.TextChanged, Glu10TB.TextChanged, Glu50TB.TextChanged, K10TB.TextChanged, K15TB.TextChanged, CaclTB.TextChanged, TgbTB.TextChanged, CaclbTB.TextChanged, MjsTB.TextChanged, AlbTB.TextChanged, XjTB.TextChanged, Jys4TB.TextChanged, HzhybTB.TextChanged, txyTB.TextChanged, QzhybTB.TextChanged, CllTB.TextChanged, MgTB.TextChanged, HTB.TextChanged
        ZHY()

    End Sub

    Private Sub CB1_ValueChanged(sender As Object, value As Boolean) Handles CB1.ValueChanged
        If CB1.Checked Then
            ' Setting Text raises TextChanged on JcyTB and HTB when the value differs, which
            ' already runs ZHY; the call at the end also covers the case where neither text
            ' changed.
            JcyTB.Text = 4000
            ' Only the exact KnfsCB text "4%枸橼酸钠+钙" clears HTB; any other text sets it to 250.
            If KnfsCB.Text <> "4%枸橼酸钠+钙" Then
                HTB.Text = 250
            Else
                HTB.Text = ""
            End If

        Else
            JcyTB.Text = ""
            HTB.Text = ""
        End If

        ZHY()
    End Sub

    Private Sub XbTB_TextChanged(sender As Object, e As EventArgs) Handles XbTB.TextChanged
        Xb()

        ZHY()


    End Sub

    ''' <summary>
    ''' CaRB1 and CaRB2 share this handler, which calls Xb before ZHY in the same order as the XbTB
    ''' handler.
    ''' </summary>
    Private Sub CaRB1_ValueChanged(sender As Object, value As Boolean) Handles CaRB1.ValueChanged, CaRB2.ValueChanged
        Xb()

        ZHY()
    End Sub
End Class
