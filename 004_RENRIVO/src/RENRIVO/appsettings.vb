' Declares the designer half of a settings form built on DotNetBar's Metro form, holding its
' buttons, labels, pictures, text box, combo box, touch keyboard and link label, plus fields
' holding the running product version. InitializeComponent must run in the constructor before any
' control field is used, and Dispose releases the designer-owned component container before the
' base form disposes itself.
Imports DevComponents.DotNetBar
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports DevComponents.DotNetBar.Controls

Namespace RENRIVO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class appsettings
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX11 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX47 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TouchKeyboard1 As DevComponents.DotNetBar.Keyboard.TouchKeyboard
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX48 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboBoxEx3 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents LabelX49 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonX12 As DevComponents.DotNetBar.ButtonX

    Dim homapeg As String
    Friend downloadurl As String
    Dim webstringer As New Net.WebClient
    ''' <summary>
    ''' A String initialised from the integer 0, so it holds "0" until it is replaced.
    ''' </summary>
    Dim downloadedversion As String = 0
    Dim currentversion As String = Application.ProductVersion

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
