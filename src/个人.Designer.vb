<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 个人
    Inherits Sunny.UI.UIForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer = Nothing

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.XGButton = New Sunny.UI.UIButton()
        Me.edt2Password = New Sunny.UI.UITextBox()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.edt1Password = New Sunny.UI.UITextBox()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.edt3Password = New Sunny.UI.UITextBox()
        Me.SuspendLayout()
        '
        'XGButton
        '
        Me.XGButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.XGButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XGButton.Location = New System.Drawing.Point(164, 260)
        Me.XGButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.XGButton.Name = "XGButton"
        Me.XGButton.Size = New System.Drawing.Size(100, 35)
        Me.XGButton.TabIndex = 655
        Me.XGButton.Text = "修改"
        '
        'edt2Password
        '
        Me.edt2Password.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.edt2Password.FillColor = System.Drawing.Color.White
        Me.edt2Password.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.edt2Password.Location = New System.Drawing.Point(187, 153)
        Me.edt2Password.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.edt2Password.Maximum = 2147483647.0R
        Me.edt2Password.Minimum = -2147483648.0R
        Me.edt2Password.MinimumSize = New System.Drawing.Size(1, 1)
        Me.edt2Password.Name = "edt2Password"
        Me.edt2Password.Padding = New System.Windows.Forms.Padding(5)
        Me.edt2Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.edt2Password.Size = New System.Drawing.Size(121, 29)
        Me.edt2Password.TabIndex = 662
        '
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.Location = New System.Drawing.Point(98, 157)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(74, 21)
        Me.UiLabel1.TabIndex = 663
        Me.UiLabel1.Text = "新密码："
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edt1Password
        '
        Me.edt1Password.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.edt1Password.FillColor = System.Drawing.Color.White
        Me.edt1Password.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.edt1Password.Location = New System.Drawing.Point(187, 100)
        Me.edt1Password.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.edt1Password.Maximum = 2147483647.0R
        Me.edt1Password.Minimum = -2147483648.0R
        Me.edt1Password.MinimumSize = New System.Drawing.Size(1, 1)
        Me.edt1Password.Name = "edt1Password"
        Me.edt1Password.Padding = New System.Windows.Forms.Padding(5)
        Me.edt1Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.edt1Password.Size = New System.Drawing.Size(121, 29)
        Me.edt1Password.TabIndex = 660
        '
        'UiLabel3
        '
        Me.UiLabel3.AutoSize = True
        Me.UiLabel3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel3.Location = New System.Drawing.Point(98, 104)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(74, 21)
        Me.UiLabel3.TabIndex = 661
        Me.UiLabel3.Text = "原密码："
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel2
        '
        Me.UiLabel2.AutoSize = True
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel2.Location = New System.Drawing.Point(90, 210)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel2.TabIndex = 664
        Me.UiLabel2.Text = "确认密码："
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edt3Password
        '
        Me.edt3Password.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.edt3Password.FillColor = System.Drawing.Color.White
        Me.edt3Password.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.edt3Password.Location = New System.Drawing.Point(187, 206)
        Me.edt3Password.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.edt3Password.Maximum = 2147483647.0R
        Me.edt3Password.Minimum = -2147483648.0R
        Me.edt3Password.MinimumSize = New System.Drawing.Size(1, 1)
        Me.edt3Password.Name = "edt3Password"
        Me.edt3Password.Padding = New System.Windows.Forms.Padding(5)
        Me.edt3Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.edt3Password.Size = New System.Drawing.Size(121, 29)
        Me.edt3Password.TabIndex = 663
        '
        '个人
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 356)
        Me.Controls.Add(Me.edt3Password)
        Me.Controls.Add(Me.UiLabel2)
        Me.Controls.Add(Me.edt2Password)
        Me.Controls.Add(Me.UiLabel1)
        Me.Controls.Add(Me.edt1Password)
        Me.Controls.Add(Me.UiLabel3)
        Me.Controls.Add(Me.XGButton)
        Me.MaximizeBox = False
        Me.Name = "个人"
        Me.Text = "个人中心"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents XGButton As UIButton
    Friend WithEvents edt2Password As UITextBox
    Friend WithEvents UiLabel1 As UILabel
    Friend WithEvents edt1Password As UITextBox
    Friend WithEvents UiLabel3 As UILabel
    Friend WithEvents UiLabel2 As UILabel
    Friend WithEvents edt3Password As UITextBox
End Class
