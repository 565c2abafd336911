Partial Class 录入
    Inherits UIPage

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.Grid = New unvell.ReoGrid.ReoGridControl()
        Me.CB = New Sunny.UI.UICheckBox()
        Me.YyTB = New Sunny.UI.UITextBox()
        Me.HC3TB = New Sunny.UI.UITextBox()
        Me.XmTB = New Sunny.UI.UITextBox()
        Me.ZyhTB = New Sunny.UI.UITextBox()
        Me.XbCB = New Sunny.UI.UIComboBox()
        Me.ChTB = New Sunny.UI.UITextBox()
        Me.NlTB = New Sunny.UI.UITextBox()
        Me.XMLabel = New Sunny.UI.UILabel()
        Me.ZyhLabel = New Sunny.UI.UILabel()
        Me.XbLabel = New Sunny.UI.UILabel()
        Me.NlLabel = New Sunny.UI.UILabel()
        Me.ChLabel = New Sunny.UI.UILabel()
        Me.RqDTP = New Sunny.UI.UIDatePicker()
        Me.UiGroupBox3 = New Sunny.UI.UIGroupBox()
        Me.TzTB = New Sunny.UI.UITextBox()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PzffLB = New Sunny.UI.UILabel()
        Me.DwLB = New Sunny.UI.UILabel()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiGroupBox2 = New Sunny.UI.UIGroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.EjmCB = New Sunny.UI.UIComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.XjflqCB = New Sunny.UI.UIComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.XlqCB = New Sunny.UI.UIComboBox()
        Me.MbxjlTB = New Sunny.UI.UITextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.FjTB = New Sunny.UI.UITextBox()
        Me.QjTB = New Sunny.UI.UITextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LgfsTB = New Sunny.UI.UITextBox()
        Me.SjzljlTB = New Sunny.UI.UITextBox()
        Me.LHhctTB = New Sunny.UI.UITextBox()
        Me.HbTB = New Sunny.UI.UITextBox()
        Me.SjclTB = New Sunny.UI.UITextBox()
        Me.HctTB = New Sunny.UI.UITextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.QzhybTB = New Sunny.UI.UITextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.HzhybTB = New Sunny.UI.UITextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txyTB = New Sunny.UI.UITextBox()
        Me.HzhybLB = New System.Windows.Forms.Label()
        Me.CllTB = New Sunny.UI.UITextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.XbTB = New Sunny.UI.UITextBox()
        Me.CaRB2 = New Sunny.UI.UIRadioButton()
        Me.CaRB1 = New Sunny.UI.UIRadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CaclbTB = New Sunny.UI.UITextBox()
        Me.TgbTB = New Sunny.UI.UITextBox()
        Me.Jys4TB = New Sunny.UI.UITextBox()
        Me.UiGroupBox4 = New Sunny.UI.UIGroupBox()
        Me.UiGroupBox5 = New Sunny.UI.UIGroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.mjysClTB = New Sunny.UI.UITextBox()
        Me.mjysTB = New Sunny.UI.UITextBox()
        Me.mjysGluTB = New Sunny.UI.UITextBox()
        Me.mjysCaTB = New Sunny.UI.UITextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.AlbTB = New Sunny.UI.UITextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.XjTB = New Sunny.UI.UITextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.mHTB = New Sunny.UI.UITextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.mClTB = New Sunny.UI.UITextBox()
        Me.ZlTB = New Sunny.UI.UITextBox()
        Me.mCaTB = New Sunny.UI.UITextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.mMgTB = New Sunny.UI.UITextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.mNaTB = New Sunny.UI.UITextBox()
        Me.CB1 = New Sunny.UI.UICheckBox()
        Me.mKTB = New Sunny.UI.UITextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.mGluTB = New Sunny.UI.UITextBox()
        Me.K15TB = New Sunny.UI.UITextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.MjsTB = New Sunny.UI.UITextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.CaclTB = New Sunny.UI.UITextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.HTB = New Sunny.UI.UITextBox()
        Me.K10TB = New Sunny.UI.UITextBox()
        Me.Na10TB = New Sunny.UI.UITextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Glu10TB = New Sunny.UI.UITextBox()
        Me.TgTB = New Sunny.UI.UITextBox()
        Me.Glu50TB = New Sunny.UI.UITextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.MgTB = New Sunny.UI.UITextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Na09TB = New Sunny.UI.UITextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Glu5TB = New Sunny.UI.UITextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.JcyTB = New Sunny.UI.UITextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.DyButton = New Sunny.UI.UIButton()
        Me.BcButton = New Sunny.UI.UIButton()
        Me.ZlmsCB = New Sunny.UI.UIComboBox()
        Me.KnfsCB = New Sunny.UI.UIComboBox()
        Me.UiGroupBox6 = New Sunny.UI.UIGroupBox()
        Me.cxTB = New Sunny.UI.UITextBox()
        Me.SjTB = New Sunny.UI.UITextBox()
        Me.UiLabel8 = New Sunny.UI.UILabel()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.SxButton = New Sunny.UI.UIButton()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.SybLB = New Sunny.UI.UILabel()
        Me.UiGroupBox3.SuspendLayout()
        Me.UiGroupBox2.SuspendLayout()
        Me.UiGroupBox4.SuspendLayout()
        Me.UiGroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.UiGroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Grid
        '
        Me.Grid.BackColor = System.Drawing.Color.White
        Me.Grid.ColumnHeaderContextMenuStrip = Nothing
        Me.Grid.LeadHeaderContextMenuStrip = Nothing
        Me.Grid.Location = New System.Drawing.Point(301, 33)
        Me.Grid.Name = "Grid"
        Me.Grid.RowHeaderContextMenuStrip = Nothing
        Me.Grid.Script = Nothing
        Me.Grid.SheetTabContextMenuStrip = Nothing
        Me.Grid.SheetTabNewButtonVisible = True
        Me.Grid.SheetTabVisible = True
        Me.Grid.SheetTabWidth = 60
        Me.Grid.ShowScrollEndSpacing = True
        Me.Grid.Size = New System.Drawing.Size(126, 27)
        Me.Grid.TabIndex = 325
        Me.Grid.Text = "ReoGridControl1"
        '
        'CB
        '
        Me.CB.Checked = True
        Me.CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CB.Location = New System.Drawing.Point(117, 38)
        Me.CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CB.Name = "CB"
        Me.CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CB.Size = New System.Drawing.Size(19, 18)
        Me.CB.TabIndex = 383
        '
        'YyTB
        '
        Me.YyTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.YyTB.FillColor = System.Drawing.Color.White
        Me.YyTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.YyTB.Location = New System.Drawing.Point(143, 33)
        Me.YyTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.YyTB.Maximum = 2.147483647E+09R
        Me.YyTB.Minimum = -2.147483648E+09R
        Me.YyTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.YyTB.Name = "YyTB"
        Me.YyTB.Padding = New System.Windows.Forms.Padding(5)
        Me.YyTB.Size = New System.Drawing.Size(131, 29)
        Me.YyTB.TabIndex = 373
        Me.YyTB.Watermark = "医院名称"
        '
        'HC3TB
        '
        Me.HC3TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HC3TB.FillColor = System.Drawing.Color.White
        Me.HC3TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HC3TB.Location = New System.Drawing.Point(17, 35)
        Me.HC3TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HC3TB.Maximum = 2.147483647E+09R
        Me.HC3TB.Minimum = -2.147483648E+09R
        Me.HC3TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HC3TB.Name = "HC3TB"
        Me.HC3TB.Padding = New System.Windows.Forms.Padding(5)
        Me.HC3TB.Size = New System.Drawing.Size(88, 29)
        Me.HC3TB.TabIndex = 372
        Me.HC3TB.Watermark = "唯一值"
        '
        'XmTB
        '
        Me.XmTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.XmTB.FillColor = System.Drawing.Color.White
        Me.XmTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XmTB.Location = New System.Drawing.Point(59, 33)
        Me.XmTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XmTB.Maximum = 2.147483647E+09R
        Me.XmTB.Minimum = -2.147483648E+09R
        Me.XmTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.XmTB.Name = "XmTB"
        Me.XmTB.Padding = New System.Windows.Forms.Padding(5)
        Me.XmTB.Size = New System.Drawing.Size(76, 29)
        Me.XmTB.TabIndex = 300
        Me.XmTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ZyhTB
        '
        Me.ZyhTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZyhTB.FillColor = System.Drawing.Color.White
        Me.ZyhTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZyhTB.Location = New System.Drawing.Point(203, 33)
        Me.ZyhTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZyhTB.Maximum = 2.147483647E+09R
        Me.ZyhTB.Minimum = -2.147483648E+09R
        Me.ZyhTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZyhTB.Name = "ZyhTB"
        Me.ZyhTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZyhTB.Size = New System.Drawing.Size(75, 29)
        Me.ZyhTB.TabIndex = 302
        Me.ZyhTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'XbCB
        '
        Me.XbCB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.XbCB.FillColor = System.Drawing.Color.White
        Me.XbCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XbCB.Items.AddRange(New Object() {"男", "女"})
        Me.XbCB.Location = New System.Drawing.Point(331, 33)
        Me.XbCB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XbCB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.XbCB.Name = "XbCB"
        Me.XbCB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.XbCB.Size = New System.Drawing.Size(63, 29)
        Me.XbCB.TabIndex = 308
        Me.XbCB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChTB
        '
        Me.ChTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ChTB.FillColor = System.Drawing.Color.White
        Me.ChTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ChTB.Location = New System.Drawing.Point(548, 33)
        Me.ChTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ChTB.Maximum = 2.147483647E+09R
        Me.ChTB.Minimum = -2.147483648E+09R
        Me.ChTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ChTB.Name = "ChTB"
        Me.ChTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ChTB.Size = New System.Drawing.Size(48, 29)
        Me.ChTB.TabIndex = 304
        Me.ChTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'NlTB
        '
        Me.NlTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NlTB.FillColor = System.Drawing.Color.White
        Me.NlTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NlTB.Location = New System.Drawing.Point(447, 33)
        Me.NlTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NlTB.Maximum = 2.147483647E+09R
        Me.NlTB.Minimum = -2.147483648E+09R
        Me.NlTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.NlTB.Name = "NlTB"
        Me.NlTB.Padding = New System.Windows.Forms.Padding(5)
        Me.NlTB.Size = New System.Drawing.Size(48, 29)
        Me.NlTB.TabIndex = 303
        Me.NlTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'XMLabel
        '
        Me.XMLabel.AutoSize = True
        Me.XMLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XMLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.XMLabel.Location = New System.Drawing.Point(9, 37)
        Me.XMLabel.Name = "XMLabel"
        Me.XMLabel.Size = New System.Drawing.Size(58, 21)
        Me.XMLabel.TabIndex = 299
        Me.XMLabel.Text = "姓名："
        Me.XMLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZyhLabel
        '
        Me.ZyhLabel.AutoSize = True
        Me.ZyhLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZyhLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ZyhLabel.Location = New System.Drawing.Point(137, 37)
        Me.ZyhLabel.Name = "ZyhLabel"
        Me.ZyhLabel.Size = New System.Drawing.Size(74, 21)
        Me.ZyhLabel.TabIndex = 301
        Me.ZyhLabel.Text = "住院号："
        Me.ZyhLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XbLabel
        '
        Me.XbLabel.AutoSize = True
        Me.XbLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XbLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.XbLabel.Location = New System.Drawing.Point(281, 37)
        Me.XbLabel.Name = "XbLabel"
        Me.XbLabel.Size = New System.Drawing.Size(58, 21)
        Me.XbLabel.TabIndex = 305
        Me.XbLabel.Text = "性别："
        Me.XbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NlLabel
        '
        Me.NlLabel.AutoSize = True
        Me.NlLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NlLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NlLabel.Location = New System.Drawing.Point(397, 37)
        Me.NlLabel.Name = "NlLabel"
        Me.NlLabel.Size = New System.Drawing.Size(58, 21)
        Me.NlLabel.TabIndex = 306
        Me.NlLabel.Text = "年龄："
        Me.NlLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChLabel
        '
        Me.ChLabel.AutoSize = True
        Me.ChLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ChLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ChLabel.Location = New System.Drawing.Point(498, 37)
        Me.ChLabel.Name = "ChLabel"
        Me.ChLabel.Size = New System.Drawing.Size(58, 21)
        Me.ChLabel.TabIndex = 307
        Me.ChLabel.Text = "床号："
        Me.ChLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RqDTP
        '
        Me.RqDTP.FillColor = System.Drawing.Color.White
        Me.RqDTP.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RqDTP.Location = New System.Drawing.Point(791, 33)
        Me.RqDTP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RqDTP.MaxLength = 10
        Me.RqDTP.MinimumSize = New System.Drawing.Size(63, 0)
        Me.RqDTP.Name = "RqDTP"
        Me.RqDTP.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.RqDTP.Size = New System.Drawing.Size(116, 29)
        Me.RqDTP.SymbolDropDown = 61555
        Me.RqDTP.SymbolNormal = 61555
        Me.RqDTP.TabIndex = 326
        Me.RqDTP.Text = "2021-01-10"
        Me.RqDTP.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.RqDTP.Value = New Date(2021, 1, 10, 16, 38, 51, 823)
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Controls.Add(Me.TzTB)
        Me.UiGroupBox3.Controls.Add(Me.RqDTP)
        Me.UiGroupBox3.Controls.Add(Me.UiLabel3)
        Me.UiGroupBox3.Controls.Add(Me.XmTB)
        Me.UiGroupBox3.Controls.Add(Me.ZyhTB)
        Me.UiGroupBox3.Controls.Add(Me.XbCB)
        Me.UiGroupBox3.Controls.Add(Me.ChTB)
        Me.UiGroupBox3.Controls.Add(Me.NlTB)
        Me.UiGroupBox3.Controls.Add(Me.XMLabel)
        Me.UiGroupBox3.Controls.Add(Me.ZyhLabel)
        Me.UiGroupBox3.Controls.Add(Me.XbLabel)
        Me.UiGroupBox3.Controls.Add(Me.NlLabel)
        Me.UiGroupBox3.Controls.Add(Me.ChLabel)
        Me.UiGroupBox3.Controls.Add(Me.Label3)
        Me.UiGroupBox3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox3.Location = New System.Drawing.Point(10, 12)
        Me.UiGroupBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox3.Size = New System.Drawing.Size(928, 72)
        Me.UiGroupBox3.TabIndex = 370
        Me.UiGroupBox3.Text = "基本信息"
        '
        'TzTB
        '
        Me.TzTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TzTB.FillColor = System.Drawing.Color.White
        Me.TzTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TzTB.Location = New System.Drawing.Point(648, 33)
        Me.TzTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TzTB.Maximum = 2.147483647E+09R
        Me.TzTB.Minimum = -2.147483648E+09R
        Me.TzTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TzTB.Name = "TzTB"
        Me.TzTB.Padding = New System.Windows.Forms.Padding(5)
        Me.TzTB.Size = New System.Drawing.Size(48, 29)
        Me.TzTB.TabIndex = 304
        Me.TzTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel3
        '
        Me.UiLabel3.AutoSize = True
        Me.UiLabel3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiLabel3.Location = New System.Drawing.Point(708, 37)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel3.TabIndex = 327
        Me.UiLabel3.Text = "治疗日期："
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(598, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 21)
        Me.Label3.TabIndex = 434
        Me.Label3.Text = "体重："
        '
        'PzffLB
        '
        Me.PzffLB.AutoSize = True
        Me.PzffLB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.PzffLB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PzffLB.Location = New System.Drawing.Point(335, 26)
        Me.PzffLB.Name = "PzffLB"
        Me.PzffLB.Size = New System.Drawing.Size(90, 21)
        Me.PzffLB.Style = Sunny.UI.UIStyle.Red
        Me.PzffLB.StyleCustomMode = True
        Me.PzffLB.TabIndex = 440
        Me.PzffLB.Text = "配制方法："
        Me.PzffLB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PzffLB.Visible = False
        '
        'DwLB
        '
        Me.DwLB.AutoSize = True
        Me.DwLB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DwLB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DwLB.Location = New System.Drawing.Point(526, 58)
        Me.DwLB.Name = "DwLB"
        Me.DwLB.Size = New System.Drawing.Size(39, 21)
        Me.DwLB.TabIndex = 457
        Me.DwLB.Text = "U/h"
        Me.DwLB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel2
        '
        Me.UiLabel2.AutoSize = True
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiLabel2.Location = New System.Drawing.Point(432, 58)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(42, 21)
        Me.UiLabel2.TabIndex = 456
        Me.UiLabel2.Text = "持续"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiLabel1.Location = New System.Drawing.Point(335, 58)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(42, 21)
        Me.UiLabel1.TabIndex = 327
        Me.UiLabel1.Text = "首剂"
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Controls.Add(Me.Label27)
        Me.UiGroupBox2.Controls.Add(Me.EjmCB)
        Me.UiGroupBox2.Controls.Add(Me.Label12)
        Me.UiGroupBox2.Controls.Add(Me.XjflqCB)
        Me.UiGroupBox2.Controls.Add(Me.Label5)
        Me.UiGroupBox2.Controls.Add(Me.XlqCB)
        Me.UiGroupBox2.Controls.Add(Me.MbxjlTB)
        Me.UiGroupBox2.Controls.Add(Me.Label31)
        Me.UiGroupBox2.Controls.Add(Me.FjTB)
        Me.UiGroupBox2.Controls.Add(Me.QjTB)
        Me.UiGroupBox2.Controls.Add(Me.Label28)
        Me.UiGroupBox2.Controls.Add(Me.Label29)
        Me.UiGroupBox2.Controls.Add(Me.Label2)
        Me.UiGroupBox2.Controls.Add(Me.Label7)
        Me.UiGroupBox2.Controls.Add(Me.Label9)
        Me.UiGroupBox2.Controls.Add(Me.Label10)
        Me.UiGroupBox2.Controls.Add(Me.Label11)
        Me.UiGroupBox2.Controls.Add(Me.LgfsTB)
        Me.UiGroupBox2.Controls.Add(Me.SjzljlTB)
        Me.UiGroupBox2.Controls.Add(Me.LHhctTB)
        Me.UiGroupBox2.Controls.Add(Me.HbTB)
        Me.UiGroupBox2.Controls.Add(Me.SjclTB)
        Me.UiGroupBox2.Controls.Add(Me.HctTB)
        Me.UiGroupBox2.Controls.Add(Me.Label54)
        Me.UiGroupBox2.Controls.Add(Me.QzhybTB)
        Me.UiGroupBox2.Controls.Add(Me.Label46)
        Me.UiGroupBox2.Controls.Add(Me.HzhybTB)
        Me.UiGroupBox2.Controls.Add(Me.Label50)
        Me.UiGroupBox2.Controls.Add(Me.txyTB)
        Me.UiGroupBox2.Controls.Add(Me.HzhybLB)
        Me.UiGroupBox2.Controls.Add(Me.CllTB)
        Me.UiGroupBox2.Controls.Add(Me.Label45)
        Me.UiGroupBox2.Controls.Add(Me.Label6)
        Me.UiGroupBox2.Controls.Add(Me.XbTB)
        Me.UiGroupBox2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox2.Location = New System.Drawing.Point(10, 156)
        Me.UiGroupBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox2.Size = New System.Drawing.Size(928, 156)
        Me.UiGroupBox2.TabIndex = 433
        Me.UiGroupBox2.Text = "参数及计算结果"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(803, 93)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 21)
        Me.Label27.TabIndex = 495
        Me.Label27.Text = "二级膜"
        '
        'EjmCB
        '
        Me.EjmCB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.EjmCB.FillColor = System.Drawing.Color.White
        Me.EjmCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.EjmCB.Items.AddRange(New Object() {"男", "女"})
        Me.EjmCB.Location = New System.Drawing.Point(775, 119)
        Me.EjmCB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.EjmCB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.EjmCB.Name = "EjmCB"
        Me.EjmCB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.EjmCB.Size = New System.Drawing.Size(132, 29)
        Me.EjmCB.TabIndex = 493
        Me.EjmCB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(659, 93)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 21)
        Me.Label12.TabIndex = 494
        Me.Label12.Text = "血浆分离器"
        '
        'XjflqCB
        '
        Me.XjflqCB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.XjflqCB.FillColor = System.Drawing.Color.White
        Me.XjflqCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XjflqCB.Items.AddRange(New Object() {"男", "女"})
        Me.XjflqCB.Location = New System.Drawing.Point(645, 119)
        Me.XjflqCB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XjflqCB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.XjflqCB.Name = "XjflqCB"
        Me.XjflqCB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.XjflqCB.Size = New System.Drawing.Size(116, 29)
        Me.XjflqCB.TabIndex = 492
        Me.XjflqCB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(544, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 21)
        Me.Label5.TabIndex = 491
        Me.Label5.Text = "血滤器"
        '
        'XlqCB
        '
        Me.XlqCB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.XlqCB.FillColor = System.Drawing.Color.White
        Me.XlqCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XlqCB.Items.AddRange(New Object() {"男", "女"})
        Me.XlqCB.Location = New System.Drawing.Point(515, 119)
        Me.XlqCB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XlqCB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.XlqCB.Name = "XlqCB"
        Me.XlqCB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.XlqCB.Size = New System.Drawing.Size(116, 29)
        Me.XlqCB.TabIndex = 490
        Me.XlqCB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MbxjlTB
        '
        Me.MbxjlTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MbxjlTB.FillColor = System.Drawing.Color.White
        Me.MbxjlTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.MbxjlTB.Location = New System.Drawing.Point(615, 58)
        Me.MbxjlTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MbxjlTB.Maximum = 2.147483647E+09R
        Me.MbxjlTB.Minimum = -2.147483648E+09R
        Me.MbxjlTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.MbxjlTB.Name = "MbxjlTB"
        Me.MbxjlTB.Padding = New System.Windows.Forms.Padding(5)
        Me.MbxjlTB.Size = New System.Drawing.Size(75, 29)
        Me.MbxjlTB.TabIndex = 488
        Me.MbxjlTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(607, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(90, 21)
        Me.Label31.TabIndex = 489
        Me.Label31.Text = "目标血浆量"
        '
        'FjTB
        '
        Me.FjTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FjTB.FillColor = System.Drawing.Color.White
        Me.FjTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FjTB.Location = New System.Drawing.Point(716, 58)
        Me.FjTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FjTB.Maximum = 2.147483647E+09R
        Me.FjTB.Minimum = -2.147483648E+09R
        Me.FjTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FjTB.Name = "FjTB"
        Me.FjTB.Padding = New System.Windows.Forms.Padding(5)
        Me.FjTB.Size = New System.Drawing.Size(75, 29)
        Me.FjTB.TabIndex = 470
        Me.FjTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'QjTB
        '
        Me.QjTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.QjTB.FillColor = System.Drawing.Color.White
        Me.QjTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.QjTB.Location = New System.Drawing.Point(816, 58)
        Me.QjTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.QjTB.Maximum = 2.147483647E+09R
        Me.QjTB.Minimum = -2.147483648E+09R
        Me.QjTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.QjTB.Name = "QjTB"
        Me.QjTB.Padding = New System.Windows.Forms.Padding(5)
        Me.QjTB.Size = New System.Drawing.Size(75, 29)
        Me.QjTB.TabIndex = 471
        Me.QjTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(732, 32)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(42, 21)
        Me.Label28.TabIndex = 473
        Me.Label28.Text = "分浆"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(832, 32)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(42, 21)
        Me.Label29.TabIndex = 472
        Me.Label29.Text = "弃浆"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(114, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 21)
        Me.Label2.TabIndex = 463
        Me.Label2.Text = "实际超滤"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 91)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 21)
        Me.Label7.TabIndex = 462
        Me.Label7.Text = "碳酸氢钠"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(215, 91)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 21)
        Me.Label9.TabIndex = 459
        Me.Label9.Text = "滤过分数"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(315, 91)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 21)
        Me.Label10.TabIndex = 460
        Me.Label10.Text = "滤后HCT"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(415, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 21)
        Me.Label11.TabIndex = 457
        Me.Label11.Text = "治疗剂量"
        '
        'LgfsTB
        '
        Me.LgfsTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LgfsTB.FillColor = System.Drawing.Color.White
        Me.LgfsTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.LgfsTB.Location = New System.Drawing.Point(215, 119)
        Me.LgfsTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LgfsTB.Maximum = 2.147483647E+09R
        Me.LgfsTB.Minimum = -2.147483648E+09R
        Me.LgfsTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.LgfsTB.Name = "LgfsTB"
        Me.LgfsTB.Padding = New System.Windows.Forms.Padding(5)
        Me.LgfsTB.ReadOnly = True
        Me.LgfsTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.LgfsTB.Size = New System.Drawing.Size(75, 29)
        Me.LgfsTB.Style = Sunny.UI.UIStyle.Gray
        Me.LgfsTB.StyleCustomMode = True
        Me.LgfsTB.TabIndex = 449
        Me.LgfsTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'SjzljlTB
        '
        Me.SjzljlTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SjzljlTB.FillColor = System.Drawing.Color.White
        Me.SjzljlTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.SjzljlTB.Location = New System.Drawing.Point(415, 119)
        Me.SjzljlTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SjzljlTB.Maximum = 2.147483647E+09R
        Me.SjzljlTB.Minimum = -2.147483648E+09R
        Me.SjzljlTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.SjzljlTB.Name = "SjzljlTB"
        Me.SjzljlTB.Padding = New System.Windows.Forms.Padding(5)
        Me.SjzljlTB.ReadOnly = True
        Me.SjzljlTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.SjzljlTB.Size = New System.Drawing.Size(75, 29)
        Me.SjzljlTB.Style = Sunny.UI.UIStyle.Gray
        Me.SjzljlTB.StyleCustomMode = True
        Me.SjzljlTB.TabIndex = 451
        Me.SjzljlTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'LHhctTB
        '
        Me.LHhctTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LHhctTB.FillColor = System.Drawing.Color.White
        Me.LHhctTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.LHhctTB.Location = New System.Drawing.Point(315, 119)
        Me.LHhctTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LHhctTB.Maximum = 2.147483647E+09R
        Me.LHhctTB.Minimum = -2.147483648E+09R
        Me.LHhctTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.LHhctTB.Name = "LHhctTB"
        Me.LHhctTB.Padding = New System.Windows.Forms.Padding(5)
        Me.LHhctTB.ReadOnly = True
        Me.LHhctTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.LHhctTB.Size = New System.Drawing.Size(75, 29)
        Me.LHhctTB.Style = Sunny.UI.UIStyle.Gray
        Me.LHhctTB.StyleCustomMode = True
        Me.LHhctTB.TabIndex = 452
        Me.LHhctTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'HbTB
        '
        Me.HbTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HbTB.FillColor = System.Drawing.Color.White
        Me.HbTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HbTB.Location = New System.Drawing.Point(15, 119)
        Me.HbTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HbTB.Maximum = 2.147483647E+09R
        Me.HbTB.Minimum = -2.147483648E+09R
        Me.HbTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HbTB.Name = "HbTB"
        Me.HbTB.Padding = New System.Windows.Forms.Padding(5)
        Me.HbTB.ReadOnly = True
        Me.HbTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HbTB.Size = New System.Drawing.Size(75, 29)
        Me.HbTB.Style = Sunny.UI.UIStyle.Gray
        Me.HbTB.StyleCustomMode = True
        Me.HbTB.TabIndex = 454
        Me.HbTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'SjclTB
        '
        Me.SjclTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SjclTB.FillColor = System.Drawing.Color.White
        Me.SjclTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.SjclTB.Location = New System.Drawing.Point(114, 119)
        Me.SjclTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SjclTB.Maximum = 2.147483647E+09R
        Me.SjclTB.Minimum = -2.147483648E+09R
        Me.SjclTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.SjclTB.Name = "SjclTB"
        Me.SjclTB.Padding = New System.Windows.Forms.Padding(5)
        Me.SjclTB.ReadOnly = True
        Me.SjclTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.SjclTB.Size = New System.Drawing.Size(75, 29)
        Me.SjclTB.Style = Sunny.UI.UIStyle.Gray
        Me.SjclTB.StyleCustomMode = True
        Me.SjclTB.TabIndex = 455
        Me.SjclTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'HctTB
        '
        Me.HctTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HctTB.FillColor = System.Drawing.Color.White
        Me.HctTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HctTB.Location = New System.Drawing.Point(515, 58)
        Me.HctTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HctTB.Maximum = 2.147483647E+09R
        Me.HctTB.Minimum = -2.147483648E+09R
        Me.HctTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HctTB.Name = "HctTB"
        Me.HctTB.Padding = New System.Windows.Forms.Padding(5)
        Me.HctTB.Size = New System.Drawing.Size(75, 29)
        Me.HctTB.TabIndex = 304
        Me.HctTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(323, 32)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(58, 21)
        Me.Label54.TabIndex = 447
        Me.Label54.Text = "透析液"
        '
        'QzhybTB
        '
        Me.QzhybTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.QzhybTB.FillColor = System.Drawing.Color.White
        Me.QzhybTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.QzhybTB.Location = New System.Drawing.Point(215, 58)
        Me.QzhybTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.QzhybTB.Maximum = 2.147483647E+09R
        Me.QzhybTB.Minimum = -2.147483648E+09R
        Me.QzhybTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.QzhybTB.Name = "QzhybTB"
        Me.QzhybTB.Padding = New System.Windows.Forms.Padding(5)
        Me.QzhybTB.Size = New System.Drawing.Size(75, 29)
        Me.QzhybTB.TabIndex = 304
        Me.QzhybTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(32, 32)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(42, 21)
        Me.Label46.TabIndex = 434
        Me.Label46.Text = "血泵"
        '
        'HzhybTB
        '
        Me.HzhybTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HzhybTB.FillColor = System.Drawing.Color.White
        Me.HzhybTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HzhybTB.Location = New System.Drawing.Point(115, 58)
        Me.HzhybTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HzhybTB.Maximum = 2.147483647E+09R
        Me.HzhybTB.Minimum = -2.147483648E+09R
        Me.HzhybTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HzhybTB.Name = "HzhybTB"
        Me.HzhybTB.Padding = New System.Windows.Forms.Padding(5)
        Me.HzhybTB.Size = New System.Drawing.Size(75, 29)
        Me.HzhybTB.TabIndex = 304
        Me.HzhybTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(222, 32)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(58, 21)
        Me.Label50.TabIndex = 446
        Me.Label50.Text = "前置换"
        '
        'txyTB
        '
        Me.txyTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txyTB.FillColor = System.Drawing.Color.White
        Me.txyTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.txyTB.Location = New System.Drawing.Point(315, 58)
        Me.txyTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txyTB.Maximum = 2.147483647E+09R
        Me.txyTB.Minimum = -2.147483648E+09R
        Me.txyTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.txyTB.Name = "txyTB"
        Me.txyTB.Padding = New System.Windows.Forms.Padding(5)
        Me.txyTB.Size = New System.Drawing.Size(75, 29)
        Me.txyTB.TabIndex = 304
        Me.txyTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'HzhybLB
        '
        Me.HzhybLB.AutoSize = True
        Me.HzhybLB.Location = New System.Drawing.Point(123, 32)
        Me.HzhybLB.Name = "HzhybLB"
        Me.HzhybLB.Size = New System.Drawing.Size(58, 21)
        Me.HzhybLB.TabIndex = 445
        Me.HzhybLB.Text = "后置换"
        '
        'CllTB
        '
        Me.CllTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CllTB.FillColor = System.Drawing.Color.White
        Me.CllTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CllTB.Location = New System.Drawing.Point(414, 58)
        Me.CllTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CllTB.Maximum = 2.147483647E+09R
        Me.CllTB.Minimum = -2.147483648E+09R
        Me.CllTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CllTB.Name = "CllTB"
        Me.CllTB.Padding = New System.Windows.Forms.Padding(5)
        Me.CllTB.Size = New System.Drawing.Size(75, 29)
        Me.CllTB.TabIndex = 304
        Me.CllTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(422, 32)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(58, 21)
        Me.Label45.TabIndex = 436
        Me.Label45.Text = "超滤量"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(524, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 21)
        Me.Label6.TabIndex = 444
        Me.Label6.Text = "HCT%"
        '
        'XbTB
        '
        Me.XbTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.XbTB.FillColor = System.Drawing.Color.White
        Me.XbTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XbTB.Location = New System.Drawing.Point(15, 58)
        Me.XbTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XbTB.Maximum = 2.147483647E+09R
        Me.XbTB.Minimum = -2.147483648E+09R
        Me.XbTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.XbTB.Name = "XbTB"
        Me.XbTB.Padding = New System.Windows.Forms.Padding(5)
        Me.XbTB.Size = New System.Drawing.Size(75, 29)
        Me.XbTB.TabIndex = 303
        Me.XbTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'CaRB2
        '
        Me.CaRB2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CaRB2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CaRB2.Location = New System.Drawing.Point(804, 26)
        Me.CaRB2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CaRB2.Name = "CaRB2"
        Me.CaRB2.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CaRB2.Size = New System.Drawing.Size(98, 25)
        Me.CaRB2.TabIndex = 465
        Me.CaRB2.Text = "5%氯化钙"
        '
        'CaRB1
        '
        Me.CaRB1.Checked = True
        Me.CaRB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CaRB1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CaRB1.Location = New System.Drawing.Point(707, 26)
        Me.CaRB1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CaRB1.Name = "CaRB1"
        Me.CaRB1.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CaRB1.Size = New System.Drawing.Size(91, 25)
        Me.CaRB1.TabIndex = 464
        Me.CaRB1.Text = "10%糖钙"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(610, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 20)
        Me.Label4.TabIndex = 456
        Me.Label4.Text = "4%枸橼酸钠"
        '
        'CaclbTB
        '
        Me.CaclbTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CaclbTB.FillColor = System.Drawing.Color.White
        Me.CaclbTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CaclbTB.Location = New System.Drawing.Point(815, 54)
        Me.CaclbTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CaclbTB.Maximum = 2.147483647E+09R
        Me.CaclbTB.Minimum = -2.147483648E+09R
        Me.CaclbTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CaclbTB.Name = "CaclbTB"
        Me.CaclbTB.Padding = New System.Windows.Forms.Padding(5)
        Me.CaclbTB.Size = New System.Drawing.Size(75, 29)
        Me.CaclbTB.TabIndex = 450
        Me.CaclbTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'TgbTB
        '
        Me.TgbTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TgbTB.FillColor = System.Drawing.Color.White
        Me.TgbTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TgbTB.Location = New System.Drawing.Point(715, 54)
        Me.TgbTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TgbTB.Maximum = 2.147483647E+09R
        Me.TgbTB.Minimum = -2.147483648E+09R
        Me.TgbTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TgbTB.Name = "TgbTB"
        Me.TgbTB.Padding = New System.Windows.Forms.Padding(5)
        Me.TgbTB.Size = New System.Drawing.Size(75, 29)
        Me.TgbTB.TabIndex = 453
        Me.TgbTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Jys4TB
        '
        Me.Jys4TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Jys4TB.FillColor = System.Drawing.Color.White
        Me.Jys4TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Jys4TB.Location = New System.Drawing.Point(615, 54)
        Me.Jys4TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Jys4TB.Maximum = 2.147483647E+09R
        Me.Jys4TB.Minimum = -2.147483648E+09R
        Me.Jys4TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Jys4TB.Name = "Jys4TB"
        Me.Jys4TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Jys4TB.Size = New System.Drawing.Size(75, 29)
        Me.Jys4TB.TabIndex = 448
        Me.Jys4TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.Controls.Add(Me.Grid)
        Me.UiGroupBox4.Controls.Add(Me.HC3TB)
        Me.UiGroupBox4.Controls.Add(Me.CB)
        Me.UiGroupBox4.Controls.Add(Me.YyTB)
        Me.UiGroupBox4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox4.Location = New System.Drawing.Point(35, 160)
        Me.UiGroupBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox4.Size = New System.Drawing.Size(455, 76)
        Me.UiGroupBox4.TabIndex = 434
        Me.UiGroupBox4.Text = "隐藏"
        Me.UiGroupBox4.Visible = False
        '
        'UiGroupBox5
        '
        Me.UiGroupBox5.Controls.Add(Me.GroupBox4)
        Me.UiGroupBox5.Controls.Add(Me.Label30)
        Me.UiGroupBox5.Controls.Add(Me.AlbTB)
        Me.UiGroupBox5.Controls.Add(Me.Label32)
        Me.UiGroupBox5.Controls.Add(Me.UiGroupBox4)
        Me.UiGroupBox5.Controls.Add(Me.Label19)
        Me.UiGroupBox5.Controls.Add(Me.Label16)
        Me.UiGroupBox5.Controls.Add(Me.Label17)
        Me.UiGroupBox5.Controls.Add(Me.Label18)
        Me.UiGroupBox5.Controls.Add(Me.Label15)
        Me.UiGroupBox5.Controls.Add(Me.Label14)
        Me.UiGroupBox5.Controls.Add(Me.XjTB)
        Me.UiGroupBox5.Controls.Add(Me.Label13)
        Me.UiGroupBox5.Controls.Add(Me.mHTB)
        Me.UiGroupBox5.Controls.Add(Me.Label55)
        Me.UiGroupBox5.Controls.Add(Me.mClTB)
        Me.UiGroupBox5.Controls.Add(Me.ZlTB)
        Me.UiGroupBox5.Controls.Add(Me.mCaTB)
        Me.UiGroupBox5.Controls.Add(Me.Label56)
        Me.UiGroupBox5.Controls.Add(Me.mMgTB)
        Me.UiGroupBox5.Controls.Add(Me.Label57)
        Me.UiGroupBox5.Controls.Add(Me.mNaTB)
        Me.UiGroupBox5.Controls.Add(Me.CB1)
        Me.UiGroupBox5.Controls.Add(Me.mKTB)
        Me.UiGroupBox5.Controls.Add(Me.Label58)
        Me.UiGroupBox5.Controls.Add(Me.mGluTB)
        Me.UiGroupBox5.Controls.Add(Me.K15TB)
        Me.UiGroupBox5.Controls.Add(Me.Label59)
        Me.UiGroupBox5.Controls.Add(Me.MjsTB)
        Me.UiGroupBox5.Controls.Add(Me.Label60)
        Me.UiGroupBox5.Controls.Add(Me.CaclTB)
        Me.UiGroupBox5.Controls.Add(Me.Label61)
        Me.UiGroupBox5.Controls.Add(Me.Label40)
        Me.UiGroupBox5.Controls.Add(Me.HTB)
        Me.UiGroupBox5.Controls.Add(Me.K10TB)
        Me.UiGroupBox5.Controls.Add(Me.Na10TB)
        Me.UiGroupBox5.Controls.Add(Me.Label35)
        Me.UiGroupBox5.Controls.Add(Me.Glu10TB)
        Me.UiGroupBox5.Controls.Add(Me.TgTB)
        Me.UiGroupBox5.Controls.Add(Me.Glu50TB)
        Me.UiGroupBox5.Controls.Add(Me.Label37)
        Me.UiGroupBox5.Controls.Add(Me.MgTB)
        Me.UiGroupBox5.Controls.Add(Me.Label34)
        Me.UiGroupBox5.Controls.Add(Me.Na09TB)
        Me.UiGroupBox5.Controls.Add(Me.Label21)
        Me.UiGroupBox5.Controls.Add(Me.Glu5TB)
        Me.UiGroupBox5.Controls.Add(Me.Label22)
        Me.UiGroupBox5.Controls.Add(Me.JcyTB)
        Me.UiGroupBox5.Controls.Add(Me.Label23)
        Me.UiGroupBox5.Controls.Add(Me.Label39)
        Me.UiGroupBox5.Controls.Add(Me.Label36)
        Me.UiGroupBox5.Controls.Add(Me.Label38)
        Me.UiGroupBox5.Controls.Add(Me.Label20)
        Me.UiGroupBox5.Controls.Add(Me.Label24)
        Me.UiGroupBox5.Controls.Add(Me.Label25)
        Me.UiGroupBox5.Controls.Add(Me.Label26)
        Me.UiGroupBox5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox5.Location = New System.Drawing.Point(10, 310)
        Me.UiGroupBox5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox5.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox5.Name = "UiGroupBox5"
        Me.UiGroupBox5.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox5.Size = New System.Drawing.Size(797, 352)
        Me.UiGroupBox5.TabIndex = 435
        Me.UiGroupBox5.Text = "置换液"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.mjysClTB)
        Me.GroupBox4.Controls.Add(Me.mjysTB)
        Me.GroupBox4.Controls.Add(Me.mjysGluTB)
        Me.GroupBox4.Controls.Add(Me.mjysCaTB)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Location = New System.Drawing.Point(462, 138)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(183, 184)
        Me.GroupBox4.TabIndex = 439
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "枸橼酸抗凝时的浓度"
        Me.GroupBox4.Visible = False
        '
        'mjysClTB
        '
        Me.mjysClTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mjysClTB.FillColor = System.Drawing.Color.White
        Me.mjysClTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.mjysClTB.Location = New System.Drawing.Point(102, 145)
        Me.mjysClTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.mjysClTB.Maximum = 2.147483647E+09R
        Me.mjysClTB.Minimum = -2.147483648E+09R
        Me.mjysClTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.mjysClTB.Name = "mjysClTB"
        Me.mjysClTB.Padding = New System.Windows.Forms.Padding(5)
        Me.mjysClTB.Size = New System.Drawing.Size(75, 29)
        Me.mjysClTB.TabIndex = 444
        Me.mjysClTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'mjysTB
        '
        Me.mjysTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mjysTB.FillColor = System.Drawing.Color.White
        Me.mjysTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.mjysTB.Location = New System.Drawing.Point(102, 28)
        Me.mjysTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.mjysTB.Maximum = 2.147483647E+09R
        Me.mjysTB.Minimum = -2.147483648E+09R
        Me.mjysTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.mjysTB.Name = "mjysTB"
        Me.mjysTB.Padding = New System.Windows.Forms.Padding(5)
        Me.mjysTB.Size = New System.Drawing.Size(75, 29)
        Me.mjysTB.TabIndex = 442
        Me.mjysTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'mjysGluTB
        '
        Me.mjysGluTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mjysGluTB.FillColor = System.Drawing.Color.White
        Me.mjysGluTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.mjysGluTB.Location = New System.Drawing.Point(102, 67)
        Me.mjysGluTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.mjysGluTB.Maximum = 2.147483647E+09R
        Me.mjysGluTB.Minimum = -2.147483648E+09R
        Me.mjysGluTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.mjysGluTB.Name = "mjysGluTB"
        Me.mjysGluTB.Padding = New System.Windows.Forms.Padding(5)
        Me.mjysGluTB.Size = New System.Drawing.Size(75, 29)
        Me.mjysGluTB.TabIndex = 443
        Me.mjysGluTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'mjysCaTB
        '
        Me.mjysCaTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mjysCaTB.FillColor = System.Drawing.Color.White
        Me.mjysCaTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.mjysCaTB.Location = New System.Drawing.Point(102, 106)
        Me.mjysCaTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.mjysCaTB.Maximum = 2.147483647E+09R
        Me.mjysCaTB.Minimum = -2.147483648E+09R
        Me.mjysCaTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.mjysCaTB.Name = "mjysCaTB"
        Me.mjysCaTB.Padding = New System.Windows.Forms.Padding(5)
        Me.mjysCaTB.Size = New System.Drawing.Size(75, 29)
        Me.mjysCaTB.TabIndex = 445
        Me.mjysCaTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(18, 143)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(25, 21)
        Me.Label49.TabIndex = 67
        Me.Label49.Text = "Cl"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(18, 106)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(30, 21)
        Me.Label47.TabIndex = 66
        Me.Label47.Text = "Ca"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 21)
        Me.Label8.TabIndex = 65
        Me.Label8.Text = "Glu"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 21)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "Na、HCO3"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(45, 314)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(81, 21)
        Me.Label30.TabIndex = 475
        Me.Label30.Text = "5%白蛋白"
        '
        'AlbTB
        '
        Me.AlbTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AlbTB.FillColor = System.Drawing.Color.White
        Me.AlbTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.AlbTB.Location = New System.Drawing.Point(168, 310)
        Me.AlbTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.AlbTB.Maximum = 2.147483647E+09R
        Me.AlbTB.Minimum = -2.147483648E+09R
        Me.AlbTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.AlbTB.Name = "AlbTB"
        Me.AlbTB.Padding = New System.Windows.Forms.Padding(5)
        Me.AlbTB.Size = New System.Drawing.Size(75, 29)
        Me.AlbTB.TabIndex = 464
        Me.AlbTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(265, 314)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(42, 21)
        Me.Label32.TabIndex = 463
        Me.Label32.Text = "总量"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(672, 274)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 21)
        Me.Label19.TabIndex = 462
        Me.Label19.Text = "30-40"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(660, 234)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(79, 21)
        Me.Label16.TabIndex = 461
        Me.Label16.Text = "0.25-0.75"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(660, 194)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 21)
        Me.Label17.TabIndex = 460
        Me.Label17.Text = "1.25-1.75"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(666, 154)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(71, 21)
        Me.Label18.TabIndex = 459
        Me.Label18.Text = "100-115"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(678, 114)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 21)
        Me.Label15.TabIndex = 458
        Me.Label15.Text = "0-4"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(666, 74)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 21)
        Me.Label14.TabIndex = 457
        Me.Label14.Text = "135-145"
        '
        'XjTB
        '
        Me.XjTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.XjTB.FillColor = System.Drawing.Color.White
        Me.XjTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XjTB.Location = New System.Drawing.Point(370, 270)
        Me.XjTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XjTB.Maximum = 2.147483647E+09R
        Me.XjTB.Minimum = -2.147483648E+09R
        Me.XjTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.XjTB.Name = "XjTB"
        Me.XjTB.Padding = New System.Windows.Forms.Padding(5)
        Me.XjTB.Size = New System.Drawing.Size(75, 29)
        Me.XjTB.TabIndex = 474
        Me.XjTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(663, 34)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 21)
        Me.Label13.TabIndex = 456
        Me.Label13.Text = "5.5-11.1"
        '
        'mHTB
        '
        Me.mHTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mHTB.FillColor = System.Drawing.Color.White
        Me.mHTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.mHTB.Location = New System.Drawing.Point(570, 270)
        Me.mHTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.mHTB.Maximum = 2.147483647E+09R
        Me.mHTB.Minimum = -2.147483648E+09R
        Me.mHTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.mHTB.Name = "mHTB"
        Me.mHTB.Padding = New System.Windows.Forms.Padding(5)
        Me.mHTB.ReadOnly = True
        Me.mHTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.mHTB.Size = New System.Drawing.Size(75, 29)
        Me.mHTB.Style = Sunny.UI.UIStyle.Gray
        Me.mHTB.StyleCustomMode = True
        Me.mHTB.TabIndex = 454
        Me.mHTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(483, 274)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(74, 21)
        Me.Label55.TabIndex = 442
        Me.Label55.Text = "碳酸氢根"
        '
        'mClTB
        '
        Me.mClTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mClTB.FillColor = System.Drawing.Color.White
        Me.mClTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.mClTB.Location = New System.Drawing.Point(570, 150)
        Me.mClTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.mClTB.Maximum = 2.147483647E+09R
        Me.mClTB.Minimum = -2.147483648E+09R
        Me.mClTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.mClTB.Name = "mClTB"
        Me.mClTB.Padding = New System.Windows.Forms.Padding(5)
        Me.mClTB.ReadOnly = True
        Me.mClTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.mClTB.Size = New System.Drawing.Size(75, 29)
        Me.mClTB.Style = Sunny.UI.UIStyle.Gray
        Me.mClTB.StyleCustomMode = True
        Me.mClTB.TabIndex = 452
        Me.mClTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ZlTB
        '
        Me.ZlTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZlTB.FillColor = System.Drawing.Color.White
        Me.ZlTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZlTB.Location = New System.Drawing.Point(370, 310)
        Me.ZlTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZlTB.Maximum = 2.147483647E+09R
        Me.ZlTB.Minimum = -2.147483648E+09R
        Me.ZlTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZlTB.Name = "ZlTB"
        Me.ZlTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZlTB.Size = New System.Drawing.Size(75, 29)
        Me.ZlTB.TabIndex = 447
        Me.ZlTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'mCaTB
        '
        Me.mCaTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mCaTB.FillColor = System.Drawing.Color.White
        Me.mCaTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.mCaTB.Location = New System.Drawing.Point(570, 190)
        Me.mCaTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.mCaTB.Maximum = 2.147483647E+09R
        Me.mCaTB.Minimum = -2.147483648E+09R
        Me.mCaTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.mCaTB.Name = "mCaTB"
        Me.mCaTB.Padding = New System.Windows.Forms.Padding(5)
        Me.mCaTB.ReadOnly = True
        Me.mCaTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.mCaTB.Size = New System.Drawing.Size(75, 29)
        Me.mCaTB.Style = Sunny.UI.UIStyle.Gray
        Me.mCaTB.StyleCustomMode = True
        Me.mCaTB.TabIndex = 453
        Me.mCaTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(507, 234)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(26, 21)
        Me.Label56.TabIndex = 441
        Me.Label56.Text = "镁"
        '
        'mMgTB
        '
        Me.mMgTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mMgTB.FillColor = System.Drawing.Color.White
        Me.mMgTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.mMgTB.Location = New System.Drawing.Point(570, 230)
        Me.mMgTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.mMgTB.Maximum = 2.147483647E+09R
        Me.mMgTB.Minimum = -2.147483648E+09R
        Me.mMgTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.mMgTB.Name = "mMgTB"
        Me.mMgTB.Padding = New System.Windows.Forms.Padding(5)
        Me.mMgTB.ReadOnly = True
        Me.mMgTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.mMgTB.Size = New System.Drawing.Size(75, 29)
        Me.mMgTB.Style = Sunny.UI.UIStyle.Gray
        Me.mMgTB.StyleCustomMode = True
        Me.mMgTB.TabIndex = 455
        Me.mMgTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(507, 194)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(26, 21)
        Me.Label57.TabIndex = 440
        Me.Label57.Text = "钙"
        '
        'mNaTB
        '
        Me.mNaTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mNaTB.FillColor = System.Drawing.Color.White
        Me.mNaTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.mNaTB.Location = New System.Drawing.Point(570, 70)
        Me.mNaTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.mNaTB.Maximum = 2.147483647E+09R
        Me.mNaTB.Minimum = -2.147483648E+09R
        Me.mNaTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.mNaTB.Name = "mNaTB"
        Me.mNaTB.Padding = New System.Windows.Forms.Padding(5)
        Me.mNaTB.ReadOnly = True
        Me.mNaTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.mNaTB.Size = New System.Drawing.Size(75, 29)
        Me.mNaTB.Style = Sunny.UI.UIStyle.Gray
        Me.mNaTB.StyleCustomMode = True
        Me.mNaTB.TabIndex = 449
        Me.mNaTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'CB1
        '
        Me.CB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CB1.Location = New System.Drawing.Point(22, 35)
        Me.CB1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CB1.Name = "CB1"
        Me.CB1.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CB1.Size = New System.Drawing.Size(19, 18)
        Me.CB1.TabIndex = 436
        '
        'mKTB
        '
        Me.mKTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mKTB.FillColor = System.Drawing.Color.White
        Me.mKTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.mKTB.Location = New System.Drawing.Point(570, 110)
        Me.mKTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.mKTB.Maximum = 2.147483647E+09R
        Me.mKTB.Minimum = -2.147483648E+09R
        Me.mKTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.mKTB.Name = "mKTB"
        Me.mKTB.Padding = New System.Windows.Forms.Padding(5)
        Me.mKTB.ReadOnly = True
        Me.mKTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.mKTB.Size = New System.Drawing.Size(75, 29)
        Me.mKTB.Style = Sunny.UI.UIStyle.Gray
        Me.mKTB.StyleCustomMode = True
        Me.mKTB.TabIndex = 450
        Me.mKTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(507, 154)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(26, 21)
        Me.Label58.TabIndex = 439
        Me.Label58.Text = "氯"
        '
        'mGluTB
        '
        Me.mGluTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mGluTB.FillColor = System.Drawing.Color.White
        Me.mGluTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.mGluTB.Location = New System.Drawing.Point(570, 30)
        Me.mGluTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.mGluTB.Maximum = 2.147483647E+09R
        Me.mGluTB.Minimum = -2.147483648E+09R
        Me.mGluTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.mGluTB.Name = "mGluTB"
        Me.mGluTB.Padding = New System.Windows.Forms.Padding(5)
        Me.mGluTB.ReadOnly = True
        Me.mGluTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.mGluTB.Size = New System.Drawing.Size(75, 29)
        Me.mGluTB.Style = Sunny.UI.UIStyle.Gray
        Me.mGluTB.StyleCustomMode = True
        Me.mGluTB.TabIndex = 451
        Me.mGluTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'K15TB
        '
        Me.K15TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.K15TB.FillColor = System.Drawing.Color.White
        Me.K15TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.K15TB.Location = New System.Drawing.Point(370, 150)
        Me.K15TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.K15TB.Maximum = 2.147483647E+09R
        Me.K15TB.Minimum = -2.147483648E+09R
        Me.K15TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.K15TB.Name = "K15TB"
        Me.K15TB.Padding = New System.Windows.Forms.Padding(5)
        Me.K15TB.Size = New System.Drawing.Size(75, 29)
        Me.K15TB.TabIndex = 445
        Me.K15TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(507, 114)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(26, 21)
        Me.Label59.TabIndex = 438
        Me.Label59.Text = "钾"
        '
        'MjsTB
        '
        Me.MjsTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MjsTB.FillColor = System.Drawing.Color.White
        Me.MjsTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.MjsTB.Location = New System.Drawing.Point(168, 270)
        Me.MjsTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MjsTB.Maximum = 2.147483647E+09R
        Me.MjsTB.Minimum = -2.147483648E+09R
        Me.MjsTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.MjsTB.Name = "MjsTB"
        Me.MjsTB.Padding = New System.Windows.Forms.Padding(5)
        Me.MjsTB.Size = New System.Drawing.Size(75, 29)
        Me.MjsTB.TabIndex = 441
        Me.MjsTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(507, 34)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(26, 21)
        Me.Label60.TabIndex = 437
        Me.Label60.Text = "糖"
        '
        'CaclTB
        '
        Me.CaclTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CaclTB.FillColor = System.Drawing.Color.White
        Me.CaclTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CaclTB.Location = New System.Drawing.Point(370, 190)
        Me.CaclTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CaclTB.Maximum = 2.147483647E+09R
        Me.CaclTB.Minimum = -2.147483648E+09R
        Me.CaclTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CaclTB.Name = "CaclTB"
        Me.CaclTB.Padding = New System.Windows.Forms.Padding(5)
        Me.CaclTB.Size = New System.Drawing.Size(75, 29)
        Me.CaclTB.TabIndex = 446
        Me.CaclTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(507, 74)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(26, 21)
        Me.Label61.TabIndex = 436
        Me.Label61.Text = "钠"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(265, 194)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(81, 21)
        Me.Label40.TabIndex = 70
        Me.Label40.Text = "5%氯化钙"
        '
        'HTB
        '
        Me.HTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HTB.FillColor = System.Drawing.Color.White
        Me.HTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HTB.Location = New System.Drawing.Point(370, 230)
        Me.HTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HTB.Maximum = 2.147483647E+09R
        Me.HTB.Minimum = -2.147483648E+09R
        Me.HTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HTB.Name = "HTB"
        Me.HTB.Padding = New System.Windows.Forms.Padding(5)
        Me.HTB.Size = New System.Drawing.Size(75, 29)
        Me.HTB.TabIndex = 448
        Me.HTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'K10TB
        '
        Me.K10TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.K10TB.FillColor = System.Drawing.Color.White
        Me.K10TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.K10TB.Location = New System.Drawing.Point(168, 150)
        Me.K10TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.K10TB.Maximum = 2.147483647E+09R
        Me.K10TB.Minimum = -2.147483648E+09R
        Me.K10TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.K10TB.Name = "K10TB"
        Me.K10TB.Padding = New System.Windows.Forms.Padding(5)
        Me.K10TB.Size = New System.Drawing.Size(75, 29)
        Me.K10TB.TabIndex = 439
        Me.K10TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Na10TB
        '
        Me.Na10TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Na10TB.FillColor = System.Drawing.Color.White
        Me.Na10TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Na10TB.Location = New System.Drawing.Point(168, 110)
        Me.Na10TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Na10TB.Maximum = 2.147483647E+09R
        Me.Na10TB.Minimum = -2.147483648E+09R
        Me.Na10TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Na10TB.Name = "Na10TB"
        Me.Na10TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Na10TB.Size = New System.Drawing.Size(75, 29)
        Me.Na10TB.TabIndex = 442
        Me.Na10TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(265, 274)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(74, 21)
        Me.Label35.TabIndex = 69
        Me.Label35.Text = "新鲜血浆"
        '
        'Glu10TB
        '
        Me.Glu10TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Glu10TB.FillColor = System.Drawing.Color.White
        Me.Glu10TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Glu10TB.Location = New System.Drawing.Point(370, 70)
        Me.Glu10TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Glu10TB.Maximum = 2.147483647E+09R
        Me.Glu10TB.Minimum = -2.147483648E+09R
        Me.Glu10TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Glu10TB.Name = "Glu10TB"
        Me.Glu10TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Glu10TB.Size = New System.Drawing.Size(75, 29)
        Me.Glu10TB.TabIndex = 443
        Me.Glu10TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'TgTB
        '
        Me.TgTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TgTB.FillColor = System.Drawing.Color.White
        Me.TgTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TgTB.Location = New System.Drawing.Point(168, 190)
        Me.TgTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TgTB.Maximum = 2.147483647E+09R
        Me.TgTB.Minimum = -2.147483648E+09R
        Me.TgTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TgTB.Name = "TgTB"
        Me.TgTB.Padding = New System.Windows.Forms.Padding(5)
        Me.TgTB.Size = New System.Drawing.Size(75, 29)
        Me.TgTB.TabIndex = 440
        Me.TgTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Glu50TB
        '
        Me.Glu50TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Glu50TB.FillColor = System.Drawing.Color.White
        Me.Glu50TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Glu50TB.Location = New System.Drawing.Point(370, 110)
        Me.Glu50TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Glu50TB.Maximum = 2.147483647E+09R
        Me.Glu50TB.Minimum = -2.147483648E+09R
        Me.Glu50TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Glu50TB.Name = "Glu50TB"
        Me.Glu50TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Glu50TB.Size = New System.Drawing.Size(75, 29)
        Me.Glu50TB.TabIndex = 444
        Me.Glu50TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(265, 234)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(97, 21)
        Me.Label37.TabIndex = 68
        Me.Label37.Text = "5%碳酸氢钠"
        '
        'MgTB
        '
        Me.MgTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MgTB.FillColor = System.Drawing.Color.White
        Me.MgTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.MgTB.Location = New System.Drawing.Point(168, 230)
        Me.MgTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MgTB.Maximum = 2.147483647E+09R
        Me.MgTB.Minimum = -2.147483648E+09R
        Me.MgTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.MgTB.Name = "MgTB"
        Me.MgTB.Padding = New System.Windows.Forms.Padding(5)
        Me.MgTB.Size = New System.Drawing.Size(75, 29)
        Me.MgTB.TabIndex = 441
        Me.MgTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(265, 154)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(90, 21)
        Me.Label34.TabIndex = 67
        Me.Label34.Text = "15%氯化钾"
        '
        'Na09TB
        '
        Me.Na09TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Na09TB.FillColor = System.Drawing.Color.White
        Me.Na09TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Na09TB.Location = New System.Drawing.Point(168, 70)
        Me.Na09TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Na09TB.Maximum = 2.147483647E+09R
        Me.Na09TB.Minimum = -2.147483648E+09R
        Me.Na09TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Na09TB.Name = "Na09TB"
        Me.Na09TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Na09TB.Size = New System.Drawing.Size(75, 29)
        Me.Na09TB.TabIndex = 436
        Me.Na09TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(45, 114)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(90, 21)
        Me.Label21.TabIndex = 66
        Me.Label21.Text = "10%氯化钠"
        '
        'Glu5TB
        '
        Me.Glu5TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Glu5TB.FillColor = System.Drawing.Color.White
        Me.Glu5TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Glu5TB.Location = New System.Drawing.Point(370, 30)
        Me.Glu5TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Glu5TB.Maximum = 2.147483647E+09R
        Me.Glu5TB.Minimum = -2.147483648E+09R
        Me.Glu5TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Glu5TB.Name = "Glu5TB"
        Me.Glu5TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Glu5TB.Size = New System.Drawing.Size(75, 29)
        Me.Glu5TB.TabIndex = 437
        Me.Glu5TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(265, 114)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 21)
        Me.Label22.TabIndex = 65
        Me.Label22.Text = "50%葡萄糖"
        '
        'JcyTB
        '
        Me.JcyTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.JcyTB.FillColor = System.Drawing.Color.White
        Me.JcyTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.JcyTB.Location = New System.Drawing.Point(168, 30)
        Me.JcyTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JcyTB.Maximum = 2.147483647E+09R
        Me.JcyTB.Minimum = -2.147483648E+09R
        Me.JcyTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.JcyTB.Name = "JcyTB"
        Me.JcyTB.Padding = New System.Windows.Forms.Padding(5)
        Me.JcyTB.Size = New System.Drawing.Size(75, 29)
        Me.JcyTB.TabIndex = 438
        Me.JcyTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(265, 74)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(90, 21)
        Me.Label23.TabIndex = 64
        Me.Label23.Text = "10%葡萄糖"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(45, 194)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(122, 21)
        Me.Label39.TabIndex = 60
        Me.Label39.Text = "10%葡萄糖酸钙"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(45, 234)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(90, 21)
        Me.Label36.TabIndex = 59
        Me.Label36.Text = "25%硫酸镁"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(45, 274)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(106, 21)
        Me.Label38.TabIndex = 58
        Me.Label38.Text = "灭菌注射用水"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(45, 154)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(90, 21)
        Me.Label20.TabIndex = 57
        Me.Label20.Text = "10%氯化钾"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(265, 34)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(81, 21)
        Me.Label24.TabIndex = 56
        Me.Label24.Text = "5%葡萄糖"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(45, 74)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(94, 21)
        Me.Label25.TabIndex = 55
        Me.Label25.Text = "0.9%氯化钠"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(45, 34)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(106, 21)
        Me.Label26.TabIndex = 54
        Me.Label26.Text = "置换液基础液"
        '
        'DyButton
        '
        Me.DyButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DyButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DyButton.Location = New System.Drawing.Point(832, 387)
        Me.DyButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DyButton.Name = "DyButton"
        Me.DyButton.Size = New System.Drawing.Size(85, 37)
        Me.DyButton.TabIndex = 437
        Me.DyButton.Text = "打印"
        '
        'BcButton
        '
        Me.BcButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BcButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BcButton.Location = New System.Drawing.Point(832, 334)
        Me.BcButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.BcButton.Name = "BcButton"
        Me.BcButton.Size = New System.Drawing.Size(85, 37)
        Me.BcButton.TabIndex = 436
        Me.BcButton.Text = "保存"
        '
        'ZlmsCB
        '
        Me.ZlmsCB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.ZlmsCB.FillColor = System.Drawing.Color.White
        Me.ZlmsCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZlmsCB.Location = New System.Drawing.Point(15, 54)
        Me.ZlmsCB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZlmsCB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.ZlmsCB.Name = "ZlmsCB"
        Me.ZlmsCB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.ZlmsCB.Size = New System.Drawing.Size(113, 29)
        Me.ZlmsCB.TabIndex = 442
        Me.ZlmsCB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.ZlmsCB.Watermark = "治疗模式"
        '
        'KnfsCB
        '
        Me.KnfsCB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.KnfsCB.FillColor = System.Drawing.Color.White
        Me.KnfsCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.KnfsCB.Location = New System.Drawing.Point(153, 54)
        Me.KnfsCB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KnfsCB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.KnfsCB.Name = "KnfsCB"
        Me.KnfsCB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.KnfsCB.Size = New System.Drawing.Size(163, 29)
        Me.KnfsCB.TabIndex = 443
        Me.KnfsCB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.KnfsCB.Watermark = "抗凝方式"
        '
        'UiGroupBox6
        '
        Me.UiGroupBox6.Controls.Add(Me.cxTB)
        Me.UiGroupBox6.Controls.Add(Me.SjTB)
        Me.UiGroupBox6.Controls.Add(Me.PzffLB)
        Me.UiGroupBox6.Controls.Add(Me.KnfsCB)
        Me.UiGroupBox6.Controls.Add(Me.DwLB)
        Me.UiGroupBox6.Controls.Add(Me.ZlmsCB)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel2)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel8)
        Me.UiGroupBox6.Controls.Add(Me.CaRB2)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel1)
        Me.UiGroupBox6.Controls.Add(Me.CaRB1)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel4)
        Me.UiGroupBox6.Controls.Add(Me.Label4)
        Me.UiGroupBox6.Controls.Add(Me.Jys4TB)
        Me.UiGroupBox6.Controls.Add(Me.TgbTB)
        Me.UiGroupBox6.Controls.Add(Me.CaclbTB)
        Me.UiGroupBox6.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiGroupBox6.Location = New System.Drawing.Point(10, 69)
        Me.UiGroupBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox6.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox6.Name = "UiGroupBox6"
        Me.UiGroupBox6.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox6.Size = New System.Drawing.Size(928, 91)
        Me.UiGroupBox6.TabIndex = 444
        Me.UiGroupBox6.Text = Nothing
        '
        'cxTB
        '
        Me.cxTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cxTB.FillColor = System.Drawing.Color.White
        Me.cxTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.cxTB.Location = New System.Drawing.Point(474, 54)
        Me.cxTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cxTB.Maximum = 2.147483647E+09R
        Me.cxTB.Minimum = -2.147483648E+09R
        Me.cxTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.cxTB.Name = "cxTB"
        Me.cxTB.Padding = New System.Windows.Forms.Padding(5)
        Me.cxTB.Size = New System.Drawing.Size(49, 29)
        Me.cxTB.TabIndex = 467
        Me.cxTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'SjTB
        '
        Me.SjTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SjTB.FillColor = System.Drawing.Color.White
        Me.SjTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.SjTB.Location = New System.Drawing.Point(376, 54)
        Me.SjTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SjTB.Maximum = 2.147483647E+09R
        Me.SjTB.Minimum = -2.147483648E+09R
        Me.SjTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.SjTB.Name = "SjTB"
        Me.SjTB.Padding = New System.Windows.Forms.Padding(5)
        Me.SjTB.Size = New System.Drawing.Size(49, 29)
        Me.SjTB.TabIndex = 466
        Me.SjTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel8
        '
        Me.UiLabel8.AutoSize = True
        Me.UiLabel8.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel8.Location = New System.Drawing.Point(198, 26)
        Me.UiLabel8.Name = "UiLabel8"
        Me.UiLabel8.Size = New System.Drawing.Size(74, 21)
        Me.UiLabel8.TabIndex = 459
        Me.UiLabel8.Text = "抗凝方式"
        Me.UiLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel4
        '
        Me.UiLabel4.AutoSize = True
        Me.UiLabel4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel4.Location = New System.Drawing.Point(35, 26)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(74, 21)
        Me.UiLabel4.TabIndex = 458
        Me.UiLabel4.Text = "治疗模式"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SxButton
        '
        Me.SxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SxButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.SxButton.Location = New System.Drawing.Point(832, 440)
        Me.SxButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.SxButton.Name = "SxButton"
        Me.SxButton.Size = New System.Drawing.Size(85, 37)
        Me.SxButton.TabIndex = 445
        Me.SxButton.Text = "刷新"
        '
        'UiLabel5
        '
        Me.UiLabel5.AutoSize = True
        Me.UiLabel5.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel5.ForeColor = System.Drawing.Color.Gray
        Me.UiLabel5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiLabel5.Location = New System.Drawing.Point(828, 591)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(93, 20)
        Me.UiLabel5.TabIndex = 446
        Me.UiLabel5.Text = "示例单位"
        Me.UiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel6
        '
        Me.UiLabel6.AutoSize = True
        Me.UiLabel6.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel6.ForeColor = System.Drawing.Color.Gray
        Me.UiLabel6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiLabel6.Location = New System.Drawing.Point(835, 616)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Size = New System.Drawing.Size(79, 20)
        Me.UiLabel6.TabIndex = 447
        Me.UiLabel6.Text = "重症医学科"
        Me.UiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel7
        '
        Me.UiLabel7.AutoSize = True
        Me.UiLabel7.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel7.ForeColor = System.Drawing.Color.Gray
        Me.UiLabel7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiLabel7.Location = New System.Drawing.Point(856, 641)
        Me.UiLabel7.Name = "UiLabel7"
        Me.UiLabel7.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel7.TabIndex = 448
        Me.UiLabel7.Text = "张三"
        Me.UiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SybLB
        '
        Me.SybLB.AutoSize = True
        Me.SybLB.Font = New System.Drawing.Font("微软雅黑", 18.0!)
        Me.SybLB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SybLB.Location = New System.Drawing.Point(819, 494)
        Me.SybLB.Name = "SybLB"
        Me.SybLB.Size = New System.Drawing.Size(110, 31)
        Me.SybLB.TabIndex = 382
        Me.SybLB.Text = "试用版本"
        Me.SybLB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SybLB.Visible = False
        '
        '录入
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(949, 684)
        Me.Controls.Add(Me.UiLabel7)
        Me.Controls.Add(Me.UiLabel6)
        Me.Controls.Add(Me.UiLabel5)
        Me.Controls.Add(Me.SxButton)
        Me.Controls.Add(Me.UiGroupBox3)
        Me.Controls.Add(Me.UiGroupBox6)
        Me.Controls.Add(Me.UiGroupBox2)
        Me.Controls.Add(Me.DyButton)
        Me.Controls.Add(Me.BcButton)
        Me.Controls.Add(Me.UiGroupBox5)
        Me.Controls.Add(Me.SybLB)
        Me.Name = "录入"
        Me.Text = "FPage1"
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        Me.UiGroupBox4.ResumeLayout(False)
        Me.UiGroupBox5.ResumeLayout(False)
        Me.UiGroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.UiGroupBox6.ResumeLayout(False)
        Me.UiGroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
