Imports System.IO

' Not parallel: cfgSupport keeps its copy options, events and list cap in shared fields.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module TestFolders
    Friend Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "cfg-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>Writes text to folder/relative, creating the folders on the way.</summary>
    Friend Function Put(ByVal folder As String, ByVal relative As String, ByVal text As String) As String
        Dim fn As String = Path.Combine(folder, relative)
        Directory.CreateDirectory(Path.GetDirectoryName(fn))
        File.WriteAllText(fn, text)
        Return fn
    End Function
End Module
