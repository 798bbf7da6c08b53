Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports System.Data.SqlClient
Imports System.IO
Imports System.IO.Compression
Imports System.Reflection
Imports UtilityToolkit.IO
Imports UtilityToolkit.Sys
Imports UtilityToolkit.Strings
Imports UtilityToolkit.General
Imports UtilityToolkit.DataAccessLayerBase
Imports System.Net

Namespace Global.Bradenex.DashboardRemoteInterface
  Public Class RemoteFiles
    Shared b_BradenexCatalogPath As String = String.Empty
    Shared b_BradenexCatalogBackupPath As String = String.Empty
    Shared b_SFLogFilePath As String = String.Empty

    'Default Tracing options.  Clients can over-ride
    Public Shared _SendLogIfDoesNotSayBye As Boolean = False
    ''' <summary>
    ''' Matched case-insensitively against the end of the prior log when deciding whether it closed
    ''' normally.
    ''' </summary>
    Public Shared _SendLogClosureTest As String = "Bye:Normal"

    ''' <summary>
    ''' {0} is RemoteChannelTSID, {1} the log (or backup) folder and {2} the program id. The legacy
    ''' spec has no {1}, so its log and backup names resolve to the same fixed path.
    ''' </summary>
    Public Shared ReadOnly DefaultTraceFileSpec As String = "{1}\{2}@{0}.log"
    Public Shared ReadOnly LegacyTraceFileSpec As String = "c:\Bradenex\{2}@{0}.log"

    Shared ClientTraceLogFN As String = "" 'Name of file XX if logging to XX (note that the current log file may have been rolled to XX-originaldate.
    Shared BackupTraceLogFN As String = "" 'Name of file to rolling copy of Log file (See use of CopyLogToBackupFolder)
    Shared ReadOnly DiagTraceListenerID As String = "SFLog2File"
    Shared FirstLogBackup As Boolean = True


    Shared b_LastConflictMsg As String = String.Empty

    Public Shared ReadOnly Property SFCatalogFolderPath As String
      Get
        If b_BradenexCatalogPath.Length = 0 Then
          b_BradenexCatalogPath = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "Bradenex Catalog")
        End If

        ' The folder is recreated on every access if it has been deleted since the path was
        ' cached.
        If Not System.IO.Directory.Exists(b_BradenexCatalogPath) Then
          System.IO.Directory.CreateDirectory(b_BradenexCatalogPath)
        End If

        Return b_BradenexCatalogPath
      End Get
    End Property

    Public Shared ReadOnly Property SFCatalogBackupFolderPath As String
      Get
        If b_BradenexCatalogBackupPath.Length = 0 Then
          b_BradenexCatalogBackupPath = System.IO.Path.Combine(SFCatalogFolderPath, "Backups")
        End If

        If Not System.IO.Directory.Exists(b_BradenexCatalogBackupPath) Then
          System.IO.Directory.CreateDirectory(b_BradenexCatalogBackupPath)
        End If

        Return b_BradenexCatalogBackupPath
      End Get
    End Property

    Public Shared ReadOnly Property SFLogFilePath As String
      Get
        If b_SFLogFilePath.Length = 0 Then
          ' The log folder is LocalApplicationData\Bradenex\Log Files, with each level created if
          ' missing.
          Dim p As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
          Dim SubPaths() As String = {"Bradenex", "Log Files"}
          For Each subP In SubPaths
            p = IO.Path.Combine(p, subP)
            If IO.Directory.Exists(p) = False Then
              IO.Directory.CreateDirectory(p)
            End If
          Next

          b_SFLogFilePath = p
        End If
        Return b_SFLogFilePath
      End Get
    End Property

    Public Shared Function ForceSendLog() As Boolean
      ' The presence of this marker file forces prior logs to be sent even when they closed
      ' normally.
      Return File.Exists("C:\Bradenex\sfDashSendLogs.dev")
    End Function

    ''' <summary> Indicate that tracelog files that haven't been properly closed should be sent to server </summary>
    ''' <param name="properClosure"></param>
    Public Shared Sub SendFailedLogs(ByVal properClosure As String)
      _SendLogIfDoesNotSayBye = True
      ' A null or empty argument keeps the current closure text.
      If String.IsNullOrEmpty(properClosure) = False Then
        _SendLogClosureTest = properClosure
      End If
    End Sub

    ''' <summary></summary>
    ''' <param name="fullFileSpec">Full path or path containing parameters that will be filled in based on .NET or web app trace type (e.g., "c:\Spiftire\{0}@{2}.log",  DefaultTraceFileSpec, or LegacyTraceFileSpec)</param>
    ''' <returns>The full path of the trace log actually used.  If renaming prior logs was successful, this will differ from the initial requested path because {0} is replaced with the current date and time</returns>
    Public Shared Function StartClientTraceLog(ByVal fullFileSpec As String, ByVal progID As String) As String

      Try
        Dim renamedPriorTraceFN As String = ""
        Dim priorDeletionError As String = ""

        ' Spec placeholders are {0} = RemoteChannelTSID, {1} = folder and {2} = progID. The backup
        ' name uses the same spec but the backup folder. A spec with no "{" leaves
        ' BackupTraceLogFN unchanged, so CopyLogToBackupFolder copies to that earlier value.
        If fullFileSpec.IndexOf("{") >= 0 Then
          Dim requestedFileSpec As String = fullFileSpec
          fullFileSpec = String.Format(requestedFileSpec, RemoteChannelLink.RemoteChannelTSID, SFLogFilePath, progID)
          BackupTraceLogFN = String.Format(requestedFileSpec, RemoteChannelLink.RemoteChannelTSID, SFCatalogBackupFolderPath, progID)
        End If

        If File.Exists(fullFileSpec) Then
          Try
            If _SendLogIfDoesNotSayBye Then
              Dim newPriorLines As String = UtilityToolkit.Strings.FileToStr(fullFileSpec)
              ' LastIndexOf returns -1 when the closure text is absent, so the log counts as
              ' unclosed unless the text appears in its last 64 characters. For a 1000-character
              ' log, a match at index 950 passes, but one at index 900 (below 936) does not.
              Dim priorByeMsgMissing As Boolean = newPriorLines.LastIndexOf(_SendLogClosureTest, StringComparison.CurrentCultureIgnoreCase) < newPriorLines.Length - 64   '30 chars past trace start location should pass for start, but in all cases - want length.)

              ' Only logs over 250 characters are considered, so a log holding little more than
              ' its start banner is never reported.
              If newPriorLines.Length > 250 Then    'Used to be set to 5, which would never happen due to the log start message!
                If priorByeMsgMissing OrElse RemoteFiles.ForceSendLog Then
                  UtilityToolkit.Sys.AssertionReport(String.Format("Client {0} Log - {1}", progID, CStr(IIf(priorByeMsgMissing, "Partial", "Forced"))), newPriorLines.Replace(vbCrLf, "<br />" & vbCrLf))
                End If
              End If
            End If

            'Roll old logs to unique timestamped name
            Dim priorLogFI As New FileInfo(fullFileSpec)
            ' The old log is renamed by inserting "-yyyyMMdd@HHmm#<process id>" before ".log",
            ' taken from its last write time. The process id keeps names apart when two instances
            ' roll the same log in the same minute.
            renamedPriorTraceFN = fullFileSpec.Replace(".log", priorLogFI.LastWriteTime.ToString("-yyyyMMdd@HHmm") & "#" & Process.GetCurrentProcess.Id.ToString & ".log")
            priorLogFI.MoveTo(renamedPriorTraceFN)

          Catch ex As Exception
            priorDeletionError = "Old Log Maintenance Issue: " & ex.Message
          End Try

          'Cleanup older log files after the full file spec has been used to create SF instance trace name and log backup
          CleanupOldFilesInBackground(UtilityToolkit.Strings.JustPath(fullFileSpec), "*.log", 120, 200)  '0.3s, each in separate thread for maybe 10% of users, with none requesting logging
        End If

        'New current log will be the unqualified/original name
        AddTraceListener(fullFileSpec)
        Trace.WriteLine(String.Format("Logging to [{0}]  ", JustPath(fullFileSpec)))
        If renamedPriorTraceFN.Length > 0 Then
          Trace.WriteLine(String.Format("Prior log renamed to [{0}]  ", renamedPriorTraceFN))
        End If
        If priorDeletionError.Length > 0 Then
          Trace.WriteLine(String.Format("{0}", priorDeletionError))
        End If

        ClientTraceLogFN = fullFileSpec
        StartClientTraceLog = fullFileSpec
      Catch ex As IO.IOException
        Trace.WriteLine(String.Format("Could not enable trace listener to {0} - {1}", fullFileSpec, ex.Message))
        Return Nothing
      End Try

    End Function

    Private Shared Sub AddTraceListener(ByVal fn As String)
      Dim tl As New TextWriterTraceListener(fn)
      tl.Name = DiagTraceListenerID
      Trace.Listeners.Add(tl)
      ' AutoFlush makes every trace line reach the file immediately, so a log read, copied or left
      ' by a crash is complete up to its last line.
      Trace.AutoFlush = True
    End Sub

    Public Shared Function GetTraceLogContents(ByVal asHTML As Boolean) As String
      If String.IsNullOrEmpty(ClientTraceLogFN) Then
        Return "Logging is not enabled"
      End If

      Trace.WriteLine(String.Format("{0}: Suspending logging to copy log file ", Now.ToLongTimeString))
      Trace.Flush() 'Need to ensure that no lines are lost here
      Dim s As String
      SyncLock ClientTraceLogFN
        Dim l As TraceListener = Trace.Listeners(DiagTraceListenerID)
        If l IsNot Nothing Then
          ' Closing the listener releases the file handle so the file can be read. The re-added
          ' TextWriterTraceListener then appends to the same file.
          l.Close()
          Trace.Listeners.Remove(l)
        End If
      End SyncLock

      s = FileToStr(ClientTraceLogFN)         'File name should be retained
      AddTraceListener(ClientTraceLogFN)
      Trace.WriteLine(String.Format("{0}: Logging has resumed ", Now.ToLongTimeString))

      ' 2 ^ 15 is 32768. A longer log keeps its first 1024 and last 32767 characters around a snip
      ' marker; for example, a 50,000-character log loses its middle 16,209 characters.
      If s.Length > (2 ^ 15) Then
        s = s.Substring(0, 1024) & vbCrLf & " - snip - " & vbCrLf & s.Substring(s.Length - (2 ^ 15 - 1))   'Client will reject logs over 32k - so we just show the start and end
      End If

      If asHTML Then
        s = s.Replace(vbCrLf, "<br />" & vbCrLf)
      End If

      Return s
    End Function

    Public Shared Function PauseTrace(ByVal msg As String, Optional ByVal silent As Boolean = False) As Boolean
      If String.IsNullOrEmpty(ClientTraceLogFN) Then
        Return False
      End If
      If silent = False Then
        Trace.WriteLine(String.Format("{0}: Suspending logging {1} ", Now.ToLongTimeString, msg))
      End If
      Trace.Flush() 'Need to ensure that no lines are lost here

      SyncLock ClientTraceLogFN
        Dim l As TraceListener = Trace.Listeners(DiagTraceListenerID)
        If l IsNot Nothing Then
          l.Close()
          Trace.Listeners.Remove(l)
        End If
      End SyncLock

      Return True
    End Function

    Public Shared Function ResumeTrace(ByVal msg As String) As Boolean
      If String.IsNullOrEmpty(ClientTraceLogFN) Then
        Return False
      End If
      Trace.Flush() 'Need to ensure that no lines are lost here

      SyncLock ClientTraceLogFN
        Dim l As TraceListener = Trace.Listeners(DiagTraceListenerID)
        ' A listener is added only if none is registered under DiagTraceListenerID, so repeated
        ' calls never create duplicates. A Nothing msg resumes without writing a message.
        If l Is Nothing Then
          AddTraceListener(ClientTraceLogFN)
          If msg IsNot Nothing Then
            Trace.WriteLine(String.Format("{0}: Logging has resumed {1}", Now.ToLongTimeString, msg))
          End If
        End If

      End SyncLock

      Return True
    End Function

    Public Shared Function CopyLogToBackupFolder() As Boolean
      Dim Success As Boolean = True
      If String.IsNullOrEmpty(ClientTraceLogFN) Then
        Return False
      End If
      ' Logging is paused silently so the log file is closed and complete while it is copied.
      PauseTrace("", True)
      Dim msg As String = Nothing
      Try
        File.Copy(ClientTraceLogFN, BackupTraceLogFN, True)
      Catch ex As Exception
        msg = String.Format("Copy Failed: {0}", ex.Message)
        Success = False
      Finally
        ' The "after copy" message is written only for the first successful backup; a failed copy
        ' is always reported.
        If String.IsNullOrEmpty(msg) AndAlso FirstLogBackup Then
          msg = String.Format("after copy to {0}", BackupTraceLogFN)
        End If
        ResumeTrace(msg)
        If FirstLogBackup Then
          ' The backup folder is cleaned only on the first backup in the process.
          CleanupOldFilesInBackground(UtilityToolkit.Strings.JustPath(BackupTraceLogFN), "*.log", 120, 200)  '0.3s, up to 200 times
          FirstLogBackup = False
        End If
      End Try
      Return Success
    End Function
    Public Shared Function BackupFile(ByVal sourceFilespec As String, ByVal destFN As String, ByVal traceTo As TraceInfo) As Boolean

      'Backup a particular file on the client - usually related to processing of a start file
      If destFN.IndexOf("\") >= 0 Then
        ' destFN is joined to the backup folder, so it must be a bare file name.
        Throw New ArgumentException("DestFN should not have a path")
      Else
        Try
          Dim useBackupFolder As String = SFCatalogBackupFolderPath
          destFN = String.Format("{0}{1}", AddBS(useBackupFolder), destFN)
          If traceTo IsNot Nothing Then
            ' The catalog folder path is shortened to "(sfcfr)" in the trace line only; the copy
            ' uses the full paths.
            traceTo.Invoke(String.Format("Backup {0} to {1}", sourceFilespec.Replace(SFCatalogFolderPath, "(sfcfr)"), destFN.Replace(SFCatalogFolderPath, "(sfcfr)")))
          End If

          File.Copy(sourceFilespec, destFN, True)
          BackupFile = True

        Catch ex As Exception
          If traceTo IsNot Nothing Then
            traceTo.Invoke("<!> Backup file failed: " + ex.ToString)
          End If
          Return False
        End Try
      End If

    End Function

    Public Shared Function BackupFile(ByVal sourceFilespec As String, ByVal fileKey As Guid, ByVal verKey As Guid, ByVal traceTo As TraceInfo) As Boolean
      'Backup a particular file on the client - usually related to processing of a start file
      Dim destFN As String = String.Format("{1}-v{2}-{3}", 0, fileKey, verKey.ToString.Substring(0, 5), JustFName(sourceFilespec))
      Return BackupFile(sourceFilespec, destFN, traceTo)
    End Function

    Public Shared Sub SaveFileToDisk(ByVal useDAL As WebDataPortal.sfData, ByVal fileKey As Guid, ByVal targetFN As String)
      GetFileData(useDAL, fileKey, 0, targetFN)
    End Sub
    Public Shared Sub SaveFileToDisk(ByVal useDAL As WebDataPortal.sfData, ByVal fileKey As Guid, ByVal revID As Integer, ByVal targetFN As String)
      GetFileData(useDAL, fileKey, revID, targetFN)
    End Sub

    Public Shared Function GetFileData(ByVal useDAL As WebDataPortal.sfData, ByVal fileKey As Guid) As WebDataPortal.PMData.FileImageRow
      Return GetFileData(useDAL, fileKey, 0, String.Empty)
    End Function

    Public Shared Function GetFileData(ByVal useDAL As WebDataPortal.sfData, ByVal fileKey As Guid, ByVal revID As Integer) As WebDataPortal.PMData.FileImageRow
      Return GetFileData(useDAL, fileKey, revID, String.Empty)
    End Function

    Public Shared Function GetFileData(ByVal useDAL As WebDataPortal.sfData, ByVal fileKey As Guid, ByVal revID As Integer, ByVal targetFN As String) As WebDataPortal.PMData.FileImageRow

      Dim ds As WebDataPortal.PMData
      ' A revID of 0 requests the current image; any other value requests that specific revision.
      If revID = 0 Then
        ds = useDAL.GetFileImage(fileKey.ToString)
      Else
        ds = useDAL.GetSpecificFileImage(fileKey.ToString, revID)
      End If

      If ds Is Nothing OrElse ds.FileImage.Count = 0 Then
        Throw New ApplicationException(String.Format("File not found (or no permission to read); ref {0}.{1}", fileKey, revID))
      End If
      With ds.FileImage(0)
        ' A one-byte binData with a larger binSize means the row holds no content, and the bytes
        ' are fetched separately from sfImg.ashx. .binData is passed ByRef, so when no targetFN is
        ' given, the fetched bytes are copied back into the row.
        If .binData.Length = 1 AndAlso .binSize > 1 Then
          GetFileBinaryImageIntoTarget(useDAL, .DocKey, .RevID, .DataMethod, .binSize, targetFN, .binData)
        ElseIf .binData.Length > 1 Then
          ' 31 (0x1F) is the first gzip magic byte; data already starting with it is decompressed
          ' before use.
          If (.DataMethod.Trim = "GZ" AndAlso .binData(0) = 31) OrElse (.binData(0) = 31 AndAlso .FileType.ToLower.Trim = "doc") Then
            'Top code is transitional - until all GZ coded correctly (see last verification line), second code can be simplified;  GZ (only code with .DataMethod.Trim = "GZ) and binData(0) = 31) OrElse bindData(0) = 31 should simplify to not needing the first condition once properly coded everywhere
            .binData = DecompressGZ(.binData)
          End If
          If targetFN.Length > 0 Then
            StreamToFile(New MemoryStream(.binData), targetFN)
          End If

        End If
        GC.Collect()
      End With

      Return ds.FileImage(0)  'revID is now determined by the SP, so there may be a difference between the parameter and the row contents
    End Function

    Public Shared Function GetFileBinaryImageIntoTarget(ByVal useDAL As WebDataPortal.sfData, ByVal fileKey As Guid, ByVal revID As Integer, ByVal dataMethod As String, ByVal expectedSize As Integer, ByVal targetFN As String, ByRef targetData() As Byte) As Boolean

      ' Builds a request such as "?key=<fileKey>&type=bin&rv=3" for revision 3.
      Dim useRequest As String = String.Format("?key={0}&type=bin&rv={1}", fileKey, revID)
      Return GetFileBinaryImageIntoTarget(useDAL, useRequest, dataMethod, expectedSize, targetFN, targetData)
    End Function


    Public Shared Function LastConflictMsg() As String
      Return b_LastConflictMsg
    End Function


    ''' <summary>
    ''' Fetch blob type binary contents via sfImg.ashx and unzip if necessary
    ''' </summary>
    ''' <param name="useDAL">whose SessionID value and sfImg URL are used</param>
    ''' <param name="useRequest">path and query foro request (excluding domain and https:// stuff)</param>
    ''' <param name="dataMethod">Describes nature of data</param>
    ''' <param name="targetData">Memory buffer to receive image</param>
    ''' <returns>True on success</returns>
    Public Shared Function GetFileBinaryImageIntoTarget(ByVal useDAL As WebDataPortal.sfData, ByVal useRequest As String, ByVal dataMethod As String, ByVal expectedSize As Integer, ByVal targetFN As String, ByRef targetData() As Byte) As Boolean

      Dim traceTime As DateTime = Now
      Dim webReq As HttpWebRequest
      Dim webResp As HttpWebResponse
      b_LastConflictMsg = String.Empty
      ' The image handler is addressed by swapping the SOAP endpoint name in the DAL URL; the DAL
      ' timeout is reused below.
      webReq = CType(WebRequest.Create(useDAL.Url.Replace("sfData.asmx", "sfImg.ashx") & _
                                useRequest), HttpWebRequest)
      webReq.UserAgent = "Java/FVC"
      webReq.Timeout = useDAL.Timeout

      ' A newly created HttpWebRequest has no CookieContainer, so one is created. The session
      ' cookies are then taken from the DAL's SessionId under both names the server may read.
      If webReq.CookieContainer Is Nothing Then
        webReq.CookieContainer = New CookieContainer
      End If

      Dim mimeType As String
      Dim s As String = webReq.CookieContainer.GetCookieHeader(webReq.RequestUri)
      If s Is Nothing OrElse s.Length = 0 Then
        'No cookie or ID has been set by DAL - relying only on internals - may be problem.
        webReq.CookieContainer.SetCookies(webReq.RequestUri, "sfSession=" & useDAL.SessionHeaderValue.SessionId)
        webReq.CookieContainer.SetCookies(webReq.RequestUri, "ASP.NET_SessionID=" & useDAL.SessionHeaderValue.SessionId)
      End If

      Dim result As Boolean
      Dim responseStream As IO.Stream = Nothing

      Try
        webResp = CType(webReq.GetResponse, HttpWebResponse)
        result = webResp.StatusCode = HttpStatusCode.OK
        ' A 200 response with a zero Content-Length counts as failure. An unknown length (-1)
        ' still passes.
        If result AndAlso webResp.ContentLength = 0 Then
          result = False
        End If
        ' The conflict header is kept for LastConflictMsg; it was cleared at the start of the
        ' call, so an old message is not reported for a later request.
        If webResp.Headers("XConflictMsg") IsNot Nothing Then
          b_LastConflictMsg = webResp.Headers("XConflictMsg")
        End If
        mimeType = webResp.ContentType

        If result Then
          responseStream = webResp.GetResponseStream

          ' AndAlso binds tighter than OrElse, so "AD" data is always buffered here, but "GZ" data
          ' only when expectedSize is under 96000. Larger "GZ" responses skip the header check and
          ' go straight to the GZipStream below.
          If dataMethod = "AD" OrElse dataMethod = "GZ" AndAlso expectedSize < 96000 Then
            Dim s2 As New MemoryStream
            Dim limit As Integer = expectedSize
            ' A negative expectedSize means the size is unknown, so the copy is not limited.
            If limit < 0 Then
              limit = Integer.MaxValue
            End If
            StreamCopyWithProgress(responseStream, s2, limit)
            Dim firstBytes(1) As Byte
            s2.Position = 0
            Dim check As Integer = s2.Read(firstBytes, 0, 2)
            s2.Position = 0
            ' 31 and 139 are the two gzip magic bytes (0x1F 0x8B). A response shorter than two
            ' bytes, or without these bytes, is treated as plain binary whatever dataMethod
            ' claimed.
            If check < 2 OrElse firstBytes(0) <> 31 OrElse firstBytes(1) <> 139 Then
              dataMethod = "BIN"
            Else
              ' "AD" data that turns out to carry the gzip header is switched to "GZ", so it gets
              ' decompressed below.
              If dataMethod = "AD" Then dataMethod = "GZ"
            End If
            responseStream.Close()
            responseStream.Dispose()
            responseStream = s2
          End If

          If dataMethod = "GZ" Then
            responseStream = New GZipStream(responseStream, CompressionMode.Decompress)
          End If
        End If
      Catch ex As Exception
        result = False
        ' On failure, mimeType carries the exception message so the trace line below records why.
        mimeType = ex.Message
        webResp = Nothing
        responseStream = Nothing
      End Try

      Trace.WriteLine(String.Format("{0}: GetFileBinaryImageIntoTarget {1}={2},Type={3}; Time={4:F1}s", Now.ToString(UtilityToolkit.Sys.TraceTimeFormat), useRequest, result, mimeType, Now.Subtract(traceTime).TotalSeconds))
      webReq = Nothing

      If result AndAlso responseStream IsNot Nothing Then

        If targetFN.Length > 0 Then
          StreamToFile(responseStream, targetFN)
        Else
          targetData = StreamToByteArray(responseStream, expectedSize)
        End If

        responseStream.Close()
        responseStream.Dispose()
        webResp.Close()
        webReq = Nothing
      End If

      Return result
    End Function

    Public Shared Function TemplateSelectionFilter(ByVal ds As WebDataPortal.PMData, ByVal templateTypeCode As String) As String
      Return sfDocTypeIdentifiers.TemplateSelectionFilter(ds, templateTypeCode)
    End Function


    Public Shared Function GetTemplateWebRequest(ByVal useDal As WebDataPortal.sfData, ByVal templateKey As Guid, ByVal templatebinType As String) As HttpWebRequest

      Dim hostroot As String = useDal.Url.ToString
      ' Drops the last URL segment, so ".../app/sfData.asmx" becomes ".../app" and templates are
      ' requested from ".../app/Template/<key>.<binType>".
      hostroot = hostroot.Substring(0, hostroot.LastIndexOf("/"))

      Dim req As HttpWebRequest = TryCast(HttpWebRequest.Create(String.Format("{2}/Template/{0}.{1}", templateKey.ToString, templatebinType, hostroot)), HttpWebRequest)

      req.Timeout = 25000
      req.Referer = hostroot
      req.UserAgent = "sfDashboard: " & GetAssemblyVersionString(Assembly.GetExecutingAssembly)

      Return req
    End Function
    ''' <summary>
    ''' Download a template and provide a handle to the data stream
    ''' </summary>
    ''' <param name="useDAL"></param>
    ''' <param name="pickedKey">Template's key</param>
    ''' <param name="binType">Either of HTML (official) or HTM (allowed alternative)</param>
    ''' <param name="downloadID">Identifies, presumably uniquely, for a download</param>
    ''' <param name="infoTrace">Delegate to trace events</param>
    ''' <returns></returns>
    Public Shared Function DownloadTemplateToStream(ByRef resultCode As Integer, ByVal useDAL As WebDataPortal.sfData, ByVal pickedKey As Guid, ByVal binType As String, ByVal downloadID As String, ByVal infoTrace As TraceInfo) As Stream

      '''''SFB&E 1.1, the default sfDashboard website, has templates
      '''''both <root>/Templates/<key>.html and <root>/Templates/<key>.htm
      '''''The .htm files for ProjectWise support relative type=image SRCs.
      '''''However VS BootStrap has a problem with .htm files, so for
      '''''dashboards the .html files should be used.
      '''''Rev 1.1 will include references adjusted to use .html files
      '''''and ProjectWise adjusted to additionally move and change references
      '''''to .htm files.  This change implemented in this app on 12/2019 should
      '''''be ignorable in a few years - but is here to support MA-1.0

      Try

        Dim req As HttpWebRequest = GetTemplateWebRequest(useDAL, pickedKey, binType)
        infoTrace(String.Format("Getting {0} from {1}", downloadID, req.Address.ToString))
        Try
          Dim resp As HttpWebResponse = TryCast(req.GetResponse, HttpWebResponse)
          ' Result codes set here: 1 = response stream returned, 8 = request sent but no response,
          ' 4 = request could not be built. The caller owns the returned stream and must close it.
          resultCode = 1
          Return resp.GetResponseStream
        Catch ex As System.Exception
          infoTrace(String.Format("Unable to get {0}, response - {1}", downloadID, ex.Message))
          resultCode = 8
          Return Nothing
        End Try

      Catch ex As Exception
        infoTrace(String.Format("Unable to request {0};  {1}", downloadID, ex.Message))
        resultCode = 4
        Return Nothing
      End Try

    End Function

    ''' <summary>
    ''' Download a template from the webapp to a known file in the user's tempfolder.
    ''' </summary>
    ''' <param name="useDAL"></param>
    ''' <param name="pickedKey">Template's key</param>
    ''' <param name="binType">Either of HTML (official) or HTM (allowed alternative)</param>
    ''' <param name="downloadID">Identifies, presumably uniquely, for a download</param>
    ''' <param name="infoTrace">Delegate to trace events</param>
    ''' <returns></returns>
    Public Shared Function DownloadTemplateToFile(ByRef resultCode As Integer, ByVal useDAL As WebDataPortal.sfData, ByVal pickedKey As Guid, ByVal templateType As String, _
                                            ByVal binType As String, ByVal templateLastUpdated As Date, ByVal downloadID As String, ByVal infoTrace As TraceInfo) As String
      Dim templateTempFN As String = String.Empty
      ' The cache file is "<temp>\<key>^<assembly version>.<templateType>", with dots in the
      ' version replaced by "^". Each assembly version therefore keeps its own copy, and the
      ' extension comes from templateType, not binType.
      templateTempFN = String.Format("{0}{1}^{3}.{2}", AddBS(System.IO.Path.GetTempPath), pickedKey, templateType, GetAssemblyVersionString(Assembly.GetExecutingAssembly).Replace(".", "^"))
      resultCode = 0

      ' A cached file is reused only if it exists and was created no earlier than
      ' templateLastUpdated.
      If Not System.IO.File.Exists(templateTempFN) OrElse System.IO.File.GetCreationTime(templateTempFN) < templateLastUpdated Then
        Try
          If System.IO.File.Exists(templateTempFN) Then
            ' The attribute is reset only when ReadOnly is the only attribute set.
            If System.IO.File.GetAttributes(templateTempFN) = FileAttributes.ReadOnly Then
              System.IO.File.SetAttributes(templateTempFN, FileAttributes.Normal)
            End If
            System.IO.File.Delete(templateTempFN)
          End If
        Catch ex As Exception
          infoTrace("Could not delete " & templateTempFN & " - " & ex.Message)
          ' A failed delete is recorded as 128, but the download is still attempted; resultCode is
          ' then overwritten by the download.
          resultCode = 128
        End Try


        Try

          ' resultCode is passed ByRef and receives 1, 4 or 8 from the stream download. 16 and 32
          ' below mark failures while writing the file.
          Dim src As System.IO.Stream = DownloadTemplateToStream(resultCode, useDAL, pickedKey, binType, downloadID, infoTrace)
          If src Is Nothing Then
            Return String.Empty
          End If
          Try
            StreamToFile(src, templateTempFN)
            resultCode = 1
          Catch ex As Exception
            infoTrace(String.Format("Unable get {0}; failed to copy response stream to file: {1}", downloadID, ex.Message))
            resultCode = 16
            Return String.Empty
          Finally
            src.Close()
          End Try

        Catch ex As Exception
          infoTrace(String.Format("Unable to request {0};  {1}", downloadID, ex.Message))
          resultCode = 32
          Return String.Empty
        End Try
      Else
        infoTrace(String.Format("Reused local copy of {0} - {1}", downloadID, templateTempFN))
        resultCode = 3
      End If

      Return templateTempFN
    End Function

    Public Shared Sub StreamToFile(ByVal sourceStream As Stream, ByVal targetFN As String)
      ' 2 ^ 26 bytes (64 MiB) is the copy limit used when the source stream cannot report its
      ' length.
      Dim streamLen As Long = 2 ^ 26
      Dim targetStream As FileStream = IO.File.Create(targetFN)
      If sourceStream.CanSeek Then
        streamLen = sourceStream.Length
      End If
      StreamCopyWithProgress(sourceStream, targetStream, streamLen)
      targetStream.Flush()
      targetStream.Close()
      targetStream.Dispose()
    End Sub
    Public Shared Function AttachImageToDocument(ByVal dsDocRoute As WebDataPortal.PMData, ByVal imageSourceRow As WebDataPortal.PMData.FileImageRow, ByVal sAttachNote As String) As WebDataPortal.PMData.FileImageRow
      Dim fiN As WebDataPortal.PMData.FileImageRow = dsDocRoute.FileImage.NewFileImageRow
      DefaultColumnValues(fiN, dsDocRoute.FileImage)
      CopyMatchingColumns(imageSourceRow, fiN)
      With fiN
        .SetbinDataNull()
        .SetBinDataKeyNull()
        If sAttachNote.Length > 0 Then
          .AttachNote = sAttachNote
        End If
        ' The data set must hold at least one DocMasterDetail row; the new image belongs to the
        ' first one.
        .DocMasterKey = dsDocRoute.DocMasterDetail(0).DocMasterKey
      End With
      dsDocRoute.FileImage.AddFileImageRow(fiN)

      'Since fileimages have their own docmasterkey, don't need the a DocAttachedFILE row
      'that wold typically be used with an AttachDocument call.  To prevent a common
      'image file attahced to two documents, a new fileimage row must be added for each
      'document (so that serverside action will generate a unique image ID for the second doc.)

      Return fiN
    End Function

    Public Shared Function AttachDocument(ByVal withDS As WebDataPortal.PMData, _
                                          ByVal AttachDoc As Guid, ByVal catTypeKey As Guid, ByVal RelationshipType As String, _
                                          ByVal forItemKey As Guid, ByVal DocReference As String) As WebDataPortal.PMData.DocAttachedFileRow

      Dim dar As WebDataPortal.PMData.DocAttachedFileRow = withDS.DocAttachedFile.NewDocAttachedFileRow

      DefaultColumnValues(dar, withDS.DocAttachedFile)

      With dar
        .AccessLevel = "V"
        .AttachedDocMaster = AttachDoc
        .AttachedRevID = 1
        .DocMasterKey = withDS.DocMasterDetail(0).DocMasterKey
        ' A non-empty DocReference must parse as a Guid, otherwise the Guid constructor throws. An
        ' empty one leaves the column at its default.
        If DocReference.Length > 0 Then
          .DocReference = New Guid(DocReference)
        End If
        .CatType = catTypeKey
        .RelationshipType = RelationshipType
        .FileType = "<L>"
        .CheckOutStatus = "H"
        .FromUser = withDS.DocMasterDetail(0).EditUser
        ' Guid.Empty means no linked item, and the column keeps its default.
        If Not forItemKey.Equals(Guid.Empty) Then
          .LinkedItemKey = forItemKey
        End If
      End With
      withDS.DocAttachedFile.AddDocAttachedFileRow(dar)

      Return dar
    End Function


    ''' <summary>
    ''' Every success value has bit 1 set (Identical = 1|2, CheckedIn = 1|4, Attached = 1|8), and
    ''' every failure value is 0x100 or higher without that bit. So a caller can test (result And
    ''' Success), and values can be combined, as Identical Or CheckedIn = 7.
    ''' </summary>
    Public Enum AddOrUpdateResults
      Unknown = 0
      Success = 1
      Identical = 3
      CheckedIn = 5
      Attached = &H9
      SourceFileNotFound = &H100
      GetHistoryFailed = &H200
      NoDocument = &H400
      FileLocked = &H800
      Failed = &H1000
      CheckoutError = &H2000
    End Enum

    Public Shared Function AddOrUpdateAttachment(ByVal useDAL As WebDataPortal.sfData, ByRef dsDoc As WebDataPortal.PMData, _
                                                 ByVal currentUserKey As Guid, ByVal fullFileSpec As String, _
                                                 ByVal useKeywords As String, ByVal useNote As String, _
                                                 ByVal inCatalogPath As String, ByVal UseInclude As Char) As AddOrUpdateResults

      Dim filter As String
      Dim doCheckin As Boolean = False
      Dim bData() As Byte
      Dim matchFile As WebDataPortal.PMData.DocAttachedFileRow
      Dim frtn As AddOrUpdateResults = AddOrUpdateResults.Unknown


      Dim fn As String = Path.GetFileName(fullFileSpec)

      Dim docKey As System.Guid

      If dsDoc.DocMasterDetail.Count <> 1 Then
        Return AddOrUpdateResults.NoDocument
      End If
      If Not File.Exists(fullFileSpec) Then
        Return AddOrUpdateResults.SourceFileNotFound
      End If


      docKey = dsDoc.DocMasterDetail(0).DocMasterKey
      ' Matches either the stored FileName exactly, or FileName + "." + FileType; for example
      ' "plan.pdf" matches FileName "plan" with FileType "pdf". Single quotes are doubled so the
      ' DataTable filter expression stays valid.
      filter = String.Format("FileName='{0}' OR ( TRIM(FileName) + '.' + TRIM(ISNULL(FileType,''))) = '{0}'", fn.Replace("'", "''"))
      Try
        bData = FileToByteArray(fullFileSpec)
        ' Only the first matching attachment row is ever considered.
        Dim candidates() As WebDataPortal.PMData.DocAttachedFileRow = dsDoc.DocAttachedFile.Select(filter)
        If candidates.Length > 0 Then
          Dim candidateFile As WebDataPortal.PMData.DocAttachedFileRow = candidates(0)
          Dim fileHash As String = HashForBuffer(bData).Replace("-", "")
          Dim dsh As WebDataPortal.PMData = useDAL.GetFileVersionHistory(candidates(0).DocKey.ToString, 0)
          ' Entry 0 of the version history is compared as the current version, so an empty history
          ' cannot be checked and the update is refused.
          If dsh.FileVersionHistory.Count = 0 Then
            Return AddOrUpdateResults.GetHistoryFailed
          End If

          matchFile = candidates(0)
          ' If the file is not checked out ("O") or locked ("L"), identical content ends here.
          ' Otherwise the file is checked out to the current user, and the document is reloaded
          ' below so the row shows that state.
          If Not InList(candidateFile.CheckOutStatus, "O", "L") Then
            'Allow checkin as update if file is not already locked
            If fileHash = dsh.FileVersionHistory(0).DataHash Then
              Return AddOrUpdateResults.Identical
            Else
              FileVersionControl(useDAL, dsDoc, candidateFile.DocKey, currentUserKey, "O", Now.AddHours(1)) 'Expires not really needed unless checkout is done for use across a web message (vs by a program)
              doCheckin = True
            End If

          ElseIf candidateFile.CheckOutStatus = "O" AndAlso candidateFile.CheckOutUser.Equals(currentUserKey) _
                 AndAlso fileHash = dsh.FileVersionHistory(0).DataHash _
                    Then
            FileVersionControl(useDAL, dsDoc, candidates(0).DocKey, currentUserKey, "U", Now)
            doCheckin = True
            frtn = AddOrUpdateResults.Identical Or AddOrUpdateResults.CheckedIn
          ElseIf fileHash = dsh.FileVersionHistory(0).DataHash Then
            Return AddOrUpdateResults.Identical
          End If

        Else
          matchFile = Nothing
        End If

        ' The reload replaces dsDoc for the caller (it is ByRef), and doCheckin is cleared only
        ' once it succeeds. Any exit between the status change and the reload therefore reaches
        ' the Finally with doCheckin still set.
        If doCheckin Then
          'Force reload of document
          If Not useDAL.GetDoc(dsDoc, docKey.ToString) Then
            Throw New ApplicationException("Unable to refresh document after check outs")
          Else
            doCheckin = False
            If frtn <> 0 Then
              'For now, just say nothing if identical
              Return frtn
            End If
          End If
        End If

        If matchFile Is Nothing Then
          'Attach the file
          If AddAttachment(useDAL, dsDoc, currentUserKey, fullFileSpec, bData, Nothing, useKeywords, useNote, inCatalogPath, UseInclude) Then
            Return AddOrUpdateResults.Attached
          Else
            Return AddOrUpdateResults.Failed
          End If
        Else
          ' Rows in dsDoc were replaced by the reload, so the attachment is looked up again by
          ' DocAttachKey rather than reusing the old row reference.
          matchFile = dsDoc.DocAttachedFile.FindByDocAttachKey(matchFile.DocAttachKey)  'Make sure detail file row was not deleted - and points to new or existing relation datarow
          If matchFile Is Nothing Then
            Throw New ApplicationException("Lost existing attachment information after checkout")
          End If

          'Should File be updated / checked in?

          With matchFile
            ' After the checkout above, the reloaded row shows "O" by this user and the new
            ' content is checked in. If CheckInFile returns False, execution leaves the With and
            ' the function returns frtn (Unknown).
            If .CheckOutStatus = "O" AndAlso .CheckOutUser.Equals(currentUserKey) Then
              If CheckInFile(useDAL, matchFile, bData, currentUserKey) Then
                Return AddOrUpdateResults.CheckedIn
              End If
            ElseIf InList(.CheckOutStatus, "O", "L") Then
              Return AddOrUpdateResults.FileLocked
            Else
              ' Reached when the reloaded row is neither checked out to this user nor locked, i.e.
              ' the checkout did not take effect.
              Return AddOrUpdateResults.CheckoutError
            End If
          End With
        End If

      Finally
        ' A Throw inside Finally replaces any exception already in flight, so the caller sees this
        ' message instead of the original error.
        If doCheckin Then
          Throw New ApplicationException("Failed with pending checkin/out")
        End If
      End Try

      Return frtn

    End Function

    Private Shared Function FileVersionControl(ByVal useDAL As WebDataPortal.sfData, ByVal ds As WebDataPortal.PMData, ByVal fileKey As Guid, ByVal onBehalfOf As Guid, ByVal newStatus As String, ByVal expires As Date) As Boolean
      ' The status is sent as "<code>;OBO=<user key>", for example "O;OBO=<guid>".
      newStatus &= ";OBO=" & onBehalfOf.ToString
      Return useDAL.FileAccessControl(fileKey, newStatus, expires)
    End Function

    ''' <summary>
    ''' Provides a synchronous, file-specef oriented interface to the asynchrounous UploadControl based system
    ''' </summary>
    ''' <param name="useDAL">DAL establishes ownership and session context</param>
    ''' <param name="matchFile">Row data for the file to be checked in</param>
    ''' <param name="bData">Byte array of file image</param>
    ''' <returns></returns>
    Private Shared Function CheckInFile(ByVal useDAL As WebDataPortal.sfData, ByVal matchFile As WebDataPortal.PMData.DocAttachedFileRow, ByVal bData() As Byte, ByVal currentUserKey As Guid) As Boolean

      Dim dsNew As New WebDataPortal.PMData
      Dim newFile As WebDataPortal.PMData.FileImageRow = dsNew.FileImage.NewFileImageRow
      DefaultColumnValues(newFile, dsNew.FileImage)

      With newFile
        .DocKey = matchFile.DocKey
        .FromUser = currentUserKey
        If Not matchFile.IsCatTypeNull Then .CatType = matchFile.CatType
        If Not matchFile.IsDocReferenceNull Then .DocReference = matchFile.DocReference
        If Not matchFile.IsFileNameNull Then .FileName = matchFile.FileName
        If Not matchFile.IskeywordNull Then .keyword = matchFile.keyword
        If Not matchFile.IsSourceDocNoNull Then .SourceDocNo = matchFile.SourceDocNo
        If Not matchFile.IsSourceRevisionNull Then .SourceRevision = String.Empty 'Don't copy these - they'll likely not be correct
        If Not matchFile.IsSourceBatchNoNull Then .SourceBatchNo = matchFile.SourceBatchNo
        If Not matchFile.IsProjectNull Then .Project = matchFile.Project
        If Not matchFile.IsSourceContactNull Then .SourceContact = matchFile.SourceContact

        .FileType = matchFile.FileType  'Update may change the file type?
        .binData = bData                'Set after all cat et al have been set as change of DataMId triggers data parsing (now disabled)
        ' The note is prepended on the attachment row in the caller's data set, not on the new
        ' image row.
        If matchFile.IsNoteNull Then matchFile.Note = String.Empty
        matchFile.Note = "updated via email on " & Now.ToShortDateString & vbCrLf & matchFile.Note
      End With

      dsNew.FileImage.AddFileImageRow(newFile)


      Return CheckInFile(useDAL, dsNew)
    End Function

    Public Shared Function CheckInFile(ByVal useDAL As WebDataPortal.sfData, ByVal dsFileData As WebDataPortal.PMData) As Boolean

      ' The FileLoader engine is set up per call and always reset in the Finally, even if the
      ' check-in throws.
      FileLoader.SetupEngine(FileLoader.UploadControlFactory(useDAL, String.Empty))
      Try
        Return FileLoader.CheckInFile(dsFileData)
      Finally
        FileLoader.ResetUploadEngine()
      End Try

    End Function

    Private Shared Function AddAttachment(ByVal useDAL As WebDataPortal.sfData, _
                                                 ByVal ds As WebDataPortal.PMData, ByVal currentUserKey As Guid, ByVal fullFileSpec As String, _
                                                 ByVal fileData() As Byte, ByVal fileHash As String, _
                                                 ByVal useKeywords As String, ByVal useNote As String, _
                                                 ByVal catalogPath As String, ByVal includeFlag As Char) As Boolean

      If Not File.Exists(fullFileSpec) Then
        Throw New ArgumentException("File not found")
      End If
      With ds.DocMasterDetail(0)
        Dim folderKey As System.Guid
        If catalogPath.Trim.Length > 0 Then
          folderKey = useDAL.CatalogFolderKey(catalogPath, True)
        Else
          folderKey = FileLoader.NullGuid
        End If

        'Don't think I want to add synch at this level
        FileLoader.SetupEngine(FileLoader.UploadControlFactory(useDAL, String.Empty))
        Try
          Dim memoryImage As New MemoryStream(fileData)
          Dim fileTime As Date = GetLargestFileTimestamp(fullFileSpec)
          ' Timestamps earlier than the SQL Server datetime minimum cannot be stored, so they are
          ' clamped to it.
          If fileTime < SqlTypes.SqlDateTime.MinValue.Value Then
            fileTime = SqlTypes.SqlDateTime.MinValue.Value
          End If
          Dim localFn As String = Path.GetFileName(fullFileSpec)
          Dim newImageKey As New Guid

          Dim success As Boolean = FileLoader.StoreIntoCatalog(newImageKey, localFn, memoryImage, fileHash, currentUserKey, .DocTypeKey, FileLoader.NullGuid, folderKey, currentUserKey, currentUserKey, .DocMasterKey, Guid.Empty, useNote, includeFlag, fileTime, .Project.Trim, useKeywords, String.Empty, String.Empty, String.Empty, String.Empty)

          Return success
        Finally
          FileLoader.ResetUploadEngine()
        End Try
      End With
    End Function

    Public Delegate Sub TraceInfo(ByVal msg As String)

  End Class

End Namespace
