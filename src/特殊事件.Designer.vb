<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 特殊事件
    Inherits Sunny.UI.UIForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.SjnrTB = New Sunny.UI.UIRichTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.BcButton = New Sunny.UI.UIButton()
        Me.UiGroupBox2 = New Sunny.UI.UIGroupBox()
        Me.sjDGV = New Sunny.UI.UIDataGridView()
        Me.scButton = New Sunny.UI.UIButton()
        Me.SjDTP = New Sunny.UI.UIDatetimePicker()
        Me.UiGroupBox3.SuspendLayout()
        Me.UiGroupBox1.SuspendLayout()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.sjDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HC3TB
        '
        Me.HC3TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HC3TB.FillColor = System.Drawing.Color.White
        Me.HC3TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HC3TB.Location = New System.Drawing.Point(-446, 127)
        Me.HC3TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HC3TB.Maximum = 2.147483647E+09R
        Me.HC3TB.Minimum = -2.147483648E+09R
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
        Me.WyzTB.Location = New System.Drawing.Point(532, 42)
        Me.WyzTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.WyzTB.Maximum = 2.147483647E+09R
        Me.WyzTB.Minimum = -2.147483648E+09R
        Me.WyzTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.WyzTB.Name = "WyzTB"
        Me.WyzTB.Padding = New System.Windows.Forms.Padding(5)
        Me.WyzTB.Size = New System.Drawing.Size(114, 29)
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
        Me.ZyhTB.Enabled = False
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
        Me.UiGroupBox1.Controls.Add(Me.SjDTP)
        Me.UiGroupBox1.Controls.Add(Me.SjnrTB)
        Me.UiGroupBox1.Controls.Add(Me.Label25)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel1)
        Me.UiGroupBox1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox1.Location = New System.Drawing.Point(11, 124)
        Me.UiGroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox1.Size = New System.Drawing.Size(774, 108)
        Me.UiGroupBox1.TabIndex = 384
        Me.UiGroupBox1.Text = "记录"
        '
        'SjnrTB
        '
        Me.SjnrTB.AutoWordSelection = True
        Me.SjnrTB.FillColor = System.Drawing.Color.White
        Me.SjnrTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.SjnrTB.Location = New System.Drawing.Point(346, 35)
        Me.SjnrTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SjnrTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.SjnrTB.Name = "SjnrTB"
        Me.SjnrTB.Padding = New System.Windows.Forms.Padding(2)
        Me.SjnrTB.Size = New System.Drawing.Size(419, 64)
        Me.SjnrTB.TabIndex = 448
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(268, 37)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 21)
        Me.Label25.TabIndex = 443
        Me.Label25.Text = "事件内容"
        '
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiLabel1.Location = New System.Drawing.Point(9, 38)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(74, 21)
        Me.UiLabel1.TabIndex = 327
        Me.UiLabel1.Text = "时间节点"
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BcButton
        '
        Me.BcButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BcButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BcButton.Location = New System.Drawing.Point(550, 79)
        Me.BcButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.BcButton.Name = "BcButton"
        Me.BcButton.Size = New System.Drawing.Size(85, 37)
        Me.BcButton.TabIndex = 437
        Me.BcButton.Text = "添加"
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Controls.Add(Me.sjDGV)
        Me.UiGroupBox2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox2.Location = New System.Drawing.Point(11, 235)
        Me.UiGroupBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox2.Size = New System.Drawing.Size(774, 192)
        Me.UiGroupBox2.TabIndex = 527
        Me.UiGroupBox2.Text = "列表"
        '
        'sjDGV
        '
        Me.sjDGV.AllowUserToAddRows = False
        Me.sjDGV.AllowUserToDeleteRows = False
        Me.sjDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sjDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.sjDGV.BackgroundColor = System.Drawing.Color.White
        Me.sjDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.sjDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.sjDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.sjDGV.DefaultCellStyle = DataGridViewCellStyle15
        Me.sjDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sjDGV.EnableHeadersVisualStyles = False
        Me.sjDGV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.sjDGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sjDGV.Location = New System.Drawing.Point(0, 32)
        Me.sjDGV.Name = "sjDGV"
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        Me.sjDGV.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.sjDGV.RowTemplate.Height = 29
        Me.sjDGV.SelectedIndex = -1
        Me.sjDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.sjDGV.ShowGridLine = True
        Me.sjDGV.Size = New System.Drawing.Size(774, 160)
        Me.sjDGV.TabIndex = 323
        '
        'scButton
        '
        Me.scButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.scButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.scButton.Location = New System.Drawing.Point(661, 81)
        Me.scButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.scButton.Name = "scButton"
        Me.scButton.Size = New System.Drawing.Size(80, 35)
        Me.scButton.TabIndex = 539
        Me.scButton.Text = "删除"
        '
        'SjDTP
        '
        Me.SjDTP.DateFormat = "yyyy-MM-dd HH:mm"
        Me.SjDTP.FillColor = System.Drawing.Color.White
        Me.SjDTP.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.SjDTP.Location = New System.Drawing.Point(84, 34)
        Me.SjDTP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SjDTP.MaxLength = 16
        Me.SjDTP.MinimumSize = New System.Drawing.Size(63, 0)
        Me.SjDTP.Name = "SjDTP"
        Me.SjDTP.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.SjDTP.Size = New System.Drawing.Size(161, 29)
        Me.SjDTP.SymbolDropDown = 61555
        Me.SjDTP.SymbolNormal = 61555
        Me.SjDTP.TabIndex = 449
        Me.SjDTP.Text = "2022-07-14 21:51"
        Me.SjDTP.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.SjDTP.Value = New Date(2022, 7, 14, 21, 51, 2, 764)
        '
        '特殊事件
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 438)
        Me.Controls.Add(Me.scButton)
        Me.Controls.Add(Me.UiGroupBox2)
        Me.Controls.Add(Me.BcButton)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.UiGroupBox3)
        Me.Controls.Add(Me.WyzTB)
        Me.Controls.Add(Me.HC3TB)
        Me.MaximizeBox = False
        Me.Name = "特殊事件"
        Me.Text = "特殊事件记录"
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.UiGroupBox2.ResumeLayout(False)
        CType(Me.sjDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents HC3TB As UITextBox
    Friend WithEvents WyzTB As UITextBox
    Friend WithEvents UiGroupBox3 As UIGroupBox
    Friend WithEvents RqDTP As UIDatePicker
    Friend WithEvents UiLabel2 As UILabel
    Friend WithEvents XmTB As UITextBox
    Friend WithEvents ZyhTB As UITextBox
    Friend WithEvents UiLabel4 As UILabel
    Friend WithEvents UiLabel5 As UILabel
    Friend WithEvents UiGroupBox1 As UIGroupBox
    Friend WithEvents UiLabel1 As UILabel
    Friend WithEvents Label25 As Label
    Friend WithEvents BcButton As UIButton
    Friend WithEvents SjnrTB As UIRichTextBox
    Friend WithEvents UiGroupBox2 As UIGroupBox
    Friend WithEvents sjDGV As UIDataGridView
    Private WithEvents scButton As UIButton
    Friend WithEvents SjDTP As UIDatetimePicker
End Class
