<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 查询
    Inherits Sunny.UI.UIPage

    'UserControl 重写 Dispose，以清理组件列表。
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UiGroupBox1 = New Sunny.UI.UIGroupBox()
        Me.grid = New unvell.ReoGrid.ReoGridControl()
        Me.sjDGV = New Sunny.UI.UIDataGridView()
        Me.JsrqDTP = New Sunny.UI.UIDatePicker()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.KsrqDTP = New Sunny.UI.UIDatePicker()
        Me.rqCB = New Sunny.UI.UICheckBox()
        Me.XmTB = New Sunny.UI.UITextBox()
        Me.ZyhTB = New Sunny.UI.UITextBox()
        Me.ZyhLabel = New Sunny.UI.UILabel()
        Me.XMLabel = New Sunny.UI.UILabel()
        Me.HfButton = New Sunny.UI.UIButton()
        Me.BfButton = New Sunny.UI.UIButton()
        Me.DrButton = New Sunny.UI.UIButton()
        Me.DcButton = New Sunny.UI.UIButton()
        Me.ScButton = New Sunny.UI.UIButton()
        Me.XgButton = New Sunny.UI.UIButton()
        Me.DyButton = New Sunny.UI.UIButton()
        Me.CxButton = New Sunny.UI.UIButton()
        Me.Xg2Button = New Sunny.UI.UIButton()
        Me.YyTB = New Sunny.UI.UITextBox()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.sjDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.grid)
        Me.UiGroupBox1.Controls.Add(Me.sjDGV)
        Me.UiGroupBox1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox1.Location = New System.Drawing.Point(13, 107)
        Me.UiGroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox1.Size = New System.Drawing.Size(923, 563)
        Me.UiGroupBox1.TabIndex = 526
        Me.UiGroupBox1.Text = "数据表"
        '
        'grid
        '
        Me.grid.BackColor = System.Drawing.Color.White
        Me.grid.ColumnHeaderContextMenuStrip = Nothing
        Me.grid.LeadHeaderContextMenuStrip = Nothing
        Me.grid.Location = New System.Drawing.Point(735, 144)
        Me.grid.Name = "grid"
        Me.grid.RowHeaderContextMenuStrip = Nothing
        Me.grid.Script = Nothing
        Me.grid.SheetTabContextMenuStrip = Nothing
        Me.grid.SheetTabNewButtonVisible = True
        Me.grid.SheetTabVisible = True
        Me.grid.SheetTabWidth = 94
        Me.grid.ShowScrollEndSpacing = True
        Me.grid.Size = New System.Drawing.Size(134, 57)
        Me.grid.TabIndex = 560
        Me.grid.Text = "ReoGridControl1"
        Me.grid.Visible = False
        '
        'sjDGV
        '
        Me.sjDGV.AllowUserToAddRows = False
        Me.sjDGV.AllowUserToDeleteRows = False
        Me.sjDGV.AllowUserToResizeColumns = False
        Me.sjDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sjDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.sjDGV.BackgroundColor = System.Drawing.Color.White
        Me.sjDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.sjDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.sjDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.sjDGV.DefaultCellStyle = DataGridViewCellStyle3
        Me.sjDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sjDGV.EnableHeadersVisualStyles = False
        Me.sjDGV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.sjDGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sjDGV.Location = New System.Drawing.Point(0, 32)
        Me.sjDGV.Name = "sjDGV"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.sjDGV.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.sjDGV.RowTemplate.Height = 29
        Me.sjDGV.SelectedIndex = -1
        Me.sjDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.sjDGV.ShowGridLine = True
        Me.sjDGV.Size = New System.Drawing.Size(923, 531)
        Me.sjDGV.TabIndex = 323
        '
        'JsrqDTP
        '
        Me.JsrqDTP.FillColor = System.Drawing.Color.White
        Me.JsrqDTP.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.JsrqDTP.Location = New System.Drawing.Point(535, 16)
        Me.JsrqDTP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JsrqDTP.MaxLength = 10
        Me.JsrqDTP.MinimumSize = New System.Drawing.Size(63, 0)
        Me.JsrqDTP.Name = "JsrqDTP"
        Me.JsrqDTP.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.JsrqDTP.Size = New System.Drawing.Size(117, 29)
        Me.JsrqDTP.SymbolDropDown = 61555
        Me.JsrqDTP.SymbolNormal = 61555
        Me.JsrqDTP.TabIndex = 541
        Me.JsrqDTP.Text = "2021-01-10"
        Me.JsrqDTP.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.JsrqDTP.Value = New Date(2021, 1, 10, 16, 38, 51, 823)
        '
        'UiLabel2
        '
        Me.UiLabel2.AutoSize = True
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel2.Location = New System.Drawing.Point(512, 20)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(19, 20)
        Me.UiLabel2.TabIndex = 542
        Me.UiLabel2.Text = "~"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KsrqDTP
        '
        Me.KsrqDTP.FillColor = System.Drawing.Color.White
        Me.KsrqDTP.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.KsrqDTP.Location = New System.Drawing.Point(393, 16)
        Me.KsrqDTP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KsrqDTP.MaxLength = 10
        Me.KsrqDTP.MinimumSize = New System.Drawing.Size(63, 0)
        Me.KsrqDTP.Name = "KsrqDTP"
        Me.KsrqDTP.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.KsrqDTP.Size = New System.Drawing.Size(117, 29)
        Me.KsrqDTP.SymbolDropDown = 61555
        Me.KsrqDTP.SymbolNormal = 61555
        Me.KsrqDTP.TabIndex = 540
        Me.KsrqDTP.Text = "2021-01-10"
        Me.KsrqDTP.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.KsrqDTP.Value = New Date(2021, 1, 10, 16, 38, 51, 823)
        '
        'rqCB
        '
        Me.rqCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rqCB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqCB.Location = New System.Drawing.Point(337, 20)
        Me.rqCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqCB.Name = "rqCB"
        Me.rqCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.rqCB.Size = New System.Drawing.Size(50, 21)
        Me.rqCB.TabIndex = 546
        Me.rqCB.Text = "日期"
        '
        'XmTB
        '
        Me.XmTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.XmTB.FillColor = System.Drawing.Color.White
        Me.XmTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XmTB.Location = New System.Drawing.Point(71, 16)
        Me.XmTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XmTB.Maximum = 2147483647.0R
        Me.XmTB.Minimum = -2147483648.0R
        Me.XmTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.XmTB.Name = "XmTB"
        Me.XmTB.Padding = New System.Windows.Forms.Padding(5)
        Me.XmTB.Size = New System.Drawing.Size(75, 29)
        Me.XmTB.TabIndex = 550
        '
        'ZyhTB
        '
        Me.ZyhTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZyhTB.FillColor = System.Drawing.Color.White
        Me.ZyhTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZyhTB.Location = New System.Drawing.Point(236, 16)
        Me.ZyhTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZyhTB.Maximum = 2147483647.0R
        Me.ZyhTB.Minimum = -2147483648.0R
        Me.ZyhTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZyhTB.Name = "ZyhTB"
        Me.ZyhTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZyhTB.Size = New System.Drawing.Size(75, 29)
        Me.ZyhTB.TabIndex = 549
        '
        'ZyhLabel
        '
        Me.ZyhLabel.AutoSize = True
        Me.ZyhLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZyhLabel.Location = New System.Drawing.Point(171, 20)
        Me.ZyhLabel.Name = "ZyhLabel"
        Me.ZyhLabel.Size = New System.Drawing.Size(74, 21)
        Me.ZyhLabel.TabIndex = 548
        Me.ZyhLabel.Text = "住院号："
        Me.ZyhLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XMLabel
        '
        Me.XMLabel.AutoSize = True
        Me.XMLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XMLabel.Location = New System.Drawing.Point(22, 20)
        Me.XMLabel.Name = "XMLabel"
        Me.XMLabel.Size = New System.Drawing.Size(58, 21)
        Me.XMLabel.TabIndex = 547
        Me.XMLabel.Text = "姓名："
        Me.XMLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HfButton
        '
        Me.HfButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HfButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HfButton.Location = New System.Drawing.Point(846, 62)
        Me.HfButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HfButton.Name = "HfButton"
        Me.HfButton.Size = New System.Drawing.Size(85, 37)
        Me.HfButton.TabIndex = 558
        Me.HfButton.Text = "恢复"
        '
        'BfButton
        '
        Me.BfButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BfButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BfButton.Location = New System.Drawing.Point(742, 62)
        Me.BfButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.BfButton.Name = "BfButton"
        Me.BfButton.Size = New System.Drawing.Size(85, 37)
        Me.BfButton.TabIndex = 557
        Me.BfButton.Text = "备份"
        '
        'DrButton
        '
        Me.DrButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DrButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DrButton.Location = New System.Drawing.Point(638, 62)
        Me.DrButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DrButton.Name = "DrButton"
        Me.DrButton.Size = New System.Drawing.Size(85, 37)
        Me.DrButton.TabIndex = 556
        Me.DrButton.Text = "导入"
        '
        'DcButton
        '
        Me.DcButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DcButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DcButton.Location = New System.Drawing.Point(534, 62)
        Me.DcButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DcButton.Name = "DcButton"
        Me.DcButton.Size = New System.Drawing.Size(85, 37)
        Me.DcButton.TabIndex = 555
        Me.DcButton.Text = "导至EXCEL"
        '
        'ScButton
        '
        Me.ScButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ScButton.Location = New System.Drawing.Point(430, 62)
        Me.ScButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ScButton.Name = "ScButton"
        Me.ScButton.Size = New System.Drawing.Size(85, 37)
        Me.ScButton.TabIndex = 554
        Me.ScButton.Text = "删除"
        '
        'XgButton
        '
        Me.XgButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.XgButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XgButton.Location = New System.Drawing.Point(222, 62)
        Me.XgButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.XgButton.Name = "XgButton"
        Me.XgButton.Size = New System.Drawing.Size(85, 37)
        Me.XgButton.TabIndex = 553
        Me.XgButton.Text = "结束数据"
        '
        'DyButton
        '
        Me.DyButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DyButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DyButton.Location = New System.Drawing.Point(118, 62)
        Me.DyButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DyButton.Name = "DyButton"
        Me.DyButton.Size = New System.Drawing.Size(85, 37)
        Me.DyButton.TabIndex = 552
        Me.DyButton.Text = "打印"
        '
        'CxButton
        '
        Me.CxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CxButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CxButton.Location = New System.Drawing.Point(14, 62)
        Me.CxButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CxButton.Name = "CxButton"
        Me.CxButton.Size = New System.Drawing.Size(85, 37)
        Me.CxButton.TabIndex = 551
        Me.CxButton.Text = "查询"
        '
        'Xg2Button
        '
        Me.Xg2Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Xg2Button.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Xg2Button.Location = New System.Drawing.Point(326, 62)
        Me.Xg2Button.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Xg2Button.Name = "Xg2Button"
        Me.Xg2Button.Size = New System.Drawing.Size(85, 37)
        Me.Xg2Button.TabIndex = 559
        Me.Xg2Button.Text = "特殊事件"
        '
        'YyTB
        '
        Me.YyTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.YyTB.FillColor = System.Drawing.Color.White
        Me.YyTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.YyTB.Location = New System.Drawing.Point(748, 16)
        Me.YyTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.YyTB.Maximum = 2147483647.0R
        Me.YyTB.Minimum = -2147483648.0R
        Me.YyTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.YyTB.Name = "YyTB"
        Me.YyTB.Padding = New System.Windows.Forms.Padding(5)
        Me.YyTB.Size = New System.Drawing.Size(131, 29)
        Me.YyTB.TabIndex = 560
        Me.YyTB.Visible = False
        Me.YyTB.Watermark = "医院名称"
        '
        '查询
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(949, 684)
        Me.Controls.Add(Me.YyTB)
        Me.Controls.Add(Me.Xg2Button)
        Me.Controls.Add(Me.HfButton)
        Me.Controls.Add(Me.BfButton)
        Me.Controls.Add(Me.DrButton)
        Me.Controls.Add(Me.DcButton)
        Me.Controls.Add(Me.ScButton)
        Me.Controls.Add(Me.XgButton)
        Me.Controls.Add(Me.DyButton)
        Me.Controls.Add(Me.CxButton)
        Me.Controls.Add(Me.XmTB)
        Me.Controls.Add(Me.ZyhTB)
        Me.Controls.Add(Me.ZyhLabel)
        Me.Controls.Add(Me.XMLabel)
        Me.Controls.Add(Me.rqCB)
        Me.Controls.Add(Me.JsrqDTP)
        Me.Controls.Add(Me.UiLabel2)
        Me.Controls.Add(Me.KsrqDTP)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Name = "查询"
        Me.Text = "FPage1"
        Me.UiGroupBox1.ResumeLayout(False)
        CType(Me.sjDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UiGroupBox1 As Sunny.UI.UIGroupBox
    Friend WithEvents sjDGV As Sunny.UI.UIDataGridView
    Friend WithEvents JsrqDTP As Sunny.UI.UIDatePicker
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents KsrqDTP As Sunny.UI.UIDatePicker
    Friend WithEvents rqCB As Sunny.UI.UICheckBox
    Friend WithEvents XmTB As Sunny.UI.UITextBox
    Friend WithEvents ZyhTB As Sunny.UI.UITextBox
    Friend WithEvents ZyhLabel As Sunny.UI.UILabel
    Friend WithEvents XMLabel As Sunny.UI.UILabel
    Friend WithEvents HfButton As Sunny.UI.UIButton
    Friend WithEvents BfButton As Sunny.UI.UIButton
    Friend WithEvents DrButton As Sunny.UI.UIButton
    Friend WithEvents DcButton As Sunny.UI.UIButton
    Friend WithEvents ScButton As Sunny.UI.UIButton
    Friend WithEvents XgButton As Sunny.UI.UIButton
    Friend WithEvents DyButton As Sunny.UI.UIButton
    Friend WithEvents CxButton As Sunny.UI.UIButton
    Friend WithEvents Xg2Button As Sunny.UI.UIButton
    Friend WithEvents grid As unvell.ReoGrid.ReoGridControl
    Friend WithEvents YyTB As Sunny.UI.UITextBox
End Class
