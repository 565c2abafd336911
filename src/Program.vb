Module Program
    ''' <summary>
    ''' 主入口点
    ''' </summary>
    <STAThread>
    Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        Dim a = New 登录
        Application.Run(a)

        Dim isLogged As Boolean = (a.DialogResult = Windows.Forms.DialogResult.OK)

        If isLogged Then
            Dim formHeaderMain = New FHeaderMain()
            Application.Run(formHeaderMain)
        End If

    End Sub

End Module
