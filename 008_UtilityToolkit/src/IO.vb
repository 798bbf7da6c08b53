Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading

''' <summary>
''' File, stream, compression and hash helpers. Every hash is MD5, returned in
''' BitConverter.ToString form ("0A-1B-..."); callers that store 32 characters strip the dashes.
''' </summary>
Public NotInheritable Class IO

    Private Sub New()
    End Sub

#Region "Hashes"
    ''' <summary>Hash of the UTF-8 text of salt followed by s.</summary>
    Public Shared Function HashForString(ByVal s As String, Optional ByVal salt As String = "") As String
        Return HashForBuffer(Encoding.UTF8.GetBytes(If(salt, "") & If(s, "")))
    End Function

    Public Shared Function HashForBuffer(ByVal buffer As Byte()) As String
        Using md5Hash As MD5 = MD5.Create()
            Return BitConverter.ToString(md5Hash.ComputeHash(buffer))
        End Using
    End Function

    ''' <summary>Hash of the stream from its current position to its end.</summary>
    Public Shared Function HashForStream(ByVal s As System.IO.Stream) As String
        Using md5Hash As MD5 = MD5.Create()
            Return BitConverter.ToString(md5Hash.ComputeHash(s))
        End Using
    End Function

    Public Shared Function HashForFile(ByVal fn As String) As String
        Using fs As New System.IO.FileStream(fn, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
            Return HashForStream(fs)
        End Using
    End Function
#End Region

#Region "Bytes and streams"
    ''' <summary>Reads the whole file; FileShare.ReadWrite lets it read a file another handle has open.</summary>
    Public Shared Function FileToByteArray(ByVal fn As String) As Byte()
        Using fs As New System.IO.FileStream(fn, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
            Return StreamToByteArray(fs, CInt(fs.Length))
        End Using
    End Function

    ''' <summary>
    ''' The file as the earlier reader returned it: its buffer was declared with the length as
    ''' upper bound, so one zero byte follows the data. Hashes stored in that era match this.
    ''' </summary>
    Public Shared Function FileToByteArrayLegacy(ByVal fn As String) As Byte()
        Dim data As Byte() = FileToByteArray(fn)
        Array.Resize(data, data.Length + 1)
        Return data
    End Function

    ''' <summary>Reads from the current position to the end; size is the expected length, if known.</summary>
    Public Shared Function StreamToByteArray(ByVal s As System.IO.Stream, Optional ByVal size As Integer = 0) As Byte()
        Using ms As New System.IO.MemoryStream(Math.Max(size, 0))
            s.CopyTo(ms)
            Return ms.ToArray()
        End Using
    End Function

    ''' <summary>Copies up to length bytes from source to target; returns the count copied.</summary>
    Public Shared Function StreamCopyWithProgress(ByVal source As System.IO.Stream, ByVal target As System.IO.Stream, ByVal length As Long) As Long
        Dim buffer(65535) As Byte
        Dim copied As Long = 0
        Do While copied < length
            Dim n As Integer = source.Read(buffer, 0, CInt(Math.Min(buffer.Length, length - copied)))
            If n <= 0 Then Exit Do
            target.Write(buffer, 0, n)
            copied += n
        Loop
        Return copied
    End Function

    Public Shared Function CompressGZ(ByVal data As Byte()) As Byte()
        Using ms As New System.IO.MemoryStream()
            Using gz As New GZipStream(ms, CompressionMode.Compress)
                gz.Write(data, 0, data.Length)
            End Using
            Return ms.ToArray()
        End Using
    End Function

    Public Shared Function DecompressGZ(ByVal data As Byte()) As Byte()
        Using gz As New GZipStream(New System.IO.MemoryStream(data), CompressionMode.Decompress)
            Return StreamToByteArray(gz, data.Length * 4)
        End Using
    End Function
#End Region

#Region "Folders and file cleanup"
    ''' <summary>Creates the folder and every missing parent.</summary>
    Public Shared Sub CheckAndCreateFolderTree(ByVal folderPath As String)
        If Not System.IO.Directory.Exists(folderPath) Then
            System.IO.Directory.CreateDirectory(folderPath)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the files in folderPath matching fileMask that were last written more than
    ''' ageInDays days ago (-1: every file), at most maxFiles of them. Files that cannot be
    ''' deleted (in use) are skipped. Returns the count deleted.
    ''' </summary>
    Public Shared Function CleanupOldFiles(ByVal folderPath As String, ByVal fileMask As String, ByVal ageInDays As Integer,
                                           Optional ByVal maxFiles As Integer = Integer.MaxValue) As Integer
        Dim cutoff As DateTime = Now.AddDays(-ageInDays)
        Dim deleted As Integer = 0
        If Not System.IO.Directory.Exists(folderPath) Then Return 0
        For Each fn As String In System.IO.Directory.GetFiles(folderPath, fileMask)
            If deleted >= maxFiles Then Exit For
            Try
                If System.IO.File.GetLastWriteTime(fn) < cutoff Then
                    System.IO.File.SetAttributes(fn, System.IO.FileAttributes.Normal)
                    System.IO.File.Delete(fn)
                    deleted += 1
                End If
            Catch ex As Exception
                Trace.WriteLine(String.Format("{0}: CleanupOldFiles could not delete {1} - {2}", Sys.LogTime(), fn, ex.Message))
            End Try
        Next
        Return deleted
    End Function

    ''' <summary>CleanupOldFiles on a thread-pool thread.</summary>
    Public Shared Sub CleanupOldFilesInBackground(ByVal folderPath As String, ByVal fileMask As String, ByVal ageInDays As Integer, ByVal maxFiles As Integer)
        ThreadPool.QueueUserWorkItem(Sub() CleanupOldFiles(folderPath, fileMask, ageInDays, maxFiles))
    End Sub

    ''' <summary>A file to delete once DelaySeconds have passed, tried again while it is locked.</summary>
    Public Class FileToBeDeletedLater
        Public ReadOnly FileName As String
        Public ReadOnly DelaySeconds As Double
        Public Attempts As Integer

        Public Sub New(ByVal fileName As String, ByVal delaySeconds As Double)
            Me.FileName = fileName
            Me.DelaySeconds = delaySeconds
        End Sub
    End Class

    ''' <summary>Deletes the file in the background after its delay; up to 10 tries.</summary>
    Public Shared Sub DeleteFileLater(ByVal toDelete As FileToBeDeletedLater)
        ThreadPool.QueueUserWorkItem(
            Sub()
                Do While toDelete.Attempts < 10
                    toDelete.Attempts += 1
                    Thread.Sleep(CInt(toDelete.DelaySeconds * 1000))
                    Try
                        If System.IO.File.Exists(toDelete.FileName) Then System.IO.File.Delete(toDelete.FileName)
                        Exit Do
                    Catch ex As System.IO.IOException
                    Catch ex As UnauthorizedAccessException
                    End Try
                Loop
            End Sub)
    End Sub
#End Region

End Class
