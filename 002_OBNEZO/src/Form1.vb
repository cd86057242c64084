''' <summary>
''' This form is only a status window, and the associations are written by register. Every extension
''' points at the same executable in the folder this program started from, so that file has to sit
''' beside it.
''' </summary>
Public Class Form1
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        register()
    End Sub
    ''' <summary>
    ''' The ProgID is the extension without its dot: ".htm" gives Substring(1, 3) = "htm", so the
    ''' command goes under HKEY_CLASSES_ROOT\htm\shell\open\command. Setting the extension key's
    ''' default value replaces whatever association it had before.
    ''' </summary>
    Private Sub registerhtm()
        Dim key As String = ".htm"

        ' Name of the program that you want to open files with.
        Dim program_name As String = key.Substring(1, key.Length - 1)

        ' Make the .htm extension tell Windows to 
        ' use this program to open it.
        My.Computer.Registry.ClassesRoot.CreateSubKey( _
            key).SetValue("", program_name, _
            Microsoft.Win32.RegistryValueKind.String)

        ' Tell Windows how to make this program open the file.
        ' %l represents the file name in quotes including the path.
        My.Computer.Registry.ClassesRoot.CreateSubKey( _
            program_name & "\shell\open\command").SetValue( _
            "", Application.StartupPath & "\DORRODEX Weblink.exe ""%l"" ", _
            Microsoft.Win32.RegistryValueKind.String)

    End Sub
    ''' <summary>
    ''' Same two writes as registerhtm, with ProgID "css".
    ''' </summary>
    Private Sub registercss()
        Dim key As String = ".css"

        ' Name of the program that you want to open files with.
        Dim program_name As String = key.Substring(1, key.Length - 1)

        ' Make the .css extension tell Windows to 
        ' use this program to open it.
        My.Computer.Registry.ClassesRoot.CreateSubKey( _
            key).SetValue("", program_name, _
            Microsoft.Win32.RegistryValueKind.String)

        ' Tell Windows how to make this program open the file.
        ' %l represents the file name in quotes including the path.
        My.Computer.Registry.ClassesRoot.CreateSubKey( _
            program_name & "\shell\open\command").SetValue( _
            "", Application.StartupPath & "\DORRODEX Weblink.exe ""%l"" ", _
            Microsoft.Win32.RegistryValueKind.String)

    End Sub
    ''' <summary>
    ''' Same two writes as registerhtm, with ProgID "js".
    ''' </summary>
    Private Sub registerjs()
        Dim key As String = ".js"

        ' Name of the program that you want to open files with.
        Dim program_name As String = key.Substring(1, key.Length - 1)

        ' Make the .js extension tell Windows to 
        ' use this program to open it.
        My.Computer.Registry.ClassesRoot.CreateSubKey( _
            key).SetValue("", program_name, _
            Microsoft.Win32.RegistryValueKind.String)

        ' Tell Windows how to make this program open the file.
        ' %l represents the file name in quotes including the path.
        My.Computer.Registry.ClassesRoot.CreateSubKey( _
            program_name & "\shell\open\command").SetValue( _
            "", Application.StartupPath & "\DORRODEX Weblink.exe ""%l"" ", _
            Microsoft.Win32.RegistryValueKind.String)

    End Sub
    ''' <summary>
    ''' Same two writes as registerhtm, with ProgID "yhtml".
    ''' </summary>
    Private Sub registeryhtml()
        Dim key As String = ".yhtml"

        ' Name of the program that you want to open files with.
        Dim program_name As String = key.Substring(1, key.Length - 1)

        ' Make the .yhtml extension tell Windows to 
        ' use this program to open it.
        My.Computer.Registry.ClassesRoot.CreateSubKey( _
            key).SetValue("", program_name, _
            Microsoft.Win32.RegistryValueKind.String)

        ' Tell Windows how to make this program open the file.
        ' %l represents the file name in quotes including the path.
        My.Computer.Registry.ClassesRoot.CreateSubKey( _
            program_name & "\shell\open\command").SetValue( _
            "", Application.StartupPath & "\DORRODEX Weblink.exe ""%l"" ", _
            Microsoft.Win32.RegistryValueKind.String)

    End Sub
    ''' <summary>
    ''' Same two writes as registerhtm, with ProgID "html".
    ''' </summary>
    Private Sub registerhtml()
        Dim key As String = ".html"

        ' Name of the program that you want to open files with.
        Dim program_name As String = key.Substring(1, key.Length - 1)

        ' Make the .html extension tell Windows to 
        ' use this program to open it.
        My.Computer.Registry.ClassesRoot.CreateSubKey( _
            key).SetValue("", program_name, _
            Microsoft.Win32.RegistryValueKind.String)

        ' Tell Windows how to make this program open the file.
        ' %l represents the file name in quotes including the path.
        My.Computer.Registry.ClassesRoot.CreateSubKey( _
            program_name & "\shell\open\command").SetValue( _
            "", Application.StartupPath & "\DORRODEX Weblink.exe ""%l"" ", _
            Microsoft.Win32.RegistryValueKind.String)

    End Sub
    ''' <summary>
    ''' Same two writes as registerhtm, with ProgID "php".
    ''' </summary>
    Private Sub registerphp()
        Dim key As String = ".php"

        ' Name of the program that you want to open files with.
        Dim program_name As String = key.Substring(1, key.Length - 1)

        ' Make the .php extension tell Windows to 
        ' use this program to open it.
        My.Computer.Registry.ClassesRoot.CreateSubKey( _
            key).SetValue("", program_name, _
            Microsoft.Win32.RegistryValueKind.String)

        ' Tell Windows how to make this program open the file.
        ' %l represents the file name in quotes including the path.
        My.Computer.Registry.ClassesRoot.CreateSubKey( _
            program_name & "\shell\open\command").SetValue( _
            "", Application.StartupPath & "\DORRODEX Weblink.exe ""%l"" ", _
            Microsoft.Win32.RegistryValueKind.String)

    End Sub
    ''' <summary>
    ''' Same two writes as registerhtm, with ProgID "yrcdat".
    ''' </summary>
    Private Sub registeryrcdat()
        Dim key As String = ".yrcdat"

        ' Name of the program that you want to open files with.
        Dim program_name As String = key.Substring(1, key.Length - 1)

        ' Make the .yrcdat extension tell Windows to 
        ' use this program to open it.
        My.Computer.Registry.ClassesRoot.CreateSubKey( _
            key).SetValue("", program_name, _
            Microsoft.Win32.RegistryValueKind.String)

        ' Tell Windows how to make this program open the file.
        ' %l represents the file name in quotes including the path.
        My.Computer.Registry.ClassesRoot.CreateSubKey( _
            program_name & "\shell\open\command").SetValue( _
            "", Application.StartupPath & "\DORRODEX Weblink.exe ""%l"" ", _
            Microsoft.Win32.RegistryValueKind.String)

    End Sub
    ''' <summary>
    ''' Any exception from a registry write stops the sequence and gives False. Extensions written
    ''' before the failing one keep their new entries, because nothing is undone.
    ''' </summary>
    Private Function registerprogram()
        Try
            Me.registerhtml()
            Me.registercss()
            Me.registerhtm()
            Me.registerjs()
            Me.registerphp()
            Me.registeryhtml()
            Me.registeryrcdat()

            'if everything goes alright return true
            Return True
        Catch ex As Exception
            'if an error occures return false
            Return False
        End Try
    End Function
    ''' <summary>
    ''' End stops the process at once in both branches, so nothing runs after registration and no
    ''' form closing events fire. The message box is the only failure report and carries no
    ''' exception detail.
    ''' </summary>
    Friend Sub register()
        If registerprogram() = True Then
            End
        Else
            MsgBox("There was a probolem registring the software!", MsgBoxStyle.Critical)
            End
        End If
    End Sub
End Class
