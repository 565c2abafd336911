Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts on a fresh database made from the shipped schema. Drive runs a user action and
''' answers what it shows: message boxes (recording their text), tips, print previews and the
''' modal dialogs that the action opens.
''' </summary>
Public MustInherit Class TestSupport
    Implements IDisposable

    Protected ReadOnly Messages As New List(Of String)
    Private ReadOnly opened As New List(Of Form)

    Protected Sub New()
        Dim database As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "database", "CRRT.mdb")
        If File.Exists(database) Then File.Delete(database)
        yhm = Nothing
        qx = Nothing
    End Sub

    ''' <summary>Shows a form as the program does, so that its Load runs and its buttons click.</summary>
    Protected Function Open(Of T As Form)(form As T) As T
        opened.Add(form)
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Logs in through the login window as a user does.</summary>
    Protected Sub Login(Optional user As String = "elmevia", Optional password As String = "1")
        Dim form As 登录 = Open(New 登录)
        form.edtUser.Text = user
        form.edtPassword.Text = password
        Drive(Sub() form.btnLogin.PerformClick())
    End Sub

    ''' <summary>
    ''' Runs the action; while it waits in a modal loop, every message box is answered (OK when
    ''' answer is True, else Cancel) and every other modal dialog is handed to onDialog, then closed.
    ''' Returns the texts of the message boxes and tips shown.
    ''' </summary>
    Protected Function Drive(action As Action, Optional answer As Boolean = True, Optional onDialog As Action(Of Form) = Nothing) As List(Of String)
        Messages.Clear()
        Dim handled As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If handled.Contains(form) OrElse Not form.Visible Then Continue For
                    If TypeOf form Is UIMessageDialog Then
                        handled.Add(form)
                        Messages.Add(DirectCast(form, UIMessageDialog).Message)
                        form.DialogResult = If(answer, DialogResult.OK, DialogResult.Cancel)
                    ElseIf TypeOf form Is PrintPreviewDialog Then
                        handled.Add(form)
                        Messages.Add("打印预览")
                        Preview = DirectCast(form, PrintPreviewDialog)
                        form.Close()
                    ElseIf form.Modal Then
                        handled.Add(form)
                        ' Posted, so that a message box the dialog opens meets this timer again.
                        form.BeginInvoke(Sub()
                                             If onDialog IsNot Nothing Then onDialog(form)
                                             form.Close()
                                         End Sub)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        For Each tip As Form In Application.OpenForms.OfType(Of UITipForm).ToList()
            Messages.Add(tip.Text)
            tip.Close()
        Next
        Return Messages
    End Function

    ''' <summary>The last print preview that Drive closed.</summary>
    Protected Preview As PrintPreviewDialog

    ''' <summary>A click on a control that has no PerformClick, such as a link label.</summary>
    Protected Shared Sub ClickOn(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks a form's button by its name (some are private to the form).</summary>
    Protected Shared Sub Press(form As Control, name As String)
        DirectCast(form.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    ''' <summary>Picks the list item with this text, as a user does.</summary>
    Protected Shared Sub Choose(list As ComboBox, text As String)
        list.SelectedIndex = list.FindStringExact(text)
    End Sub

    ''' <summary>Types one key into a box; True when the box accepts it.</summary>
    Protected Shared Function TypeKey(box As Control, key As Char) As Boolean
        Dim args As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {args})
        Return Not args.Handled
    End Function

    ''' <summary>Clicks a row of a grid, as a user does.</summary>
    Protected Shared Sub ClickRow(grid As DataGridView, row As Integer)
        grid.ClearSelection()
        grid.Rows(row).Selected = True
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    ''' <summary>Logs in and opens the main window; returns the page under the given header node.</summary>
    Protected Function OpenPage(Of T As Form)(node As Integer, Optional user As String = "elmevia", Optional password As String = "1") As T
        Login(user, password)
        Dim main As FHeaderMain = Open(New FHeaderMain)
        Drive(Sub()
                  main.Header.SelectedIndex = node
                  Application.DoEvents()
              End Sub)
        Return DirectCast(main.MainTabControl.SelectedTab.Controls(0), T)
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In opened
            form.Dispose()
        Next
    End Sub
End Class
