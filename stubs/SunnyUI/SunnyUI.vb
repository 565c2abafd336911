' Stand-in for the SunnyUI control library (not served by the package registry): only the types and
' members that the program's files use, each built on the Windows Forms control it resembles.
Imports System.ComponentModel

Namespace Sunny.UI

    Public Enum UIStyle
        Custom
        Blue
        Green
        Orange
        Red
        Gray
    End Enum

    Public Enum UIMenuStyle
        Custom
        Black
        White
    End Enum

    Public Enum UIDropDownStyle
        DropDown
        DropDownList
    End Enum

    Public Delegate Sub OnValueChanged(sender As Object, value As Boolean)
    Public Delegate Sub OnDateTimeChanged(sender As Object, value As DateTime)

    Public Class UILocalize
        Public Shared InfoTitle As String = "提示"
        Public Shared WarningTitle As String = "警告"
        Public Shared ErrorTitle As String = "错误"
        Public Shared AskTitle As String = "提示"
    End Class

    ''' <summary>A modal message box: the message, OK, and Cancel when the caller asks a question.</summary>
    Public Class UIMessageDialog
        Inherits Form

        Private ReadOnly messageLabel As New Label

        Public Sub New(message As String, title As String, showCancel As Boolean)
            Text = title
            StartPosition = FormStartPosition.CenterScreen
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            ClientSize = New Size(420, 170)
            messageLabel.Text = message
            messageLabel.SetBounds(20, 15, 380, 100)
            Controls.Add(messageLabel)
            Dim ok As New Button With {.Text = "确定", .DialogResult = DialogResult.OK}
            ok.SetBounds(220, 125, 85, 30)
            Controls.Add(ok)
            AcceptButton = ok
            If showCancel Then
                Dim cancel As New Button With {.Text = "取消", .DialogResult = DialogResult.Cancel}
                cancel.SetBounds(315, 125, 85, 30)
                Controls.Add(cancel)
                CancelButton = cancel
            End If
        End Sub

        Public ReadOnly Property Message As String
            Get
                Return messageLabel.Text
            End Get
        End Property

        ''' <summary>
        ''' The style and showMask arguments are ignored: the box is a plain Windows Forms dialog,
        ''' with no theme color and no mask over the owner.
        ''' </summary>
        Public Shared Function ShowMessageDialog(message As String, title As String, showCancel As Boolean, style As UIStyle, Optional showMask As Boolean = False) As Boolean
            Using dialog As New UIMessageDialog(message, title, showCancel)
                Return dialog.ShowDialog() = DialogResult.OK
            End Using
        End Function
    End Class

    ''' <summary>A small note that shows its text and closes itself after the delay.</summary>
    Public Class UITipForm
        Inherits Form

        Private ReadOnly closeTimer As New Timer

        Public Sub New(message As String, delay As Integer)
            Text = message
            FormBorderStyle = FormBorderStyle.None
            ShowInTaskbar = False
            TopMost = True
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(300, 50)
            Controls.Add(New Label With {.Text = message, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
            closeTimer.Interval = Math.Max(delay, 1)
            AddHandler closeTimer.Tick, Sub() Close()
            closeTimer.Start()
        End Sub

        Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
            closeTimer.Dispose()
            MyBase.OnFormClosed(e)
        End Sub
    End Class

    Public Class UIForm
        Inherits Form

        Private _showTitle As Boolean = True

        Public Sub New()
            Font = New Font("微软雅黑", 12)
        End Sub

        ''' <summary>
        ''' Style is only stored for the dialogs to pass on; no colors are applied to the form or
        ''' its controls.
        ''' </summary>
        Public Property Style As UIStyle = UIStyle.Blue

        Public Property ShowTitle As Boolean
            Get
                Return _showTitle
            End Get
            Set(value As Boolean)
                _showTitle = value
                If Not value Then FormBorderStyle = FormBorderStyle.None
            End Set
        End Property

        Public Sub ShowWarningDialog(message As String, Optional showMask As Boolean = False)
            UIMessageDialog.ShowMessageDialog(message, UILocalize.WarningTitle, False, Style, showMask)
        End Sub

        Public Sub ShowErrorDialog(message As String, Optional showMask As Boolean = False)
            UIMessageDialog.ShowMessageDialog(message, UILocalize.ErrorTitle, False, Style, showMask)
        End Sub

        Public Function ShowAskDialog(message As String, Optional showMask As Boolean = False) As Boolean
            Return UIMessageDialog.ShowMessageDialog(message, UILocalize.AskTitle, True, Style, showMask)
        End Function

        Public Sub ShowSuccessTip(message As String, Optional delay As Integer = 1000, Optional floating As Boolean = True)
            ' Success and warning tips are built the same way here and the floating argument is
            ' ignored, so both look alike.
            Call New UITipForm(message, delay).Show()
        End Sub

        Public Sub ShowWarningTip(message As String, Optional delay As Integer = 1000, Optional floating As Boolean = True)
            Call New UITipForm(message, delay).Show()
        End Sub
    End Class

    ''' <summary>A page: a form that the main window hosts with TopLevel = False.</summary>
    Public Class UIPage
        Inherits UIForm

        ''' <summary>
        ''' Nothing in this stub raises Initialize, where SunnyUI raises it when its frame shows the
        ''' page.
        ''' </summary>
        Public Event Initialize As EventHandler
    End Class

    ''' <summary>The header's node bar: clicking a node shows the page set for it with SetNodePageIndex.</summary>
    Public Class UINavBar
        Inherits Panel

        Private Const NodeWidth As Integer = 100
        Private ReadOnly holder As New TreeView
        Private ReadOnly pageIndexes As New Dictionary(Of TreeNode, Integer)
        Private _selectedIndex As Integer = -1

        Public Property NodeInterval As Integer
        Public Property TabControl As TabControl

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public ReadOnly Property Nodes As TreeNodeCollection
            Get
                Return holder.Nodes
            End Get
        End Property

        Public Sub SetNodePageIndex(node As TreeNode, pageIndex As Integer)
            pageIndexes(node) = pageIndex
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                _selectedIndex = value
                Dim pageIndex As Integer
                If TabControl IsNot Nothing AndAlso value >= 0 AndAlso value < Nodes.Count AndAlso pageIndexes.TryGetValue(Nodes(value), pageIndex) Then
                    For Each page As TabPage In TabControl.TabPages
                        If Equals(page.Tag, pageIndex) Then TabControl.SelectedTab = page
                    Next
                End If
                Invalidate()
            End Set
        End Property

        Private Function NodeBounds(index As Integer) As Rectangle
            Return New Rectangle(300 + index * (NodeWidth + NodeInterval), 0, NodeWidth, Height)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For i As Integer = 0 To Nodes.Count - 1
                Dim bounds As Rectangle = NodeBounds(i)
                If i = _selectedIndex Then e.Graphics.FillRectangle(Brushes.LightSteelBlue, bounds)
                TextRenderer.DrawText(e.Graphics, Nodes(i).Text, Font, bounds, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For i As Integer = 0 To Nodes.Count - 1
                If NodeBounds(i).Contains(e.Location) Then SelectedIndex = i
            Next
        End Sub
    End Class

    ''' <summary>A main window with a header node bar above the pages, one tab page each.</summary>
    Public Class UIHeaderMainFrame
        Inherits UIForm

        Public ReadOnly Header As New UINavBar With {.Dock = DockStyle.Top, .Height = 49}
        Public ReadOnly MainTabControl As New UITabControl With {.Dock = DockStyle.Fill}

        Public Sub New()
            ' The pages' own tabs stay hidden: the header's nodes choose the page.
            MainTabControl.SizeMode = TabSizeMode.Fixed
            MainTabControl.ItemSize = New Size(0, 1)
            MainTabControl.Appearance = TabAppearance.FlatButtons
            Controls.Add(MainTabControl)
            Controls.Add(Header)
        End Sub

        Public Sub AddPage(page As UIPage, pageIndex As Integer)
            page.TopLevel = False
            page.FormBorderStyle = FormBorderStyle.None
            page.Dock = DockStyle.Fill
            Dim tabPage As New TabPage(page.Text) With {.Tag = pageIndex}
            tabPage.Controls.Add(page)
            MainTabControl.TabPages.Add(tabPage)
            page.Show()
        End Sub
    End Class

    Public Class UITabControl
        Inherits TabControl

        ''' <summary>
        ''' These four only store their values and nothing here reads them, so they change no colors
        ''' or menu look.
        ''' </summary>
        Public Property MenuStyle As UIMenuStyle
        Public Property TabBackColor As Color
        Public Property TabSelectedColor As Color
        Public Property TabUnSelectedForeColor As Color

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            MyBase.OnDrawItem(e)
            TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, Font, e.Bounds, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    Public Class UITextBox
        Inherits TextBox

        ''' <summary>
        ''' Every property here only stores its value: no watermark is drawn, no fill or border
        ''' color applies, and Maximum and Minimum bound no input.
        ''' </summary>
        Public Property FillColor As Color
        Public Property RectColor As Color
        Public Property Maximum As Double
        Public Property Minimum As Double
        Public Property Watermark As String
        Public Property Style As UIStyle
        Public Property StyleCustomMode As Boolean
        Public Property TextAlignment As ContentAlignment
    End Class

    Public Class UIRichTextBox
        Inherits RichTextBox

        Public Property FillColor As Color
    End Class

    Public Class UIComboBox
        Inherits ComboBox

        ''' <summary>
        ''' FillColor, Watermark and TextAlignment only store their values and change nothing on
        ''' screen.
        ''' </summary>
        Public Property FillColor As Color
        Public Property Watermark As String
        Public Property TextAlignment As ContentAlignment

        Public Shadows Property DropDownStyle As UIDropDownStyle
            Get
                Return If(MyBase.DropDownStyle = ComboBoxStyle.DropDownList, UIDropDownStyle.DropDownList, UIDropDownStyle.DropDown)
            End Get
            Set(value As UIDropDownStyle)
                MyBase.DropDownStyle = If(value = UIDropDownStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property

        ''' <summary>An empty text leaves no item selected, also on a bound list, whose position first moves to 0 and may select the first item.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If String.IsNullOrEmpty(value) Then
                    SelectedIndex = -1
                    ' On a bound list the first -1 can select the first item; the second clears it.
                    If SelectedIndex >= 0 Then SelectedIndex = -1
                End If
                MyBase.Text = value
            End Set
        End Property

        ''' <summary>A bound list selects its item again when DisplayMember changes, so the handlers see its name.</summary>
        Protected Overrides Sub OnDisplayMemberChanged(e As EventArgs)
            MyBase.OnDisplayMemberChanged(e)
            If DataSource IsNot Nothing AndAlso SelectedIndex >= 0 Then OnSelectedIndexChanged(EventArgs.Empty)
        End Sub
    End Class

    Public Class UIDatePicker
        Inherits DateTimePicker

        Public Shadows Event ValueChanged As OnDateTimeChanged

        Public Sub New()
            Format = DateTimePickerFormat.Custom
            CustomFormat = "yyyy-MM-dd"
        End Sub

        ''' <summary>
        ''' These only store their values; MaxLength limits nothing and the symbol numbers draw no
        ''' icons.
        ''' </summary>
        Public Property FillColor As Color
        Public Property MaxLength As Integer
        Public Property SymbolDropDown As Integer
        Public Property SymbolNormal As Integer
        Public Property TextAlignment As ContentAlignment

        ''' <summary>Raised for a change once the control is created, not while the designer sets it up.</summary>
        Protected Overrides Sub OnValueChanged(e As EventArgs)
            MyBase.OnValueChanged(e)
            If IsHandleCreated Then RaiseEvent ValueChanged(Me, Value)
        End Sub
    End Class

    Public Class UIDatetimePicker
        Inherits UIDatePicker

        Public Property DateFormat As String
            Get
                Return CustomFormat
            End Get
            Set(value As String)
                CustomFormat = value
            End Set
        End Property
    End Class

    Public Class UICheckBox
        Inherits CheckBox

        Public Event ValueChanged As OnValueChanged

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent ValueChanged(Me, Checked)
        End Sub
    End Class

    Public Class UIRadioButton
        Inherits RadioButton

        Public Event ValueChanged As OnValueChanged

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent ValueChanged(Me, Checked)
        End Sub
    End Class

    Public Class UILabel
        Inherits Label

        Public Property Style As UIStyle
        Public Property StyleCustomMode As Boolean
    End Class

    Public Class UILinkLabel
        Inherits LinkLabel

        Public Property Style As UIStyle
    End Class

    Public Class UIButton
        Inherits Button

        ''' <summary>
        ''' All these colors and Style only store their values; the button keeps the standard
        ''' Windows Forms look.
        ''' </summary>
        Public Property FillColor As Color
        Public Property FillHoverColor As Color
        Public Property FillPressColor As Color
        Public Property FillSelectedColor As Color
        Public Property RectColor As Color
        Public Property RectHoverColor As Color
        Public Property RectPressColor As Color
        Public Property RectSelectedColor As Color
        Public Property Style As UIStyle
        Public Property StyleCustomMode As Boolean
    End Class

    Public Class UISymbolButton
        Inherits UIButton

        ''' <summary>
        ''' Symbol only stores a number; no icon is drawn.
        ''' </summary>
        Public Property Symbol As Integer
    End Class

    Public Class UIGroupBox
        Inherits GroupBox
    End Class

    ''' <summary>A panel that shows its text in the middle.</summary>
    Public Class UIPanel
        Inherits Panel

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    Public Class UIDataGridView
        Inherits DataGridView

        ''' <summary>
        ''' SelectedIndex only stores a number here; setting it selects no row of the grid, and
        ''' selecting a row does not change it.
        ''' </summary>
        Public Property SelectedIndex As Integer
        Public Property ShowGridLine As Boolean
    End Class

End Namespace
