Imports System.ComponentModel
Imports System.Threading
Imports System.Runtime.InteropServices
Imports DORRODEX_WEBLINK_BASE_DLL
Imports Awesomium.Core
Imports Awesomium.Windows.Forms


Namespace RENRIVO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class userinterface
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Takes no arguments. It only asks for the lock and returns at once, so code after the call
    ''' still runs while the desktop switches to the lock screen.
    ''' </summary>
    Private Declare Function LockWorkStation Lib "user32.dll" () As Long

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base class still releases its window handle when disposing a
        ' child component throws.
        Try
            ' A False disposing means the call comes from the finalizer, where other managed
            ' objects may already be gone, so the container is disposed only on an explicit
            ' Dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ButtonItem14 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TouchKeyboard1 As DevComponents.DotNetBar.Keyboard.TouchKeyboard
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents turbo As DevComponents.DotNetBar.ButtonX

    Private origloc As Point
    Private etarget As String

    'DICTATOR'
    Private dictaterservice As BackgroundWorker
    Private favi As Image

    Private myBool As Boolean

    Private selectedemailaddress As String
    Private selectedtext As String

    Friend hasurl As Boolean 'text containing link
    Friend title As String
    Private targetlinkprocessor As Uri
    Private imagex As Integer 'x location of image
    Private mediasourceurl As String
    Private selectedurlcoontext As String
    Private imagey As Integer 'y location of image
    Private windowsstate As Integer 'specifies the last windows state
    Private fullscreenreturnlink As Uri 'the last address to go back to when go back and on fullscreen.
End Class
End Namespace
