Namespace Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 用户
    Inherits Sunny.UI.UIPage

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.XG1TB = New Sunny.UI.UITextBox()
        Me.XGButton = New Sunny.UI.UIButton()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.TJ1TB = New Sunny.UI.UITextBox()
        Me.TJButton = New Sunny.UI.UIButton()
        Me.CXTB = New Sunny.UI.UITextBox()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.SCButton = New Sunny.UI.UIButton()
        Me.CXButton = New Sunny.UI.UIButton()
        Me.UiLabel21 = New Sunny.UI.UILabel()
        Me.HC1TB = New Sunny.UI.UITextBox()
        Me.UiGroupBox7 = New Sunny.UI.UIGroupBox()
        Me.DGV1 = New Sunny.UI.UIDataGridView()
        Me.TJ2TB = New Sunny.UI.UITextBox()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.XG2TB = New Sunny.UI.UITextBox()
        Me.UiPanel1 = New Sunny.UI.UIPanel()
        Me.TJ3CB = New Sunny.UI.UIComboBox()
        Me.XG3CB = New Sunny.UI.UIComboBox()
        Me.UiGroupBox7.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XG1TB
        '
        Me.XG1TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.XG1TB.FillColor = System.Drawing.Color.White
        Me.XG1TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XG1TB.Location = New System.Drawing.Point(361, 189)
        Me.XG1TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XG1TB.Maximum = 2147483647.0R
        Me.XG1TB.Minimum = -2147483648.0R
        Me.XG1TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.XG1TB.Name = "XG1TB"
        Me.XG1TB.Padding = New System.Windows.Forms.Padding(5)
        Me.XG1TB.Size = New System.Drawing.Size(80, 29)
        Me.XG1TB.TabIndex = 550
        '
        'XGButton
        '
        Me.XGButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.XGButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XGButton.Location = New System.Drawing.Point(636, 186)
        Me.XGButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.XGButton.Name = "XGButton"
        Me.XGButton.Size = New System.Drawing.Size(100, 35)
        Me.XGButton.TabIndex = 552
        Me.XGButton.Text = "修改"
        '
        'UiLabel2
        '
        Me.UiLabel2.AutoSize = True
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel2.Location = New System.Drawing.Point(312, 193)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel2.TabIndex = 551
        Me.UiLabel2.Text = "修改："
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TJ1TB
        '
        Me.TJ1TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TJ1TB.FillColor = System.Drawing.Color.White
        Me.TJ1TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TJ1TB.Location = New System.Drawing.Point(361, 123)
        Me.TJ1TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TJ1TB.Maximum = 2147483647.0R
        Me.TJ1TB.Minimum = -2147483648.0R
        Me.TJ1TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TJ1TB.Name = "TJ1TB"
        Me.TJ1TB.Padding = New System.Windows.Forms.Padding(5)
        Me.TJ1TB.Size = New System.Drawing.Size(80, 29)
        Me.TJ1TB.TabIndex = 546
        '
        'TJButton
        '
        Me.TJButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TJButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TJButton.Location = New System.Drawing.Point(636, 120)
        Me.TJButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TJButton.Name = "TJButton"
        Me.TJButton.Size = New System.Drawing.Size(100, 35)
        Me.TJButton.TabIndex = 549
        Me.TJButton.Text = "添加"
        '
        'CXTB
        '
        Me.CXTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CXTB.FillColor = System.Drawing.Color.White
        Me.CXTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CXTB.Location = New System.Drawing.Point(361, 46)
        Me.CXTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CXTB.Maximum = 2147483647.0R
        Me.CXTB.Minimum = -2147483648.0R
        Me.CXTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CXTB.Name = "CXTB"
        Me.CXTB.Padding = New System.Windows.Forms.Padding(5)
        Me.CXTB.Size = New System.Drawing.Size(80, 29)
        Me.CXTB.TabIndex = 540
        '
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.Location = New System.Drawing.Point(312, 127)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel1.TabIndex = 548
        Me.UiLabel1.Text = "添加："
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SCButton
        '
        Me.SCButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SCButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.SCButton.Location = New System.Drawing.Point(636, 279)
        Me.SCButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.SCButton.Name = "SCButton"
        Me.SCButton.Size = New System.Drawing.Size(100, 35)
        Me.SCButton.TabIndex = 547
        Me.SCButton.Text = "删除"
        '
        'CXButton
        '
        Me.CXButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CXButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CXButton.Location = New System.Drawing.Point(467, 43)
        Me.CXButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CXButton.Name = "CXButton"
        Me.CXButton.Size = New System.Drawing.Size(100, 35)
        Me.CXButton.TabIndex = 545
        Me.CXButton.Text = "查询"
        '
        'UiLabel21
        '
        Me.UiLabel21.AutoSize = True
        Me.UiLabel21.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel21.Location = New System.Drawing.Point(312, 50)
        Me.UiLabel21.Name = "UiLabel21"
        Me.UiLabel21.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel21.TabIndex = 542
        Me.UiLabel21.Text = "查询："
        Me.UiLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HC1TB
        '
        Me.HC1TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HC1TB.FillColor = System.Drawing.Color.White
        Me.HC1TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HC1TB.Location = New System.Drawing.Point(422, 296)
        Me.HC1TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HC1TB.Maximum = 2147483647.0R
        Me.HC1TB.Minimum = -2147483648.0R
        Me.HC1TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HC1TB.Name = "HC1TB"
        Me.HC1TB.Padding = New System.Windows.Forms.Padding(5)
        Me.HC1TB.ReadOnly = True
        Me.HC1TB.Size = New System.Drawing.Size(145, 29)
        Me.HC1TB.TabIndex = 539
        Me.HC1TB.Text = "缓存用，隐藏"
        Me.HC1TB.Visible = False
        '
        'UiGroupBox7
        '
        Me.UiGroupBox7.Controls.Add(Me.DGV1)
        Me.UiGroupBox7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox7.Location = New System.Drawing.Point(20, 20)
        Me.UiGroupBox7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox7.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox7.Name = "UiGroupBox7"
        Me.UiGroupBox7.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox7.Size = New System.Drawing.Size(270, 378)
        Me.UiGroupBox7.TabIndex = 538
        Me.UiGroupBox7.Text = "用户列表"
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeColumns = False
        Me.DGV1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DGV1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV1.BackgroundColor = System.Drawing.Color.White
        Me.DGV1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV1.EnableHeadersVisualStyles = False
        Me.DGV1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DGV1.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DGV1.Location = New System.Drawing.Point(0, 32)
        Me.DGV1.Name = "DGV1"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.DGV1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV1.RowTemplate.Height = 29
        Me.DGV1.SelectedIndex = -1
        Me.DGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV1.ShowGridLine = True
        Me.DGV1.Size = New System.Drawing.Size(270, 346)
        Me.DGV1.TabIndex = 323
        '
        'TJ2TB
        '
        Me.TJ2TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TJ2TB.FillColor = System.Drawing.Color.White
        Me.TJ2TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TJ2TB.Location = New System.Drawing.Point(454, 123)
        Me.TJ2TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TJ2TB.Maximum = 2147483647.0R
        Me.TJ2TB.Minimum = -2147483648.0R
        Me.TJ2TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TJ2TB.Name = "TJ2TB"
        Me.TJ2TB.Padding = New System.Windows.Forms.Padding(5)
        Me.TJ2TB.Size = New System.Drawing.Size(80, 29)
        Me.TJ2TB.TabIndex = 647
        '
        'UiLabel3
        '
        Me.UiLabel3.AutoSize = True
        Me.UiLabel3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel3.Location = New System.Drawing.Point(467, 96)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(36, 21)
        Me.UiLabel3.TabIndex = 648
        Me.UiLabel3.Text = "key"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel4
        '
        Me.UiLabel4.AutoSize = True
        Me.UiLabel4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel4.Location = New System.Drawing.Point(555, 96)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(42, 21)
        Me.UiLabel4.TabIndex = 649
        Me.UiLabel4.Text = "权限"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel5
        '
        Me.UiLabel5.AutoSize = True
        Me.UiLabel5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel5.Location = New System.Drawing.Point(372, 97)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel5.TabIndex = 650
        Me.UiLabel5.Text = "用户名"
        Me.UiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XG2TB
        '
        Me.XG2TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.XG2TB.FillColor = System.Drawing.Color.White
        Me.XG2TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XG2TB.Location = New System.Drawing.Point(454, 189)
        Me.XG2TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XG2TB.Maximum = 2147483647.0R
        Me.XG2TB.Minimum = -2147483648.0R
        Me.XG2TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.XG2TB.Name = "XG2TB"
        Me.XG2TB.Padding = New System.Windows.Forms.Padding(5)
        Me.XG2TB.Size = New System.Drawing.Size(80, 29)
        Me.XG2TB.TabIndex = 652
        '
        'UiPanel1
        '
        Me.UiPanel1.Font = New System.Drawing.Font("微软雅黑", 16.0!)
        Me.UiPanel1.Location = New System.Drawing.Point(13, 20)
        Me.UiPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiPanel1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiPanel1.Name = "UiPanel1"
        Me.UiPanel1.Size = New System.Drawing.Size(905, 446)
        Me.UiPanel1.TabIndex = 653
        Me.UiPanel1.Text = "非管理员用户，无法操作"
        '
        'TJ3CB
        '
        Me.TJ3CB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.TJ3CB.FillColor = System.Drawing.Color.White
        Me.TJ3CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TJ3CB.Items.AddRange(New Object() {"管理员", "医生", "护士", "其他"})
        Me.TJ3CB.Location = New System.Drawing.Point(542, 123)
        Me.TJ3CB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TJ3CB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.TJ3CB.Name = "TJ3CB"
        Me.TJ3CB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.TJ3CB.Size = New System.Drawing.Size(80, 29)
        Me.TJ3CB.TabIndex = 654
        Me.TJ3CB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XG3CB
        '
        Me.XG3CB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.XG3CB.FillColor = System.Drawing.Color.White
        Me.XG3CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XG3CB.Items.AddRange(New Object() {"管理员", "医生", "护士", "其他"})
        Me.XG3CB.Location = New System.Drawing.Point(542, 189)
        Me.XG3CB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XG3CB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.XG3CB.Name = "XG3CB"
        Me.XG3CB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.XG3CB.Size = New System.Drawing.Size(80, 29)
        Me.XG3CB.TabIndex = 655
        Me.XG3CB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        '用户
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ClientSize = New System.Drawing.Size(998, 500)
        Me.Controls.Add(Me.XG3CB)
        Me.Controls.Add(Me.UiPanel1)
        Me.Controls.Add(Me.TJ3CB)
        Me.Controls.Add(Me.XGButton)
        Me.Controls.Add(Me.XG2TB)
        Me.Controls.Add(Me.UiLabel5)
        Me.Controls.Add(Me.UiLabel4)
        Me.Controls.Add(Me.UiLabel3)
        Me.Controls.Add(Me.TJ2TB)
        Me.Controls.Add(Me.XG1TB)
        Me.Controls.Add(Me.UiLabel2)
        Me.Controls.Add(Me.TJ1TB)
        Me.Controls.Add(Me.TJButton)
        Me.Controls.Add(Me.CXTB)
        Me.Controls.Add(Me.UiLabel1)
        Me.Controls.Add(Me.SCButton)
        Me.Controls.Add(Me.CXButton)
        Me.Controls.Add(Me.UiLabel21)
        Me.Controls.Add(Me.HC1TB)
        Me.Controls.Add(Me.UiGroupBox7)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "用户"
        Me.Text = ""
        Me.UiGroupBox7.ResumeLayout(False)
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents XG1TB As Sunny.UI.UITextBox
    Private WithEvents XGButton As Sunny.UI.UIButton
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents TJ1TB As Sunny.UI.UITextBox
    Private WithEvents TJButton As Sunny.UI.UIButton
    Friend WithEvents CXTB As Sunny.UI.UITextBox
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Private WithEvents SCButton As Sunny.UI.UIButton
    Private WithEvents CXButton As Sunny.UI.UIButton
    Friend WithEvents UiLabel21 As Sunny.UI.UILabel
    Friend WithEvents HC1TB As Sunny.UI.UITextBox
    Friend WithEvents UiGroupBox7 As Sunny.UI.UIGroupBox
    Friend WithEvents DGV1 As Sunny.UI.UIDataGridView
    Friend WithEvents TJ2TB As Sunny.UI.UITextBox
    Friend WithEvents UiLabel3 As Sunny.UI.UILabel
    Friend WithEvents UiLabel4 As Sunny.UI.UILabel
    Friend WithEvents UiLabel5 As Sunny.UI.UILabel
    Friend WithEvents XG2TB As Sunny.UI.UITextBox
    Friend WithEvents UiPanel1 As Sunny.UI.UIPanel
    Friend WithEvents TJ3CB As Sunny.UI.UIComboBox
    Friend WithEvents XG3CB As Sunny.UI.UIComboBox
End Class
End Namespace
