' Stand-in written for this project: a plain replacement for the Windows Script Host shell object
' (CreateObject("WScript.Shell"), IWshRuntimeLibrary). CreateShortcut gives a shortcut whose Save
' writes a small text file at the shortcut's path, one "Name=value" line per field (TargetPath,
' Arguments, WorkingDirectory, IconLocation, Description, WindowStyle), from which the program
' can be started again.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace IWshRuntimeLibrary

    Public Interface IWshShortcut
        ReadOnly Property FullName As String
        Property TargetPath As String
        Property Arguments As String
        Property WorkingDirectory As String
        Property IconLocation As String
        Property Description As String
        Property WindowStyle As Integer
        Sub Save()
    End Interface

    <ProgId("WScript.Shell")>
    Public Class WshShell
        ''' <summary>The shortcut at <paramref name="PathLink"/>: the fields of an existing one are read in.</summary>
        Public Function CreateShortcut(PathLink As String) As Object
            Return New WshShortcut(PathLink)
        End Function
    End Class

    Public Class WshShortcut
        Implements IWshShortcut

        Friend Sub New(pathLink As String)
            ' Windows paths are given: their separators are made this system's.
            FullName = pathLink.Replace("\"c, Path.DirectorySeparatorChar)
            If File.Exists(FullName) Then
                For Each line As String In File.ReadAllLines(FullName)
                    Dim i As Integer = line.IndexOf("="c)
                    If i < 0 Then Continue For
                    Dim value As String = line.Substring(i + 1)
                    Select Case line.Substring(0, i)
                        Case "TargetPath" : TargetPath = value
                        Case "Arguments" : Arguments = value
                        Case "WorkingDirectory" : WorkingDirectory = value
                        Case "IconLocation" : IconLocation = value
                        Case "Description" : Description = value
                        Case "WindowStyle" : Integer.TryParse(value, WindowStyle)
                    End Select
                Next
            End If
        End Sub

        Public ReadOnly Property FullName As String Implements IWshShortcut.FullName
        Public Property TargetPath As String = "" Implements IWshShortcut.TargetPath
        Public Property Arguments As String = "" Implements IWshShortcut.Arguments
        Public Property WorkingDirectory As String = "" Implements IWshShortcut.WorkingDirectory
        Public Property IconLocation As String = "" Implements IWshShortcut.IconLocation
        Public Property Description As String = "" Implements IWshShortcut.Description
        Public Property WindowStyle As Integer = 1 Implements IWshShortcut.WindowStyle

        Public Sub Save() Implements IWshShortcut.Save
            File.WriteAllLines(FullName, {
                "TargetPath=" & TargetPath,
                "Arguments=" & Arguments,
                "WorkingDirectory=" & WorkingDirectory,
                "IconLocation=" & IconLocation,
                "Description=" & Description,
                "WindowStyle=" & WindowStyle})
        End Sub
    End Class

End Namespace
