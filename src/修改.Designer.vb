<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 修改
    Inherits UIForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '处理程序集所需的
    'Windows 窗体设计器
    Private components As System.ComponentModel.IContainer = Nothing

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.HC3TB = New Sunny.UI.UITextBox()
        Me.WyzTB = New Sunny.UI.UITextBox()
        Me.UiGroupBox3 = New Sunny.UI.UIGroupBox()
        Me.RqDTP = New Sunny.UI.UIDatePicker()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.XmTB = New Sunny.UI.UITextBox()
        Me.ZyhTB = New Sunny.UI.UITextBox()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.UiGroupBox1 = New Sunny.UI.UIGroupBox()
        Me.JjTB = New Sunny.UI.UITextBox()
        Me.RB2 = New Sunny.UI.UIRadioButton()
        Me.RB1 = New Sunny.UI.UIRadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ZfjlTB = New Sunny.UI.UITextBox()
        Me.ZtxylTB = New Sunny.UI.UITextBox()
        Me.ZalbTB = New Sunny.UI.UITextBox()
        Me.ZzhylTB = New Sunny.UI.UITextBox()
        Me.ZqjlTB = New Sunny.UI.UITextBox()
        Me.ZclylTB = New Sunny.UI.UITextBox()
        Me.ZxjlTB = New Sunny.UI.UITextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ScTB = New Sunny.UI.UITextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.JsrqDTP = New Sunny.UI.UIDatePicker()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.BcButton = New Sunny.UI.UIButton()
        Me.UiGroupBox3.SuspendLayout()
        Me.UiGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HC3TB
        '
        Me.HC3TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HC3TB.FillColor = System.Drawing.Color.White
        Me.HC3TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HC3TB.Location = New System.Drawing.Point(-446, 127)
        Me.HC3TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HC3TB.Maximum = 2147483647.0R
        Me.HC3TB.Minimum = -2147483648.0R
        Me.HC3TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HC3TB.Name = "HC3TB"
        Me.HC3TB.Padding = New System.Windows.Forms.Padding(5)
        Me.HC3TB.Size = New System.Drawing.Size(88, 29)
        Me.HC3TB.TabIndex = 374
        Me.HC3TB.Watermark = "唯一值"
        '
        'WyzTB
        '
        Me.WyzTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WyzTB.FillColor = System.Drawing.Color.White
        Me.WyzTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.WyzTB.Location = New System.Drawing.Point(295, 452)
        Me.WyzTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.WyzTB.Maximum = 2147483647.0R
        Me.WyzTB.Minimum = -2147483648.0R
        Me.WyzTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.WyzTB.Name = "WyzTB"
        Me.WyzTB.Padding = New System.Windows.Forms.Padding(5)
        Me.WyzTB.Size = New System.Drawing.Size(200, 29)
        Me.WyzTB.TabIndex = 375
        Me.WyzTB.Visible = False
        Me.WyzTB.Watermark = "唯一值"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Controls.Add(Me.RqDTP)
        Me.UiGroupBox3.Controls.Add(Me.UiLabel2)
        Me.UiGroupBox3.Controls.Add(Me.XmTB)
        Me.UiGroupBox3.Controls.Add(Me.ZyhTB)
        Me.UiGroupBox3.Controls.Add(Me.UiLabel4)
        Me.UiGroupBox3.Controls.Add(Me.UiLabel5)
        Me.UiGroupBox3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox3.Location = New System.Drawing.Point(11, 42)
        Me.UiGroupBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox3.Size = New System.Drawing.Size(494, 72)
        Me.UiGroupBox3.TabIndex = 383
        Me.UiGroupBox3.Text = "基本信息"
        '
        'RqDTP
        '
        Me.RqDTP.Enabled = False
        Me.RqDTP.FillColor = System.Drawing.Color.White
        Me.RqDTP.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RqDTP.Location = New System.Drawing.Point(368, 33)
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
        'UiLabel2
        '
        Me.UiLabel2.AutoSize = True
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiLabel2.Location = New System.Drawing.Point(285, 37)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel2.TabIndex = 327
        Me.UiLabel2.Text = "开始日期："
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XmTB
        '
        Me.XmTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.XmTB.Enabled = False
        Me.XmTB.FillColor = System.Drawing.Color.White
        Me.XmTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XmTB.Location = New System.Drawing.Point(59, 33)
        Me.XmTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XmTB.Maximum = 2147483647.0R
        Me.XmTB.Minimum = -2147483648.0R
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
        Me.ZyhTB.Enabled = False
        Me.ZyhTB.FillColor = System.Drawing.Color.White
        Me.ZyhTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZyhTB.Location = New System.Drawing.Point(203, 33)
        Me.ZyhTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZyhTB.Maximum = 2147483647.0R
        Me.ZyhTB.Minimum = -2147483648.0R
        Me.ZyhTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZyhTB.Name = "ZyhTB"
        Me.ZyhTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZyhTB.Size = New System.Drawing.Size(75, 29)
        Me.ZyhTB.TabIndex = 302
        Me.ZyhTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel4
        '
        Me.UiLabel4.AutoSize = True
        Me.UiLabel4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiLabel4.Location = New System.Drawing.Point(9, 37)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel4.TabIndex = 299
        Me.UiLabel4.Text = "姓名："
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel5
        '
        Me.UiLabel5.AutoSize = True
        Me.UiLabel5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiLabel5.Location = New System.Drawing.Point(137, 37)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(74, 21)
        Me.UiLabel5.TabIndex = 301
        Me.UiLabel5.Text = "住院号："
        Me.UiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.JjTB)
        Me.UiGroupBox1.Controls.Add(Me.RB2)
        Me.UiGroupBox1.Controls.Add(Me.RB1)
        Me.UiGroupBox1.Controls.Add(Me.Label6)
        Me.UiGroupBox1.Controls.Add(Me.Label5)
        Me.UiGroupBox1.Controls.Add(Me.ZfjlTB)
        Me.UiGroupBox1.Controls.Add(Me.ZtxylTB)
        Me.UiGroupBox1.Controls.Add(Me.ZalbTB)
        Me.UiGroupBox1.Controls.Add(Me.ZzhylTB)
        Me.UiGroupBox1.Controls.Add(Me.ZqjlTB)
        Me.UiGroupBox1.Controls.Add(Me.ZclylTB)
        Me.UiGroupBox1.Controls.Add(Me.ZxjlTB)
        Me.UiGroupBox1.Controls.Add(Me.Label1)
        Me.UiGroupBox1.Controls.Add(Me.ScTB)
        Me.UiGroupBox1.Controls.Add(Me.Label2)
        Me.UiGroupBox1.Controls.Add(Me.Label21)
        Me.UiGroupBox1.Controls.Add(Me.Label3)
        Me.UiGroupBox1.Controls.Add(Me.Label39)
        Me.UiGroupBox1.Controls.Add(Me.Label4)
        Me.UiGroupBox1.Controls.Add(Me.Label20)
        Me.UiGroupBox1.Controls.Add(Me.Label25)
        Me.UiGroupBox1.Controls.Add(Me.JsrqDTP)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel1)
        Me.UiGroupBox1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox1.Location = New System.Drawing.Point(11, 124)
        Me.UiGroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox1.Size = New System.Drawing.Size(494, 318)
        Me.UiGroupBox1.TabIndex = 384
        Me.UiGroupBox1.Text = "填入治疗结束数据"
        '
        'JjTB
        '
        Me.JjTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.JjTB.FillColor = System.Drawing.Color.White
        Me.JjTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.JjTB.Location = New System.Drawing.Point(57, 278)
        Me.JjTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JjTB.Maximum = 2147483647.0R
        Me.JjTB.Minimum = -2147483648.0R
        Me.JjTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.JjTB.Name = "JjTB"
        Me.JjTB.Padding = New System.Windows.Forms.Padding(5)
        Me.JjTB.Size = New System.Drawing.Size(403, 29)
        Me.JjTB.TabIndex = 463
        Me.JjTB.Watermark = "填入非计划下机原因"
        '
        'RB2
        '
        Me.RB2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB2.Location = New System.Drawing.Point(158, 245)
        Me.RB2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB2.Name = "RB2"
        Me.RB2.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB2.Size = New System.Drawing.Size(106, 25)
        Me.RB2.TabIndex = 462
        Me.RB2.Text = "非计划下机"
        '
        'RB1
        '
        Me.RB1.Checked = True
        Me.RB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB1.Location = New System.Drawing.Point(57, 245)
        Me.RB1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB1.Name = "RB1"
        Me.RB1.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB1.Size = New System.Drawing.Size(90, 25)
        Me.RB1.TabIndex = 461
        Me.RB1.Text = "正常下机"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 247)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 21)
        Me.Label6.TabIndex = 460
        Me.Label6.Text = "结局"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(386, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 21)
        Me.Label5.TabIndex = 459
        Me.Label5.Text = "单位：ml"
        '
        'ZfjlTB
        '
        Me.ZfjlTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZfjlTB.FillColor = System.Drawing.Color.White
        Me.ZfjlTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZfjlTB.Location = New System.Drawing.Point(385, 159)
        Me.ZfjlTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZfjlTB.Maximum = 2147483647.0R
        Me.ZfjlTB.Minimum = -2147483648.0R
        Me.ZfjlTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZfjlTB.Name = "ZfjlTB"
        Me.ZfjlTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZfjlTB.Size = New System.Drawing.Size(75, 29)
        Me.ZfjlTB.TabIndex = 456
        Me.ZfjlTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ZtxylTB
        '
        Me.ZtxylTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZtxylTB.FillColor = System.Drawing.Color.White
        Me.ZtxylTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZtxylTB.Location = New System.Drawing.Point(132, 159)
        Me.ZtxylTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZtxylTB.Maximum = 2147483647.0R
        Me.ZtxylTB.Minimum = -2147483648.0R
        Me.ZtxylTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZtxylTB.Name = "ZtxylTB"
        Me.ZtxylTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZtxylTB.Size = New System.Drawing.Size(75, 29)
        Me.ZtxylTB.TabIndex = 448
        Me.ZtxylTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ZalbTB
        '
        Me.ZalbTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZalbTB.FillColor = System.Drawing.Color.White
        Me.ZalbTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZalbTB.Location = New System.Drawing.Point(385, 117)
        Me.ZalbTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZalbTB.Maximum = 2147483647.0R
        Me.ZalbTB.Minimum = -2147483648.0R
        Me.ZalbTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZalbTB.Name = "ZalbTB"
        Me.ZalbTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZalbTB.Size = New System.Drawing.Size(75, 29)
        Me.ZalbTB.TabIndex = 458
        Me.ZalbTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ZzhylTB
        '
        Me.ZzhylTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZzhylTB.FillColor = System.Drawing.Color.White
        Me.ZzhylTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZzhylTB.Location = New System.Drawing.Point(132, 117)
        Me.ZzhylTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZzhylTB.Maximum = 2147483647.0R
        Me.ZzhylTB.Minimum = -2147483648.0R
        Me.ZzhylTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZzhylTB.Name = "ZzhylTB"
        Me.ZzhylTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZzhylTB.Size = New System.Drawing.Size(75, 29)
        Me.ZzhylTB.TabIndex = 450
        Me.ZzhylTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ZqjlTB
        '
        Me.ZqjlTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZqjlTB.FillColor = System.Drawing.Color.White
        Me.ZqjlTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZqjlTB.Location = New System.Drawing.Point(385, 201)
        Me.ZqjlTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZqjlTB.Maximum = 2147483647.0R
        Me.ZqjlTB.Minimum = -2147483648.0R
        Me.ZqjlTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZqjlTB.Name = "ZqjlTB"
        Me.ZqjlTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZqjlTB.Size = New System.Drawing.Size(75, 29)
        Me.ZqjlTB.TabIndex = 457
        Me.ZqjlTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ZclylTB
        '
        Me.ZclylTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZclylTB.FillColor = System.Drawing.Color.White
        Me.ZclylTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZclylTB.Location = New System.Drawing.Point(132, 201)
        Me.ZclylTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZclylTB.Maximum = 2147483647.0R
        Me.ZclylTB.Minimum = -2147483648.0R
        Me.ZclylTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZclylTB.Name = "ZclylTB"
        Me.ZclylTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZclylTB.Size = New System.Drawing.Size(75, 29)
        Me.ZclylTB.TabIndex = 449
        Me.ZclylTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ZxjlTB
        '
        Me.ZxjlTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZxjlTB.FillColor = System.Drawing.Color.White
        Me.ZxjlTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZxjlTB.Location = New System.Drawing.Point(385, 75)
        Me.ZxjlTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZxjlTB.Maximum = 2147483647.0R
        Me.ZxjlTB.Minimum = -2147483648.0R
        Me.ZxjlTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZxjlTB.Name = "ZxjlTB"
        Me.ZxjlTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZxjlTB.Size = New System.Drawing.Size(75, 29)
        Me.ZxjlTB.TabIndex = 455
        Me.ZxjlTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(262, 121)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 21)
        Me.Label1.TabIndex = 454
        Me.Label1.Text = "总白蛋白量"
        '
        'ScTB
        '
        Me.ScTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ScTB.FillColor = System.Drawing.Color.White
        Me.ScTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ScTB.Location = New System.Drawing.Point(132, 75)
        Me.ScTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ScTB.Maximum = 2147483647.0R
        Me.ScTB.Minimum = -2147483648.0R
        Me.ScTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ScTB.Name = "ScTB"
        Me.ScTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ScTB.Size = New System.Drawing.Size(75, 29)
        Me.ScTB.TabIndex = 447
        Me.ScTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(262, 205)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 21)
        Me.Label2.TabIndex = 453
        Me.Label2.Text = "总弃浆量"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(9, 121)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(90, 21)
        Me.Label21.TabIndex = 446
        Me.Label21.Text = "总置换液量"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(262, 163)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 21)
        Me.Label3.TabIndex = 452
        Me.Label3.Text = "总分浆量"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(9, 205)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(90, 21)
        Me.Label39.TabIndex = 445
        Me.Label39.Text = "总超滤液量"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(262, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 21)
        Me.Label4.TabIndex = 451
        Me.Label4.Text = "总血浆量"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(9, 163)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(90, 21)
        Me.Label20.TabIndex = 444
        Me.Label20.Text = "总透析液量"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(9, 79)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(84, 21)
        Me.Label25.TabIndex = 443
        Me.Label25.Text = "时长(小时)"
        '
        'JsrqDTP
        '
        Me.JsrqDTP.FillColor = System.Drawing.Color.White
        Me.JsrqDTP.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.JsrqDTP.Location = New System.Drawing.Point(132, 33)
        Me.JsrqDTP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JsrqDTP.MaxLength = 10
        Me.JsrqDTP.MinimumSize = New System.Drawing.Size(63, 0)
        Me.JsrqDTP.Name = "JsrqDTP"
        Me.JsrqDTP.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.JsrqDTP.Size = New System.Drawing.Size(116, 29)
        Me.JsrqDTP.SymbolDropDown = 61555
        Me.JsrqDTP.SymbolNormal = 61555
        Me.JsrqDTP.TabIndex = 326
        Me.JsrqDTP.Text = "2021-01-10"
        Me.JsrqDTP.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.JsrqDTP.Value = New Date(2021, 1, 10, 16, 38, 51, 823)
        '
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiLabel1.Location = New System.Drawing.Point(9, 37)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(74, 21)
        Me.UiLabel1.TabIndex = 327
        Me.UiLabel1.Text = "结束日期"
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BcButton
        '
        Me.BcButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BcButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BcButton.Location = New System.Drawing.Point(19, 450)
        Me.BcButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.BcButton.Name = "BcButton"
        Me.BcButton.Size = New System.Drawing.Size(85, 37)
        Me.BcButton.TabIndex = 437
        Me.BcButton.Text = "保存"
        '
        '修改
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(522, 496)
        Me.Controls.Add(Me.BcButton)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.UiGroupBox3)
        Me.Controls.Add(Me.WyzTB)
        Me.Controls.Add(Me.HC3TB)
        Me.MaximizeBox = False
        Me.Name = "修改"
        Me.Text = "补充治疗结束数据"
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents HC3TB As Sunny.UI.UITextBox
    Friend WithEvents WyzTB As Sunny.UI.UITextBox
    Friend WithEvents UiGroupBox3 As Sunny.UI.UIGroupBox
    Friend WithEvents RqDTP As Sunny.UI.UIDatePicker
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents XmTB As Sunny.UI.UITextBox
    Friend WithEvents ZyhTB As Sunny.UI.UITextBox
    Friend WithEvents UiLabel4 As Sunny.UI.UILabel
    Friend WithEvents UiLabel5 As Sunny.UI.UILabel
    Friend WithEvents UiGroupBox1 As Sunny.UI.UIGroupBox
    Friend WithEvents JsrqDTP As Sunny.UI.UIDatePicker
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents ZfjlTB As Sunny.UI.UITextBox
    Friend WithEvents ZtxylTB As Sunny.UI.UITextBox
    Friend WithEvents ZalbTB As Sunny.UI.UITextBox
    Friend WithEvents ZzhylTB As Sunny.UI.UITextBox
    Friend WithEvents ZqjlTB As Sunny.UI.UITextBox
    Friend WithEvents ZclylTB As Sunny.UI.UITextBox
    Friend WithEvents ZxjlTB As Sunny.UI.UITextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ScTB As Sunny.UI.UITextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents BcButton As Sunny.UI.UIButton
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents JjTB As Sunny.UI.UITextBox
    Friend WithEvents RB2 As Sunny.UI.UIRadioButton
    Friend WithEvents RB1 As Sunny.UI.UIRadioButton
End Class
