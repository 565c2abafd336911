Imports Sunny.UI.Demo.Forms

''' <summary>
''' Hosts six child forms, one per tab page, each built with this form passed to its constructor and
''' embedded borderless to fill its page.
''' </summary>
Public Class 字典

    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub

    ''' <summary>
    ''' Each block follows the same order: create the form, clear TopLevel before setting Parent (a
    ''' top-level form cannot be added to a control), set the tab caption, strip the border, dock,
    ''' then Show, since an embedded form stays hidden until shown.
    ''' </summary>
    Private Sub 字典_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim ChildForm As New 治疗模式(Me)
        ChildForm.TopLevel = False                          '锁定子窗体不是顶层窗体
        ChildForm.Parent = Me.TabPage1
        ' Captions are assigned here, so any tab text set in the designer is replaced at load
        ' time.
        TabPage1.Text = "治疗模式"
        ChildForm.FormBorderStyle = Windows.Forms.FormBorderStyle.None           '将窗体标题栏去掉
        ChildForm.Dock = DockStyle.Fill                     '将窗体填充整个窗体用户区域
        ChildForm.Show()                                     '显示子窗体

        Dim ChildForm1 As New 抗凝方式(Me)
        ChildForm1.TopLevel = False                          '锁定子窗体不是顶层窗体
        ChildForm1.Parent = Me.TabPage2
        TabPage2.Text = "抗凝方式"
        ChildForm1.FormBorderStyle = Windows.Forms.FormBorderStyle.None           '将窗体标题栏去掉
        ChildForm1.Dock = DockStyle.Fill                     '将窗体填充整个窗体用户区域
        ChildForm1.Show()                                     '显示子窗体

        Dim ChildForm2 As New 血滤器(Me)
        ChildForm2.TopLevel = False                          '锁定子窗体不是顶层窗体
        ChildForm2.Parent = Me.TabPage3
        TabPage3.Text = "血滤器"
        ChildForm2.FormBorderStyle = Windows.Forms.FormBorderStyle.None           '将窗体标题栏去掉
        ChildForm2.Dock = DockStyle.Fill                     '将窗体填充整个窗体用户区域
        ChildForm2.Show()                                     '显示子窗体

        Dim ChildForm3 As New 血浆分离器(Me)
        ChildForm3.TopLevel = False                          '锁定子窗体不是顶层窗体
        ChildForm3.Parent = Me.TabPage4
        TabPage4.Text = "血浆分离器"
        ChildForm3.FormBorderStyle = Windows.Forms.FormBorderStyle.None           '将窗体标题栏去掉
        ChildForm3.Dock = DockStyle.Fill                     '将窗体填充整个窗体用户区域
        ChildForm3.Show()                                     '显示子窗体

        Dim ChildForm4 As New 二级膜(Me)
        ChildForm4.TopLevel = False                          '锁定子窗体不是顶层窗体
        ChildForm4.Parent = Me.TabPage5
        TabPage5.Text = "二级膜"
        ChildForm4.FormBorderStyle = Windows.Forms.FormBorderStyle.None           '将窗体标题栏去掉
        ChildForm4.Dock = DockStyle.Fill                     '将窗体填充整个窗体用户区域
        ChildForm4.Show()                                     '显示子窗体

        ' The 用户 tab is filled the same way as the five above, giving six pages in total.
        Dim ChildForm5 As New 用户(Me)
        ChildForm5.TopLevel = False                          '锁定子窗体不是顶层窗体
        ChildForm5.Parent = Me.TabPage6
        TabPage6.Text = "用户"
        ChildForm5.FormBorderStyle = Windows.Forms.FormBorderStyle.None           '将窗体标题栏去掉
        ChildForm5.Dock = DockStyle.Fill                     '将窗体填充整个窗体用户区域
        ChildForm5.Show()                                     '显示子窗体
        ' Selected after all pages are filled, so the form opens on the 治疗模式 page whatever tab the
        ' designer left selected.
        Me.UTC3.SelectedTab = TabPage1
    End Sub

End Class
