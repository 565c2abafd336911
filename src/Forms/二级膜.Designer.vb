Namespace Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 二级膜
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
        Me.TJTB = New Sunny.UI.UITextBox()
        Me.TJButton = New Sunny.UI.UIButton()
        Me.CXTB = New Sunny.UI.UITextBox()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.SCButton = New Sunny.UI.UIButton()
        Me.CXButton = New Sunny.UI.UIButton()
        Me.Label1 = New Sunny.UI.UILabel()
        Me.UiLabel22 = New Sunny.UI.UILabel()
        Me.UiLabel21 = New Sunny.UI.UILabel()
        Me.HC1TB = New Sunny.UI.UITextBox()
        Me.UiGroupBox7 = New Sunny.UI.UIGroupBox()
        Me.DGV1 = New Sunny.UI.UIDataGridView()
        Me.UiGroupBox7.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TJTB
        '
        Me.TJTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TJTB.FillColor = System.Drawing.Color.White
        Me.TJTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TJTB.Location = New System.Drawing.Point(416, 125)
        Me.TJTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TJTB.Maximum = 2147483647R
        Me.TJTB.Minimum = -2147483648R
        Me.TJTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TJTB.Name = "TJTB"
        Me.TJTB.Padding = New System.Windows.Forms.Padding(5)
        Me.TJTB.Size = New System.Drawing.Size(121, 29)
        Me.TJTB.TabIndex = 560
        '
        'TJButton
        '
        Me.TJButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TJButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TJButton.Location = New System.Drawing.Point(558, 122)
        Me.TJButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TJButton.Name = "TJButton"
        Me.TJButton.Size = New System.Drawing.Size(100, 35)
        Me.TJButton.TabIndex = 563
        Me.TJButton.Text = "添加"
        '
        'CXTB
        '
        Me.CXTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CXTB.FillColor = System.Drawing.Color.White
        Me.CXTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CXTB.Location = New System.Drawing.Point(416, 70)
        Me.CXTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CXTB.Maximum = 2147483647R
        Me.CXTB.Minimum = -2147483648R
        Me.CXTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CXTB.Name = "CXTB"
        Me.CXTB.Padding = New System.Windows.Forms.Padding(5)
        Me.CXTB.Size = New System.Drawing.Size(121, 29)
        Me.CXTB.TabIndex = 555
        '
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.Location = New System.Drawing.Point(367, 129)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel1.TabIndex = 562
        Me.UiLabel1.Text = "添加："
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SCButton
        '
        Me.SCButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SCButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.SCButton.Location = New System.Drawing.Point(558, 232)
        Me.SCButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.SCButton.Name = "SCButton"
        Me.SCButton.Size = New System.Drawing.Size(100, 35)
        Me.SCButton.TabIndex = 561
        Me.SCButton.Text = "删除"
        '
        'CXButton
        '
        Me.CXButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CXButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CXButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CXButton.Location = New System.Drawing.Point(558, 67)
        Me.CXButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CXButton.Name = "CXButton"
        Me.CXButton.Size = New System.Drawing.Size(100, 35)
        Me.CXButton.TabIndex = 559
        Me.CXButton.Text = "查询"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(448, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 22)
        Me.Label1.TabIndex = 558
        Me.Label1.Text = "Label"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel22
        '
        Me.UiLabel22.AutoSize = True
        Me.UiLabel22.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel22.Location = New System.Drawing.Point(367, 23)
        Me.UiLabel22.Name = "UiLabel22"
        Me.UiLabel22.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel22.TabIndex = 557
        Me.UiLabel22.Text = "记录总数："
        Me.UiLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel21
        '
        Me.UiLabel21.AutoSize = True
        Me.UiLabel21.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel21.Location = New System.Drawing.Point(367, 74)
        Me.UiLabel21.Name = "UiLabel21"
        Me.UiLabel21.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel21.TabIndex = 556
        Me.UiLabel21.Text = "查询："
        Me.UiLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HC1TB
        '
        Me.HC1TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HC1TB.FillColor = System.Drawing.Color.White
        Me.HC1TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HC1TB.Location = New System.Drawing.Point(371, 296)
        Me.HC1TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HC1TB.Maximum = 2147483647R
        Me.HC1TB.Minimum = -2147483648R
        Me.HC1TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HC1TB.Name = "HC1TB"
        Me.HC1TB.Padding = New System.Windows.Forms.Padding(5)
        Me.HC1TB.ReadOnly = True
        Me.HC1TB.Size = New System.Drawing.Size(221, 29)
        Me.HC1TB.TabIndex = 554
        Me.HC1TB.Text = "缓存用，隐藏"
        Me.HC1TB.Visible = False
        '
        'UiGroupBox7
        '
        Me.UiGroupBox7.Controls.Add(Me.DGV1)
        Me.UiGroupBox7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox7.Location = New System.Drawing.Point(13, 14)
        Me.UiGroupBox7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox7.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox7.Name = "UiGroupBox7"
        Me.UiGroupBox7.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox7.Size = New System.Drawing.Size(319, 342)
        Me.UiGroupBox7.TabIndex = 553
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
        Me.DGV1.Size = New System.Drawing.Size(319, 310)
        Me.DGV1.TabIndex = 323
        '
        '二级膜
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ClientSize = New System.Drawing.Size(998, 500)
        Me.Controls.Add(Me.TJTB)
        Me.Controls.Add(Me.TJButton)
        Me.Controls.Add(Me.CXTB)
        Me.Controls.Add(Me.UiLabel1)
        Me.Controls.Add(Me.SCButton)
        Me.Controls.Add(Me.CXButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UiLabel22)
        Me.Controls.Add(Me.UiLabel21)
        Me.Controls.Add(Me.HC1TB)
        Me.Controls.Add(Me.UiGroupBox7)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "抗凝方式"
        Me.Text = ""
        Me.UiGroupBox7.ResumeLayout(False)
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TJTB As UITextBox
    Private WithEvents TJButton As UIButton
    Friend WithEvents CXTB As UITextBox
    Friend WithEvents UiLabel1 As UILabel
    Private WithEvents SCButton As UIButton
    Private WithEvents CXButton As UIButton
    Friend WithEvents Label1 As UILabel
    Friend WithEvents UiLabel22 As UILabel
    Friend WithEvents UiLabel21 As UILabel
    Friend WithEvents HC1TB As UITextBox
    Friend WithEvents UiGroupBox7 As UIGroupBox
    Friend WithEvents DGV1 As UIDataGridView
End Class
End Namespace
