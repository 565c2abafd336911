''' <summary>
''' Main form that fills the header's tab control with three pages, shows the user and window title
''' on load, and opens a modal dialog when the user label is clicked.
''' </summary>
Public Class FHeaderMain
    ''' <summary>
    ''' A single dialog instance is created with this form and reused on every click.
    ''' </summary>
    Private 个人 As New 个人(Me)
    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()
        Header.TabControl = MainTabControl
        '在 InitializeComponent() 调用之后添加任何初始化。
        AddPage(New 录入, 1001)
        AddPage(New 查询, 1002)
        AddPage(New 字典, 1003)
        ' Header nodes 0 to 2 map, in order, to the pages added under keys 1001 to 1003.
        Header.SetNodePageIndex(Header.Nodes(0), 1001)
        Header.SetNodePageIndex(Header.Nodes(1), 1002)
        Header.SetNodePageIndex(Header.Nodes(2), 1003)

        Header.SelectedIndex = 0
    End Sub

    Private Sub FHeaderMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        YhmLL.Text = yhm & "（" & qx & "）"
        Me.Text = "血液净化临床应用软件2.0（" & yymc & "）"
    End Sub

    Private Sub YhmLL_Click(sender As Object, e As EventArgs) Handles YhmLL.Click
        个人.ShowDialog()
    End Sub
End Class
