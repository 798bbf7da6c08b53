''' <summary>IO helpers.</summary>
Public Class IOTests
    <Fact>
    Public Sub HashesAgreeAcrossFileBufferAndStream()
        ' TempFolder gives each test its own new folder under the temp path.
        Dim fn As String = System.IO.Path.Combine(TempFolder(), "data.bin")
        System.IO.File.WriteAllText(fn, "hello")
        Dim h As String = IO.HashForFile(fn)
        ' All the other hashing routes must agree with this fixed value for "hello", written as
        ' dash-separated hex pairs.
        Assert.Equal("5D-41-40-2A-BC-4B-2A-76-B9-71-9D-91-10-17-C5-92", h)
        Assert.Equal(h, IO.HashForBuffer(IO.FileToByteArray(fn)))
        Assert.Equal(h, IO.HashForString("hello"))
        ' HashForString("lo", "hel") matches the hash of "hello", so the second argument is hashed
        ' ahead of the first.
        Assert.Equal(IO.HashForString("lo", "hel"), h)
        ' The legacy reader's bytes hash differently, so its result is not the plain file content.
        Assert.NotEqual(h, IO.HashForBuffer(IO.FileToByteArrayLegacy(fn)))
    End Sub

    <Fact>
    Public Sub GzipAndStreamCopy()
        Dim data As Byte() = Text.Encoding.UTF8.GetBytes(New String("x"c, 5000))
        Dim packed As Byte() = IO.CompressGZ(data)
        ' 5000 repeated bytes pack under 200 bytes, and the first two bytes are the gzip header
        ' signature.
        Assert.True(packed.Length < 200 AndAlso packed(0) = 31 AndAlso packed(1) = 139)
        Assert.Equal(data, IO.DecompressGZ(packed))
        Dim target As New System.IO.MemoryStream()
        ' The third argument caps the copy: only 1000 of the 5000 bytes reach the target, and that
        ' count is returned.
        Assert.Equal(1000L, IO.StreamCopyWithProgress(New System.IO.MemoryStream(data), target, 1000))
        Assert.Equal(1000L, target.Length)
        ' With 10 as the argument, StreamToByteArray still returns all 5000 bytes.
        Assert.Equal(data, IO.StreamToByteArray(New System.IO.MemoryStream(data), 10))
    End Sub

    <Fact>
    Public Sub CleanupRemovesOnlyOldMatchingFiles()
        Dim folder As String = System.IO.Path.Combine(TempFolder(), "logs", "old")
        IO.CheckAndCreateFolderTree(folder)
        For Each name As String In {"a.log", "b.log", "c.txt", "new.log"}
            System.IO.File.WriteAllText(System.IO.Path.Combine(folder, name), name)
            ' Every file except new.log is backdated 200 days.
            If name <> "new.log" Then System.IO.File.SetLastWriteTime(System.IO.Path.Combine(folder, name), Now.AddDays(-200))
        Next
        ' With 120 days and "*.log", only a.log and b.log go; c.txt does not match and new.log is
        ' too new.
        Assert.Equal(2, IO.CleanupOldFiles(folder, "*.log", 120))
        Assert.Equal({"c.txt", "new.log"}, System.IO.Directory.GetFiles(folder).Select(Function(f) System.IO.Path.GetFileName(f)).OrderBy(Function(f) f).ToArray())
        ' An age of -1 removes every matching file whatever its date, here c.txt and new.log.
        Assert.Equal(2, IO.CleanupOldFiles(folder, "*.*", -1))
    End Sub

    <Fact>
    Public Sub DeleteFileLaterRemovesTheFile()
        Dim fn As String = System.IO.Path.Combine(TempFolder(), "later.tmp")
        System.IO.File.WriteAllText(fn, "x")
        ' The loop below polls for up to 10 seconds, since the deletion happens after a delay
        ' rather than inside this call.
        IO.DeleteFileLater(New IO.FileToBeDeletedLater(fn, 0.1))
        Dim until As DateTime = Now.AddSeconds(10)
        Do While System.IO.File.Exists(fn) AndAlso Now < until
            Threading.Thread.Sleep(50)
        Loop
        Assert.False(System.IO.File.Exists(fn))
    End Sub
End Class
