''' <summary>
''' Shows the login form in its own message loop, then starts the main window only if the login form
''' closed with DialogResult OK, so any other way of closing login ends the program.
''' </summary>
Module Program
    ''' <summary>
    ''' 主入口点
    ''' </summary>
    <STAThread>
    Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        Dim formLogin = New 登录
        Application.Run(formLogin)

        Dim isLogged As Boolean = (formLogin.DialogResult = Windows.Forms.DialogResult.OK)

        If isLogged Then
            Dim formHeaderMain = New FHeaderMain()
            Application.Run(formHeaderMain)
        End If

    End Sub

End Module
