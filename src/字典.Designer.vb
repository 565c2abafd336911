<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 字典
    Inherits Sunny.UI.UIPage

    'Page overrides dispose to clean up the component list.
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
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.UTC3 = New Sunny.UI.UITabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.UTC3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(0, 40)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1022, 573)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(0, 40)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1022, 573)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'UTC3
        '
        Me.UTC3.Controls.Add(Me.TabPage1)
        Me.UTC3.Controls.Add(Me.TabPage2)
        Me.UTC3.Controls.Add(Me.TabPage3)
        Me.UTC3.Controls.Add(Me.TabPage4)
        Me.UTC3.Controls.Add(Me.TabPage5)
        Me.UTC3.Controls.Add(Me.TabPage6)
        Me.UTC3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UTC3.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.UTC3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UTC3.ItemSize = New System.Drawing.Size(110, 40)
        Me.UTC3.Location = New System.Drawing.Point(0, 0)
        Me.UTC3.MenuStyle = Sunny.UI.UIMenuStyle.Custom
        Me.UTC3.Name = "UTC3"
        Me.UTC3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UTC3.SelectedIndex = 0
        Me.UTC3.Size = New System.Drawing.Size(1022, 613)
        Me.UTC3.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.UTC3.TabBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.UTC3.TabIndex = 23
        Me.UTC3.TabSelectedColor = System.Drawing.SystemColors.ButtonHighlight
        Me.UTC3.TabUnSelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(0, 40)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1022, 573)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(0, 40)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1022, 573)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(0, 40)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1022, 573)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(0, 40)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1022, 573)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        '字典
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 613)
        Me.Controls.Add(Me.UTC3)
        Me.Name = "字典"
        Me.Text = "FPage1"
        Me.UTC3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents UTC3 As UITabControl
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TabPage6 As TabPage
End Class
