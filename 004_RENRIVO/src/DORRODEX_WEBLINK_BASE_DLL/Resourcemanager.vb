' The browser's base library (DORRODEX_WEBLINK_BASE_DLL): hands the windows the images they
' show at run time. The pictures are kept in Resourcemanager.resx; they are blank placeholders.
Namespace DORRODEX_WEBLINK_BASE_DLL
Public Class Resourcemanager
    Private ReadOnly resources As New Global.System.Resources.ResourceManager(GetType(Resourcemanager))

    Private Function returnimage(ByVal name As String) As System.Drawing.Image
        Return CType(resources.GetObject(name), System.Drawing.Image)
    End Function

    Public Function returnapplogo() As System.Drawing.Image
        Return returnimage("applogo")
    End Function

    Public Function returnfaviconholder() As System.Drawing.Image
        Return returnimage("faviconholder")
    End Function

    Public Function returnstop() As System.Drawing.Image
        Return returnimage("stop")
    End Function

    Public Function returnreload() As System.Drawing.Image
        Return returnimage("reload")
    End Function

    Public Function returnapproval() As System.Drawing.Image
        Return returnimage("approval")
    End Function

    Public Function returnlock() As System.Drawing.Image
        Return returnimage("lock")
    End Function

    Public Function returnunlock() As System.Drawing.Image
        Return returnimage("unlock")
    End Function

    Public Function returndelshield() As System.Drawing.Image
        Return returnimage("delshield")
    End Function

    Public Function returnwarningshield() As System.Drawing.Image
        Return returnimage("warningshield")
    End Function
End Class
End Namespace
