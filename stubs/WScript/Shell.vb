' Replacement for the Windows Script Host's WScript.Shell (found by CreateObject through its ProgId):
' only the shortcut ICTool creates. Save writes a plain text file, one Name=Value line per value set.
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("WScript.Shell")>
Public Class Shell
    Public Function CreateShortcut(ByVal pathLink As String) As Shortcut
        Return New Shortcut(pathLink)
    End Function
End Class

Public Class Shortcut
    Private ReadOnly PathLink As String

    Public Property Description As String
    Public Property IconLocation As String
    Public Property TargetPath As String
    Public Property WindowStyle As Integer
    Public Property WorkingDirectory As String

    Public Sub New(ByVal pathLink As String)
        Me.PathLink = pathLink
    End Sub

    ''' <summary>Writes the shortcut file; a folder that does not exist fails as it does for any file.</summary>
    Public Sub Save()
        File.WriteAllLines(PathLink, {"Description=" & Description, "IconLocation=" & IconLocation, "TargetPath=" & TargetPath,
                                      "WindowStyle=" & WindowStyle, "WorkingDirectory=" & WorkingDirectory})
    End Sub
End Class
