' Designer-generated part of a partial UserControl. It releases the designer's component container
' on disposal and declares the control's state: a background worker, a native workstation-lock
' import, selection text and URIs, all visible to every part of the partial class.
Imports Awesomium.Core
Imports Shell32
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports Awesomium.Windows.Forms
Imports DORRODEX_WEBLINK_BASE_DLL.Resourcemanager
Imports System.ComponentModel
Imports DevComponents.DotNetBar

Namespace RENRIVO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class appinterface
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base dispose run even if disposing the components throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone; components stays Nothing if the designer added none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private dictaterservice As BackgroundWorker
    ''' <summary>
    ''' Declare imports LockWorkStation from user32, letting this class call the native function
    ''' directly.
    ''' </summary>
    Private Declare Function LockWorkStation Lib "user32" () As Long
    Dim favi As Image
    Private myBool As Boolean
    Dim selectedemailaddress As String
    Dim selectedtext As String
    Friend hasurl As Boolean
    Friend title As String
    Private targetlinkprocessor As Uri

    Dim imagex As Integer
    Dim mediasourceurl As String
    Dim selectedurlcoontext As String
    Dim imagey As Integer
    Dim windowsstate As Integer
    Private fullscreenreturnlink As Uri
End Class
End Namespace
