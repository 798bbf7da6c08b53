Imports System.IO

''' <summary>File-tree copy and scan.</summary>
Public Class FileCopyTests

    <Fact>
    Public Sub NestedCopyCopiesOnlyMissingOrChangedFiles()
        ' The source and destination share an identical file and a file with different text. A
        ' third file exists only in the source, two new subfolders deep.
        Dim src As String = NewFolder(), dst As String = NewFolder()
        Put(src, "same.txt", "same")
        Put(src, "changed.txt", "new text")
        Put(src, Path.Combine("sub", "deep", "missing.txt"), "deep")
        Put(dst, "same.txt", "same")
        Put(dst, "changed.txt", "old text")

        Dim copied As New List(Of String)
        ' The handler records the target name of each file about to be copied, so the list shows
        ' which files the copy chose to update.
        Dim h As cfgSupport.BeforeCopyFileEventHandler = Sub(s, e) copied.Add(Path.GetFileName(e.TargetFileName))
        ' BeforeCopyFile is a shared event, so the handler is removed in Finally to keep it from
        ' firing during later tests.
        AddHandler cfgSupport.BeforeCopyFile, h
        Dim failures As Integer
        Try
            failures = cfgSupport.NestedFileCopy(src, dst)
        Finally
            RemoveHandler cfgSupport.BeforeCopyFile, h
        End Try

        ' NestedFileCopy returns the number of failed copies. same.txt is skipped as unchanged and
        ' the missing subfolders are created, so the destination ends with three files.
        Assert.Equal(0, failures)
        Assert.Equal({"changed.txt", "missing.txt"}, copied.OrderBy(Function(x) x).ToArray())
        Assert.Equal("new text", File.ReadAllText(Path.Combine(dst, "changed.txt")))
        Assert.Equal("deep", File.ReadAllText(Path.Combine(dst, "sub", "deep", "missing.txt")))
        Assert.Equal(3, cfgSupport.NestedFileCount(dst))
    End Sub

    <Fact>
    Public Sub CheckForObsoleteReportsOnlyFilesMissingFromTheSource()
        Dim installed As String = NewFolder(), source As String = NewFolder()
        Put(installed, "kept.aspx", "v1")
        Put(installed, "old.aspx", "v1")
        Put(installed, Path.Combine("bin", "gone.dll"), "x")
        Put(source, "kept.aspx", "v2")

        Dim reported As New List(Of String)
        ' Every event is cancelled, so the obsolete check only reports files and changes neither
        ' folder.
        Dim h As cfgSupport.BeforeCopyFileEventHandler = Sub(s, e)
                                                              reported.Add(Path.GetFileName(e.FileName))
                                                              e.Cancel = True
                                                          End Sub
        AddHandler cfgSupport.BeforeCopyFile, h
        Try
            ' CheckForObsolete walks the first folder and raises BeforeCopyFile for each file
            ' absent from the second. kept.aspx exists in both, so it is not reported.
            cfgSupport.NestedFileCopy(installed, source, cfgSupport.FileCopyOptions.CheckForObsolete)
        Finally
            RemoveHandler cfgSupport.BeforeCopyFile, h
        End Try

        Assert.Equal({"gone.dll", "old.aspx"}, reported.OrderBy(Function(x) x).ToArray())
        ' A cancelled report creates no folders in the second tree, and the file there keeps its
        ' own content.
        Assert.False(Directory.Exists(Path.Combine(source, "bin")))
        Assert.Equal("v2", File.ReadAllText(Path.Combine(source, "kept.aspx")))
        ' The missing-files-only option of that copy no longer applies afterwards.
        Assert.True(cfgSupport.UpdateRequired(Path.Combine(installed, "kept.aspx"), Path.Combine(source, "kept.aspx")))
    End Sub

    <Fact>
    Public Sub ProcessTreeSkipsCancelledFolders()
        Dim root As String = NewFolder()
        Put(root, "a.txt", "a")
        Put(root, Path.Combine("keep", "b.txt"), "b")
        Put(root, Path.Combine("skip", "c.txt"), "c")

        Dim found As New List(Of String)
        Dim onFile As cfgSupport.FoundFileEventHandler = Sub(s, e) found.Add(Path.GetFileName(e.FileName))
        ' Cancelling BeforeDirProcess for the folder named skip keeps ProcessTree from raising
        ' FoundFile for c.txt inside it.
        Dim onDir As cfgSupport.BeforeDirProcessEventHandler = Sub(s, e) e.Cancel = Path.GetFileName(e.FileName) = "skip"
        AddHandler cfgSupport.FoundFile, onFile
        AddHandler cfgSupport.BeforeDirProcess, onDir
        Try
            cfgSupport.ProcessTree(root)
        Finally
            RemoveHandler cfgSupport.FoundFile, onFile
            RemoveHandler cfgSupport.BeforeDirProcess, onDir
        End Try
        Assert.Equal({"a.txt", "b.txt"}, found.OrderBy(Function(x) x).ToArray())
    End Sub

    <Fact>
    Public Sub SameSizeFilesAreComparedByHash()
        Dim folder As String = NewFolder()
        ' All three files are three bytes long, so only their contents can tell a from b. a and c
        ' hold the same text.
        Dim a As String = Put(folder, "a.txt", "abc"), b As String = Put(folder, "b.txt", "abd"), c As String = Put(folder, "c.txt", "abc")
        cfgSupport.NestedFileCopy(NewFolder(), NewFolder()) ' clears options a previous copy left set
        Assert.True(cfgSupport.UpdateRequired(a, b))
        Assert.False(cfgSupport.UpdateRequired(a, c))
        ' CopyIfNewer returns True when it copies. After the first call b holds "abc", so the
        ' second call finds nothing to update and returns False.
        Assert.True(cfgSupport.CopyIfNewer(a, b))
        Assert.False(cfgSupport.CopyIfNewer(a, b))
        Assert.Equal("abc", File.ReadAllText(b))
    End Sub
End Class
