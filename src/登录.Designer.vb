<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 登录
    Inherits UIForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.edtPassword = New Sunny.UI.UITextBox()
        Me.edtUser = New Sunny.UI.UITextBox()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.UiLabel8 = New Sunny.UI.UILabel()
        Me.btnLogin = New Sunny.UI.UISymbolButton()
        Me.btnExit = New Sunny.UI.UISymbolButton()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.BBCheckBox = New System.Windows.Forms.CheckBox()
        Me.YyTB = New System.Windows.Forms.TextBox()
        Me.SqLB = New Sunny.UI.UILabel()
        Me.LL = New Sunny.UI.UILabel()
        Me.SuspendLayout()
        '
        'edtPassword
        '
        Me.edtPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.edtPassword.FillColor = System.Drawing.Color.White
        Me.edtPassword.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.edtPassword.Location = New System.Drawing.Point(277, 233)
        Me.edtPassword.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.edtPassword.Maximum = 2147483647.0R
        Me.edtPassword.Minimum = -2147483648.0R
        Me.edtPassword.MinimumSize = New System.Drawing.Size(1, 1)
        Me.edtPassword.Name = "edtPassword"
        Me.edtPassword.Padding = New System.Windows.Forms.Padding(5)
        Me.edtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.edtPassword.Size = New System.Drawing.Size(121, 29)
        Me.edtPassword.TabIndex = 670
        Me.edtPassword.Watermark = "请输入密码"
        '
        'edtUser
        '
        Me.edtUser.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.edtUser.FillColor = System.Drawing.Color.White
        Me.edtUser.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.edtUser.Location = New System.Drawing.Point(277, 180)
        Me.edtUser.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.edtUser.Maximum = 2147483647.0R
        Me.edtUser.Minimum = -2147483648.0R
        Me.edtUser.MinimumSize = New System.Drawing.Size(1, 1)
        Me.edtUser.Name = "edtUser"
        Me.edtUser.Padding = New System.Windows.Forms.Padding(5)
        Me.edtUser.Size = New System.Drawing.Size(121, 29)
        Me.edtUser.TabIndex = 668
        Me.edtUser.Watermark = "请输入用户名"
        '
        'UiLabel7
        '
        Me.UiLabel7.AutoSize = True
        Me.UiLabel7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel7.Location = New System.Drawing.Point(196, 237)
        Me.UiLabel7.Name = "UiLabel7"
        Me.UiLabel7.Size = New System.Drawing.Size(73, 21)
        Me.UiLabel7.TabIndex = 669
        Me.UiLabel7.Text = "密   码："
        Me.UiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel8
        '
        Me.UiLabel8.AutoSize = True
        Me.UiLabel8.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel8.Location = New System.Drawing.Point(196, 184)
        Me.UiLabel8.Name = "UiLabel8"
        Me.UiLabel8.Size = New System.Drawing.Size(74, 21)
        Me.UiLabel8.TabIndex = 667
        Me.UiLabel8.Text = "用户名："
        Me.UiLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnLogin
        '
        Me.btnLogin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLogin.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.btnLogin.Location = New System.Drawing.Point(190, 290)
        Me.btnLogin.MinimumSize = New System.Drawing.Size(1, 1)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(100, 35)
        Me.btnLogin.TabIndex = 671
        Me.btnLogin.Text = "登录"
        '
        'btnExit
        '
        Me.btnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExit.FillColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.btnExit.FillHoverColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnExit.FillPressColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnExit.FillSelectedColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnExit.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.btnExit.Location = New System.Drawing.Point(320, 290)
        Me.btnExit.MinimumSize = New System.Drawing.Size(1, 1)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.RectColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.btnExit.RectHoverColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnExit.RectPressColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnExit.RectSelectedColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.btnExit.Size = New System.Drawing.Size(100, 35)
        Me.btnExit.Style = Sunny.UI.UIStyle.Red
        Me.btnExit.StyleCustomMode = True
        Me.btnExit.Symbol = 61453
        Me.btnExit.TabIndex = 673
        Me.btnExit.Text = "退出"
        '
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 24.0!, System.Drawing.FontStyle.Bold)
        Me.UiLabel1.Location = New System.Drawing.Point(144, 101)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(338, 42)
        Me.UiLabel1.TabIndex = 674
        Me.UiLabel1.Text = "血液净化临床应用软件"
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel2
        '
        Me.UiLabel2.AutoSize = True
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel2.Location = New System.Drawing.Point(12, 420)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(96, 21)
        Me.UiLabel2.TabIndex = 675
        Me.UiLabel2.Text = "版本号：2.0"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel3
        '
        Me.UiLabel3.AutoSize = True
        Me.UiLabel3.Font = New System.Drawing.Font("微软雅黑", 14.0!)
        Me.UiLabel3.Location = New System.Drawing.Point(121, 355)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(385, 25)
        Me.UiLabel3.TabIndex = 676
        Me.UiLabel3.Text = "版权：norvalio 重症医学科 elmevia"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel4
        '
        Me.UiLabel4.AutoSize = True
        Me.UiLabel4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel4.Location = New System.Drawing.Point(495, 420)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(96, 21)
        Me.UiLabel4.TabIndex = 677
        Me.UiLabel4.Text = "2022-01-21"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BBCheckBox
        '
        Me.BBCheckBox.AutoSize = True
        Me.BBCheckBox.Location = New System.Drawing.Point(181, 413)
        Me.BBCheckBox.Name = "BBCheckBox"
        Me.BBCheckBox.Size = New System.Drawing.Size(61, 25)
        Me.BBCheckBox.TabIndex = 679
        Me.BBCheckBox.Text = "注册"
        Me.BBCheckBox.UseVisualStyleBackColor = True
        Me.BBCheckBox.Visible = False
        '
        'YyTB
        '
        Me.YyTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.YyTB.Location = New System.Drawing.Point(248, 413)
        Me.YyTB.Name = "YyTB"
        Me.YyTB.Size = New System.Drawing.Size(183, 23)
        Me.YyTB.TabIndex = 678
        Me.YyTB.Text = "norvalio"
        Me.YyTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.YyTB.Visible = False
        '
        'SqLB
        '
        Me.SqLB.AutoSize = True
        Me.SqLB.Font = New System.Drawing.Font("微软雅黑", 24.0!, System.Drawing.FontStyle.Bold)
        Me.SqLB.Location = New System.Drawing.Point(139, 47)
        Me.SqLB.Name = "SqLB"
        Me.SqLB.Size = New System.Drawing.Size(114, 42)
        Me.SqLB.TabIndex = 680
        Me.SqLB.Text = "未授权"
        Me.SqLB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LL
        '
        Me.LL.AutoSize = True
        Me.LL.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.LL.Location = New System.Drawing.Point(97, 154)
        Me.LL.Name = "LL"
        Me.LL.Size = New System.Drawing.Size(433, 21)
        Me.LL.TabIndex = 681
        Me.LL.Text = "已自动填入默认用户名和密码，进入后可在字典/用户中维护"
        Me.LL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '登录
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(603, 450)
        Me.Controls.Add(Me.LL)
        Me.Controls.Add(Me.SqLB)
        Me.Controls.Add(Me.BBCheckBox)
        Me.Controls.Add(Me.YyTB)
        Me.Controls.Add(Me.UiLabel4)
        Me.Controls.Add(Me.UiLabel3)
        Me.Controls.Add(Me.UiLabel2)
        Me.Controls.Add(Me.UiLabel1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnLogin)
        Me.Controls.Add(Me.edtPassword)
        Me.Controls.Add(Me.edtUser)
        Me.Controls.Add(Me.UiLabel7)
        Me.Controls.Add(Me.UiLabel8)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "登录"
        Me.Padding = New System.Windows.Forms.Padding(0)
        Me.ShowTitle = False
        Me.Text = "WORKLOAD"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents edtPassword As UITextBox
    Friend WithEvents edtUser As UITextBox
    Friend WithEvents UiLabel7 As UILabel
    Friend WithEvents UiLabel8 As UILabel
    Friend WithEvents btnLogin As UISymbolButton
    Friend WithEvents btnExit As UISymbolButton
    Friend WithEvents UiLabel1 As UILabel
    Friend WithEvents UiLabel2 As UILabel
    Friend WithEvents UiLabel3 As UILabel
    Friend WithEvents UiLabel4 As UILabel
    Friend WithEvents BBCheckBox As CheckBox
    Friend WithEvents YyTB As TextBox
    Friend WithEvents SqLB As UILabel
    Friend WithEvents LL As UILabel
End Class
