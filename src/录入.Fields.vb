' Declares the fields of the 录入 page, a Sunny.UI UIPage: a component container, the text boxes,
' combo boxes, labels and button it shows, and two private strings.
Imports System.Data.OleDb
Imports Sunny.UI
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Data
Partial Public Class 录入
    Inherits UIPage

    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' WithEvents makes handlers in this class with a Handles clause for these controls attach
    ''' whenever the field is assigned.
    ''' </summary>
    Friend WithEvents AlbTB As UITextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents EjmCB As UIComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents XjflqCB As UIComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents XlqCB As UIComboBox
    Friend WithEvents SjTB As UITextBox
    Friend WithEvents cxTB As UITextBox
    Friend WithEvents SxButton As UIButton
    Friend WithEvents UiLabel5 As UILabel
    Friend WithEvents UiLabel6 As UILabel
    Friend WithEvents UiLabel7 As UILabel
    Friend WithEvents SybLB As UILabel
    Private ZLMSz As String
    Private KNFSz As String
End Class
