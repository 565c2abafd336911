Partial Class FHeaderMain
    Inherits UIHeaderMainFrame

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer = Nothing

    'UserForm 重写 Dispose，以清理组件列表。
    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    Private Sub InitializeComponent()
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("录入")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("查询")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("字典")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FHeaderMain))
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.YhmLL = New Sunny.UI.UILinkLabel()
        Me.Header.SuspendLayout()
        Me.SuspendLayout()
        '
        'Header
        '
        Me.Header.Controls.Add(Me.YhmLL)
        Me.Header.Controls.Add(Me.UiLabel2)
        Me.Header.NodeInterval = 10
        TreeNode22.Name = "节点0"
        TreeNode22.Text = "录入"
        TreeNode23.Name = "节点1"
        TreeNode23.Text = "查询"
        TreeNode24.Name = "节点2"
        TreeNode24.Text = "字典"
        Me.Header.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode22, TreeNode23, TreeNode24})
        Me.Header.Size = New System.Drawing.Size(949, 49)
        '
        'UiLabel2
        '
        Me.UiLabel2.AutoSize = True
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel2.Location = New System.Drawing.Point(25, 15)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel2.TabIndex = 668
        Me.UiLabel2.Text = "用户："
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YhmLL
        '
        Me.YhmLL.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.YhmLL.AutoSize = True
        Me.YhmLL.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.YhmLL.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.YhmLL.LinkColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YhmLL.Location = New System.Drawing.Point(73, 15)
        Me.YhmLL.Name = "YhmLL"
        Me.YhmLL.Size = New System.Drawing.Size(40, 22)
        Me.YhmLL.Style = Sunny.UI.UIStyle.Custom
        Me.YhmLL.TabIndex = 671
        Me.YhmLL.TabStop = True
        Me.YhmLL.Text = "000"
        Me.YhmLL.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        '
        'FHeaderMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(949, 757)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FHeaderMain"
        Me.Text = "血液净化临床应用软件2.0"
        Me.Header.ResumeLayout(False)
        Me.Header.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents YhmLL As Sunny.UI.UILinkLabel
End Class
