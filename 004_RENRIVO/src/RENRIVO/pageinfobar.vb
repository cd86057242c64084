Namespace RENRIVO
''' <summary>
''' The page's certificate and safety state, filled and placed under the address bar's
''' favicon by userinterface's ShowPageInfo; ButtonX1 (OK, Enter or Esc) closes it.
''' </summary>
Public Class pageinfobar
End Class
End Namespace
