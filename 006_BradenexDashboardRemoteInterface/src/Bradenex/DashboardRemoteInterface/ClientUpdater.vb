Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports Bradenex.DashboardRemoteInterface.UpdateServiceClient
Imports System.XML
Imports System.Data
Imports System.IO
Imports System.Net
Imports UtilityToolkit

Namespace Global.Bradenex.DashboardRemoteInterface
''' <summary>
''' Every event is Shared, so handlers attached once receive notifications from all instances and
''' must use sender to tell them apart; DecidePortAndGetVersion raises them with sender Nothing. A
''' caller must run CreateServiceProxy before Execute or CheckIfUpdateNeeded, because both use
''' MimiSWS without creating it.
''' </summary>
Public Class ClientUpdater

  ''' <summary>
  ''' Site and user identifiers passed to the service's Authenticate call by both Execute and
  ''' CheckIfUpdateNeeded.
  ''' </summary>
  Private _siteid, _uid As String
  ''' <summary>
  ''' Selects which manifest GetManifest returns and which ManifestInfo row GetManifestInfo picks
  ''' from the response.
  ''' </summary>
  Private _ManifestID As String
  Private _targetPath As String
  ''' <summary>
  ''' Service proxy created by CreateServiceProxy and shared by every network call in this class,
  ''' including its session header and timeout.
  ''' </summary>
  Private MimiSWS As sfUpdateService
  ''' <summary>
  ''' When True, BuildGetList refetches any local file whose hash differs, even if its timestamp and
  ''' version still match the manifest.
  ''' </summary>
  Private _HashOnly As Boolean = False
  Private _CreateRollback As Boolean = False
  ''' <summary>
  ''' Rollback retention limits used by PruneRollbackFolders; each limit is applied only when it is
  ''' 3 or more.
  ''' </summary>
  Private _RBDays As Integer = 99, _RBFolders As Integer = 11
  ''' <summary>
  ''' Manifest info row for the manifest being installed; GetItems reads its BaseFn to decide which
  ''' file is written last.
  ''' </summary>
  Private UpdatingToInfo As UPData.ManifestInfoRow

  Public Shared Event SetProgress(ByVal sender As Object, ByVal eventType As ProgressEventType, ByVal value As Integer)
  Public Shared Event SetStatus(ByVal sender As Object, ByVal eventType As StatusEventType, ByVal message As String)
  Public Shared Event SetInfo(ByVal sender As Object, ByVal key As String, ByVal value As String)
  Public Shared Event ExecuteThreadComplete(ByVal sender As Object, ByVal e As EventArgs)
  ''' <summary>
  ''' Credentials are passed ByRef so a handler can replace them before the second version request
  ''' is sent through the proxy.
  ''' </summary>
  Public Shared Event GetProxyCredentials(ByVal sender As Object, ByRef credentials As ICredentials)
  Public Shared Event ManifestFetched(ByVal sender As Object, ByVal ds As UPData)

  Public Delegate Sub SetProgressDelegate(ByVal sender As Object, ByVal eventType As ProgressEventType, ByVal value As Integer)
  Public Delegate Sub SetStatusDelegate(ByVal sender As Object, ByVal eventType As StatusEventType, ByVal message As String)
  Public Delegate Sub SetInfoDelegate(ByVal sender As Object, ByVal key As String, ByVal value As String)

  Public Enum ProgressEventType
    Maximum
    Increment
    Value
  End Enum
  Public Enum StatusEventType
    Status
    Alert
  End Enum

  Public Sub New()

  End Sub
  Public Sub New(ByVal strSiteId As String, ByVal strUId As String)
    ' Assigns through the properties rather than the fields, so any logic added to the setters
    ' also runs here.
    SiteID = strSiteId
    UID = strUId
  End Sub

  ''' <summary>
  ''' Shared, so a proxy set once applies to every instance and to the shared
  ''' DecidePortAndGetVersion and ClientInfo text.
  ''' </summary>
  Private Shared _proxy As String = String.Empty

  Public Shared Property Proxy() As String
    Get
      Return _proxy
    End Get
    Set(ByVal Value As String)
      _proxy = Value
    End Set
  End Property

  Public Property SiteID() As String
    Get
      Return _siteid
    End Get
    Set(ByVal Value As String)
      _siteid = Value
    End Set
  End Property
  Public Property UID() As String
    Get
      Return _uid
    End Get
    Set(ByVal Value As String)
      _uid = Value
    End Set
  End Property
  Public Property ManifestID() As String
    Get
      Return _ManifestID
    End Get
    Set(ByVal Value As String)
      _ManifestID = Value
    End Set
  End Property
  Public Property TargetPath() As String
    Get
      Return _targetPath
    End Get
    Set(ByVal Value As String)
      ' Stored with a trailing separator after AddBS, so code elsewhere can append a relative file
      ' name directly, as TargetFilePath and CreateRollback do.
      _targetPath = UtilityToolkit.Strings.AddBS(Value).Replace("\"c, Path.DirectorySeparatorChar)
    End Set
  End Property
  Public Property HashOnly() As Boolean
    Get
      Return _HashOnly
    End Get
    Set(ByVal Value As Boolean)
      _HashOnly = Value
    End Set
  End Property
  Public Property CreateRollbackFolder() As Boolean
    Get
      Return _CreateRollback
    End Get
    Set(ByVal Value As Boolean)
      _CreateRollback = Value
    End Set
  End Property
  Public Property RBDays() As Integer
    Get
      Return _RBDays
    End Get
    Set(ByVal Value As Integer)
      _RBDays = Value
    End Set
  End Property
  Public Property RBFolders() As Integer
    Get
      Return _RBFolders
    End Get
    Set(ByVal Value As Integer)
      _RBFolders = Value
    End Set
  End Property

  ''' <summary>
  ''' ExecuteTask being non-Nothing marks a run in progress; EndExecute clears it, and Execute
  ''' checks it to decide whether to rethrow or store an exception.
  ''' </summary>
  Dim ExecuteTask As AsychExecute
  Dim ExecuteException As Exception
  Public ExecuteResult As IAsyncResult

  ''' <summary>
  ''' Runs Execute on a delegate worker thread; the caller must later pass the returned result to
  ''' EndExecute to clear the running state and see any stored exception.
  ''' </summary>
  Public Function BeginExecute() As IAsyncResult
    ' A second BeginExecute before EndExecute is rejected, because ExecuteTask is only reset in
    ' EndExecute.
    If Not (ExecuteTask Is Nothing) Then Throw New ApplicationException("Already executing")
    ExecuteException = Nothing
    ExecuteTask = New AsychExecute(AddressOf Execute)
    ExecuteResult = ExecuteTask.BeginInvoke(AddressOf ThreadExecuteCallback, Nothing)
    Return ExecuteResult
  End Function
  Public Delegate Sub AsychExecute()
  ''' <summary>
  ''' Returns False when the service reports no version, or when lastVerifiedVersion is non-empty
  ''' and not strictly older than the server version; otherwise it authenticates, fetches the
  ''' manifest, and scans local files for the first stale one.
  ''' </summary>
  Public Function CheckIfUpdateNeeded(ByVal lastVerifiedVersion As String) As Boolean
    Dim NewVersion As String = DecidePortAndGetVersion(MimiSWS)
    If NewVersion.Length = 0 Then Return False
    If lastVerifiedVersion.Length > 0 Then
      If lastVerifiedVersion = NewVersion Then Return False
      ' Anything other than BaseIsOlder, including a newer local version, counts as up to date, so
      ' only a strictly older local version continues.
      If Sys.CompareFileVersionStrings(lastVerifiedVersion, NewVersion) <> Sys.CompareFileVersionResult.BaseIsOlder Then Return False
    End If
    RaiseEvent SetStatus(Me, StatusEventType.Status, "Connecting...")
    If Not Authenticate(SiteID, UID) Then Throw New ApplicationException("Unable to authenticate!")
    RaiseEvent SetStatus(Me, StatusEventType.Status, "Requesting manifest...")
    Dim ds As UPData = MimiSWS.GetManifest(ManifestID)
    ' The session is ended right after the manifest arrives, because ScanGetList works only
    ' against local files and needs no further server calls.
    MimiSWS.SessionFinished()
    If ds Is Nothing Then
      RaiseEvent SetStatus(Me, StatusEventType.Status, "No update manifest was returned...")
      Return False
    End If
    UpdatingToInfo = GetManifestInfo(ds, ManifestID)
    ' Nothing is downloaded here; ScanGetList only marks rows and stops at the first file that
    ' needs fetching.
    Return ScanGetList(ds)

  End Function

  Public Delegate Sub ExecuteThreadCompleteDelegate(ByVal sender As Object, ByVal e As System.EventArgs)
  ''' <summary>
  ''' Raises completion only while ExecuteTask is still set, so nothing is raised if EndExecute
  ''' already ran.
  ''' </summary>
  Public Sub ThreadExecuteCallback(ByVal ar As IAsyncResult)
    If Not (ExecuteTask Is Nothing) Then
      RaiseEvent ExecuteThreadComplete(Me, New EventArgs)
    End If
  End Sub

  ''' <summary>
  ''' EndInvoke waits for the worker, then ExecuteTask is cleared so BeginExecute can run again; an
  ''' exception stored by Execute is rethrown wrapped, with the original as inner exception.
  ''' </summary>
  Public Sub EndExecute(ByVal theExecuteResult As IAsyncResult)
    If Not (ExecuteTask Is Nothing) Then
      ExecuteTask.EndInvoke(theExecuteResult)
      ExecuteTask = Nothing
      If Not (ExecuteException Is Nothing) Then
        Throw New ApplicationException(ExecuteException.Message, ExecuteException)
      End If
    End If
  End Sub

  ''' <summary>
  ''' Called directly or through BeginExecute; the sequence is version check, authenticate, client
  ''' version check, client info, manifest fetch, BuildGetList to mark stale rows, then GetItems to
  ''' download them.
  ''' </summary>
  Public Sub Execute()
    Try
      ' Names the worker thread only if unnamed, because a thread's Name can be set just once.
      If System.Threading.Thread.CurrentThread.Name = "" Then
        System.Threading.Thread.CurrentThread.Name = "SWSExecute"
      End If
      System.Threading.Thread.Sleep(0)
      Dim NewVersion As String = DecidePortAndGetVersion(MimiSWS)
      RaiseEvent SetInfo(Me, "SWSVersion", NewVersion)
      ' An empty version means DecidePortAndGetVersion already reported the failure, so the run
      ' ends quietly.
      If NewVersion.Length = 0 Then Exit Sub
      RaiseEvent SetStatus(Me, StatusEventType.Status, "Authenticating...")
      If Not Authenticate(SiteID, UID) Then Throw New ApplicationException("Unable to authenticate!")

      RaiseEvent SetStatus(Me, StatusEventType.Status, "About to update " + TargetPath)
      RaiseEvent SetInfo(Me, "Hello", MimiSWS.Hello)
      ' The server judges this assembly's version; False aborts before any file is touched.
      If MimiSWS.ClientVersion(Sys.GetAssemblyVersionString(Me.GetType.Assembly)) = False Then
        Throw New ApplicationException("This client is too old, please contact support!")
      End If

      MimiSWS.ClientInfo(Environment.UserName & " on " & _
        Environment.MachineName & CStr(IIf(Proxy <> String.Empty, " via Proxy " & Proxy, String.Empty)))

      RaiseEvent SetStatus(Me, StatusEventType.Status, "Requesting manifest...")
      Dim ds As UPData = MimiSWS.GetManifest(ManifestID)
      If ds Is Nothing Then
        RaiseEvent SetStatus(Me, StatusEventType.Alert, _
            "Unable to obtain manifest from server at this time.  Please try again later.")

        Return
      End If
      ' A manifest dataset without a matching ManifestInfo row stops the run, since GetItems
      ' relies on UpdatingToInfo for the base file name.
      UpdatingToInfo = GetManifestInfo(ds, ManifestID)
      If UpdatingToInfo Is Nothing Then
        RaiseEvent SetStatus(Me, StatusEventType.Alert, _
            "Unable to find manifest info in the server response:  Please try again later.")
        Return
      End If
      RaiseEvent ManifestFetched(Me, ds)
      ' Counts the rows of the dataset's first table, which is not necessarily fileInfo.
      RaiseEvent SetInfo(Me, "ManifestSize", ds.Tables(0).Rows.Count.ToString)
      RaiseEvent SetStatus(Me, StatusEventType.Status, _
        "Manifest size is " & ds.Tables(0).Rows.Count.ToString)
      BuildGetList(ds)
      GetItems(ds)
      RaiseEvent SetStatus(Me, StatusEventType.Status, "Download Complete")
    Catch ex As Exception
      ' When no asynchronous task exists, the call was direct, so the exception goes straight to
      ' the caller; otherwise it is kept for EndExecute to rethrow.
      If ExecuteTask Is Nothing Then Throw ex
      ExecuteException = ex
    Finally
      Try
        ' The session is ended only if a session id was issued, and a failure here is reported as
        ' an alert rather than hiding the outcome of the main block.
        If MimiSWS.SessionHeaderValue.SessionId.Length > 0 Then MimiSWS.SessionFinished()
      Catch ex As Exception
        RaiseEvent SetStatus(Me, StatusEventType.Alert, ex.ToString)
      End Try
    End Try
  End Sub

  ''' <summary>
  ''' Builds a DataTable.Select filter with single quotes doubled, so an ID like O'Brien becomes
  ''' 'O''Brien'; returns the first matching row, or Nothing when none match.
  ''' </summary>
  Public Overloads Shared Function GetManifestInfo(ByVal ds As UPData, _
              ByVal manifestID As String) As UPData.ManifestInfoRow
    Dim mirs As System.Data.DataRow() = ds.ManifestInfo.Select("ManifestID = '" & Replace(manifestID, "'", "''") & "'")
    If mirs.Length = 0 Then Return Nothing
    Return mirs(0)
  End Function
  ''' <summary>
  ''' Appends fn to TargetPath with separators normalized, then rejects names that resolve outside
  ''' it. For example, TargetPath C:\app\ and fn ..\x.dll resolve to C:\x.dll, which lacks the
  ''' C:\app\ prefix, so it throws. An empty TargetPath checks against the current directory.
  ''' </summary>
  Private Function TargetFilePath(ByVal fn As String) As String
    Dim combined As String = (TargetPath & fn).Replace("\"c, Path.DirectorySeparatorChar)
    Dim basePath As String = Path.GetFullPath(If(String.IsNullOrEmpty(TargetPath), ".", TargetPath))
    ' The trailing separator stops a sibling such as C:\app2\ from passing the prefix test for
    ' C:\app.
    If Not basePath.EndsWith(Path.DirectorySeparatorChar.ToString) Then basePath &= Path.DirectorySeparatorChar.ToString
    If Not Path.GetFullPath(combined).StartsWith(basePath, StringComparison.OrdinalIgnoreCase) Then
      Throw New ApplicationException("File name is outside the target folder: " & fn)
    End If
    Return combined
  End Function
  Private Function FileMatchesHash(ByVal fn As String, ByVal forHash As String) As Boolean
    If UtilityToolkit.IO.HashForFile(fn) = forHash Then Return True
    Return False
  End Function

  ''' <summary>
  ''' Marks fileInfo.getFile for every row and reports progress per row; it then creates a rollback
  ''' copy when enabled and at least one row must be fetched.
  ''' </summary>
  Private Sub BuildGetList(ByVal ds As UPData)
    Dim table As DataTable = ds.fileInfo
    Dim drow As UPData.fileInfoRow
    Dim fn As String
    Dim FullFileName As String
    Dim hash As String
    Dim getIt As Boolean
    Dim GetNumber As Integer = 0
    RaiseEvent SetProgress(Me, ProgressEventType.Maximum, table.Rows.Count)
    For Each drow In table.Rows
      fn = drow.fn
      FullFileName = TargetFilePath(fn)
      RaiseEvent SetStatus(Me, StatusEventType.Status, fn)
      hash = drow.hash
      getIt = False
      Dim LocalVerInfo As FileVersionInfo
      Dim theFileInfo As FileInfo
      ' A missing file is always fetched; an existing file is kept when its hash matches the
      ' manifest.
      If Not File.Exists(FullFileName) Then
        getIt = True
      Else
        If Not FileMatchesHash(FullFileName, hash) Then
          Try
            LocalVerInfo = FileVersionInfo.GetVersionInfo(FullFileName)
          Catch ex As Exception
            LocalVerInfo = Nothing
          End Try

          theFileInfo = New FileInfo(FullFileName)
          ' After a hash mismatch, the file is still kept unless HashOnly is set, or the manifest
          ' lacks an updated time or version, or version info cannot be read, or the write time or
          ' file version differs. So a changed file with an identical timestamp and version is
          ' left alone.
          If HashOnly OrElse drow.IsupdatedNull OrElse theFileInfo.LastWriteTime <> drow.updated OrElse _
                (LocalVerInfo Is Nothing Or drow.IsversionNull = True) OrElse LocalVerInfo.FileVersion <> drow.version Then
            getIt = True
          End If
        End If
      End If
      drow.getFile = getIt
      ' IIf yields 1 or 0, so GetNumber counts rows marked for fetching.
      GetNumber += CInt(IIf(getIt, 1, 0))
      RaiseEvent SetProgress(Me, ProgressEventType.Increment, 1)
    Next
    RaiseEvent SetStatus(Me, StatusEventType.Status, "Must refresh: " & GetNumber.ToString)
    RaiseEvent SetInfo(Me, "StaleItems", GetNumber.ToString)
    RaiseEvent SetProgress(Me, ProgressEventType.Value, 0)
    ' The rollback runs after all rows are marked, because CreateRollback copies exactly the rows
    ' with getFile set.
    If CreateRollbackFolder AndAlso GetNumber > 0 Then CreateRollback(table)
  End Sub
  ''' <summary>
  ''' Visits master files first, then smaller files first, and returns True at the first missing or
  ''' hash-mismatched file; rows after it keep their previous getFile value.
  ''' </summary>
  Private Function ScanGetList(ByVal ds As UPData) As Boolean
    Dim table As DataTable = ds.fileInfo
    Dim drow As UPData.fileInfoRow
    Dim fn As String
    Dim FullFileName As String
    Dim hash As String
    Dim getIt As Boolean
    RaiseEvent SetProgress(Me, ProgressEventType.Maximum, table.Rows.Count)
    ' The filter "true" selects every row; only the sort argument matters.
    For Each drow In table.Select("true", "masterFile desc, size")
      fn = drow.fn
      FullFileName = TargetFilePath(fn)
      RaiseEvent SetStatus(Me, StatusEventType.Status, fn)
      hash = drow.hash
      getIt = False
      If Not File.Exists(FullFileName) Then
        getIt = True
      Else
        If Not FileMatchesHash(FullFileName, hash) Then
          getIt = True
        End If
      End If
      drow.getFile = getIt
      RaiseEvent SetProgress(Me, ProgressEventType.Increment, 1)
      If getIt Then
        Return True
      End If
    Next
    Return False
  End Function
  ''' <summary>
  ''' Prunes old rollback folders first, then copies the current version of every file marked for
  ''' fetching into a new RB folder named with the current minute, keeping each file's relative
  ''' path.
  ''' </summary>
  Private Sub CreateRollback(ByVal theTable As DataTable)
    RaiseEvent SetStatus(Me, StatusEventType.Status, "Cleaning up prior Rollback data... ")
    PruneRollbackFolders()
    RaiseEvent SetStatus(Me, StatusEventType.Status, "Creating Rollback folder... ")
    Dim strCopyTo As String = ""
    ' Two runs within the same minute reuse one folder, and CopyTo with overwrite replaces the
    ' earlier copies.
    Dim rollbackFolder As New DirectoryInfo(TargetPath & "RB" & Date.Now.ToString("yyyyMMdd_HHmm"))
    If Not rollbackFolder.Exists Then rollbackFolder.Create()
    rollbackFolder.Attributes = FileAttributes.Normal
    Dim theFile As FileInfo
    For Each drow As UPData.fileInfoRow In theTable.Rows
      If drow.getFile Then
        theFile = New FileInfo(TargetFilePath(drow.fn))
        If theFile.Exists Then
          Dim rbFile As String = Path.Combine(rollbackFolder.ToString, drow.fn.Replace("\"c, Path.DirectorySeparatorChar))
          ' Cuts at the last separator to get the containing folder, which must exist before
          ' CopyTo.
          strCopyTo = rbFile.Substring(0, rbFile.LastIndexOf(Path.DirectorySeparatorChar))
          CheckAndCreateFolderTree(strCopyTo)
          theFile.CopyTo(rbFile, True)
          File.SetAttributes(rbFile, FileAttributes.Normal)
          RaiseEvent SetStatus(Me, StatusEventType.Status, "Saving Rollback files... " & drow.fn)
        End If
      End If
    Next

  End Sub
  ''' <summary>
  ''' First pass: when RBDays is at least 3, deletes rb folders whose name, parsed after RB as
  ''' yyyyMMdd_HHmm, is more than RBDays days old. Folders whose names do not parse are reported and
  ''' skipped.
  ''' </summary>
  Private Sub PruneRollbackFolders()
    Dim theLocalFolder As DirectoryInfo = New DirectoryInfo(TargetPath)

    Dim rbPruneFolders As DirectoryInfo() = theLocalFolder.GetDirectories("rb*")
    If RBDays >= 3 Then
      Dim theDirName As String
      Dim theFolder As DirectoryInfo
      For Each theFolder In rbPruneFolders
        Try
          Dim rbDate As DateTime
          theDirName = theFolder.Name
          rbDate = Date.ParseExact(theDirName.Substring(theDirName.IndexOf("RB") + 2), "yyyyMMdd_HHmm", Nothing)
          If DateDiff(DateInterval.Day, rbDate, DateTime.Now) > RBDays Then
            RaiseEvent SetStatus(Me, StatusEventType.Status, "Rollback Pruned due to age: " & theFolder.FullName)
            theFolder.Delete(True)
          End If
        Catch ex As Exception
          RaiseEvent SetStatus(Me, StatusEventType.Status, ex.Message)
        End Try
      Next
    End If

    ' The folder list is reread because the age pass may have deleted some.
    rbPruneFolders = theLocalFolder.GetDirectories("rb*")
    ' Keeps room for the folder about to be created. With 13 folders and RBFolders 11, toFi is 13
    ' - 11 + 1 = 3, so three folders are deleted and ten remain before CreateRollback adds one.
    If rbPruneFolders.Length > RBFolders AndAlso RBFolders >= 3 Then
      Dim thefileList As ArrayList
      thefileList = New ArrayList(rbPruneFolders.Length - RBFolders + 1)
      Dim fi As Integer = 0, toFi As Integer = rbPruneFolders.Length - RBFolders + 1
      For Each theFolder As DirectoryInfo In rbPruneFolders
        thefileList.Add(theFolder.FullName)
      Next
      ' Sorting full paths puts the earliest timestamps first, since the shared prefix is followed
      ' by a zero-padded date and time, so the oldest folders are deleted.
      thefileList.Sort()
      fi = 0
      For Each theName As String In thefileList
        Try
          RaiseEvent SetStatus(Me, StatusEventType.Status, "Rollback Pruned to save space: " & theName)
          Directory.Delete(theName, True)
        Catch ex As Exception
          RaiseEvent SetStatus(Me, StatusEventType.Status, ex.Message)
        End Try
        fi += 1
        If fi >= toFi Then Exit For
      Next
    End If
  End Sub

  Private Sub CheckAndCreateFolderTree(ByVal strPath As String)
    UtilityToolkit.IO.CheckAndCreateFolderTree(strPath)
  End Sub

  ''' <summary>
  ''' Downloads or locally copies every row marked getFile. The row named by UpdatingToInfo.BaseFn,
  ''' or sfUpdater.exe when no info exists, is moved to the end so it is replaced last.
  ''' </summary>
  Private Sub GetItems(ByVal ds As UPData)
    Dim table As DataTable = ds.fileInfo
    Dim drow As UPData.fileInfoRow
    Dim fn As String
    Dim FullFileName As String
    Dim hash As String
    Dim GetNumber, totalBytes As Integer

    GetNumber = 0
    Dim fil() As System.Data.DataRow
    ' Starting at 1 keeps the progress maximum positive when no rows are marked.
    totalBytes = 1
    Dim dllFile As String
    If UpdatingToInfo Is Nothing Then
      dllFile = "sfUpdater.exe"
    Else
      dllFile = Me.UpdatingToInfo.BaseFn
    End If
    fil = table.Select("getfile")
    For Each drow In fil
      If String.Compare(drow.fn, dllFile, True) = 0 Then
        Dim i As Integer = Array.IndexOf(fil, drow)
        Dim lastRow As UPData.fileInfoRow = fil(fil.Length - 1)
        ' Swaps the matching row with the last one, so the order of the other rows can change;
        ' only the first case-insensitive match is moved.
        fil(i) = lastRow : fil(fil.Length - 1) = drow
        Exit For
      End If
    Next
    For Each drow In fil
      totalBytes += CInt(drow("size"))
    Next
    RaiseEvent SetProgress(Me, ProgressEventType.Maximum, totalBytes)
    ' Integer division truncates: 2049 bytes reports as 2K.
    RaiseEvent SetInfo(Me, "StaleItems_Refresh", ";  " & (totalBytes \ 1024).ToString & "K")
    For Each drow In fil
      fn = drow.fn
      RaiseEvent SetStatus(Me, StatusEventType.Status, "Getting:" & fn)
      hash = drow.hash
      ' A file whose content already exists locally under another name is copied instead of
      ' downloaded.
      If Not GetLocalFile(table, hash, fn) Then
        Dim bRet As Byte()
        Try
          bRet = GetFileFromSWS(fn, hash)
        Catch ex As ApplicationException
          Throw New ApplicationException("Error getting updated data: " & ex.Message)
        End Try
        FullFileName = TargetFilePath(fn)
        Dim strCopyTo As String = FullFileName

        ' Takes the parent folder of the target so it can be created before writing.
        strCopyTo = strCopyTo.Substring(0, strCopyTo.LastIndexOf(Path.DirectorySeparatorChar))
        CheckAndCreateFolderTree(strCopyTo)
        If File.Exists(FullFileName) Then
          ' A read-only attribute is cleared first, because File.Open for writing fails on
          ' read-only files.
          If Sys.BitsSet(CInt(File.GetAttributes(FullFileName)), CInt(FileAttributes.ReadOnly)) Then
            File.SetAttributes(FullFileName, FileAttributes.Normal)
          End If
        End If
        Dim beSuccessful As Boolean = WriteDownloadedFile(FullFileName, bRet, drow, hash, fn)
        ' WriteDownloadedFile returns False only after repeated hash mismatches, which stops the
        ' whole update.
        If beSuccessful = False Then Throw New ApplicationException("Yikes! Hash mismatch after write: " & fn)
      End If
      ' Advances by byte size, matching the byte-based maximum set above.
      RaiseEvent SetProgress(Me, ProgressEventType.Increment, drow.size)
      GetNumber += 1
      RaiseEvent SetInfo(Me, "Updated", GetNumber.ToString)
    Next
    RaiseEvent SetProgress(Me, ProgressEventType.Value, 0)
  End Sub
  ''' <summary>
  ''' Finds other manifest rows with the same hash, quotes escaped, and copies the first one whose
  ''' local file really matches that hash onto fn. It applies that row's created and updated times
  ''' and returns True, or False when no local copy qualifies.
  ''' </summary>
  Private Function GetLocalFile(ByRef theTable As DataTable, ByVal sourceHash As String, ByVal fn As String) As Boolean
    Dim rows As DataRow() = theTable.Select("hash = '" & Replace(sourceHash, "'", "''") & "' and fn <> '" & Replace(fn, "'", "''") & "'")
    If rows.Length = 0 Then Return False
    Dim updatedRow As UPData.fileInfoRow
    For Each updatedRow In rows
      Dim sourceName As String = TargetFilePath(updatedRow.fn)
      If File.Exists(sourceName) Then
        If FileMatchesHash(sourceName, sourceHash) Then
          Dim sourceFile As FileInfo = New FileInfo(sourceName)
          Dim copyTo As String = TargetFilePath(fn)
          CheckAndCreateFolderTree(copyTo.Substring(0, copyTo.LastIndexOf(Path.DirectorySeparatorChar)))
          If File.Exists(copyTo) Then
            If Sys.BitsSet(CInt(File.GetAttributes(copyTo)), CInt(FileAttributes.ReadOnly)) Then
              File.SetAttributes(copyTo, FileAttributes.Normal)
            End If
          End If
          If sourceFile.Exists Then
            sourceFile.CopyTo(copyTo, True)
            Dim dFile As New FileInfo(copyTo)
            If dFile.Exists Then
              If Not updatedRow.IscreatedNull Then dFile.CreationTime = updatedRow.created
              If Not updatedRow.IsupdatedNull Then dFile.LastWriteTime = updatedRow.updated
            End If
            Return True
          End If
        End If
      End If
    Next
    Return False
  End Function
  ''' <summary>
  ''' Fetches file bytes and accepts them when their hash matches directly or after gzip
  ''' decompression; other failures are retried until iteration 4 fails. Iteration 2 runs with a
  ''' 99000 ms timeout.
  ''' </summary>
  Private Function GetFileFromSWS(ByVal fn As String, ByVal sourceHash As String, Optional ByVal iteration As Integer = 1) As Byte()
    Dim successfulComplete As Boolean = False
    Dim saveTimeout As Integer = MimiSWS.Timeout
    Try
      If iteration = 2 Then
        MimiSWS.Timeout = 99000
      End If
      Dim bdata As Byte() = MimiSWS.GetData(fn, sourceHash)
      successfulComplete = True
      ' Data that does not match as sent is assumed compressed and decompressed before a second
      ' check; a mismatch then throws, which the general catch below retries.
      If UtilityToolkit.IO.HashForBuffer(bdata) <> sourceHash Then
        bdata = UtilityToolkit.IO.DecompressGZ(bdata)
        If UtilityToolkit.IO.HashForBuffer(bdata) <> sourceHash Then Throw New ApplicationException("Yikes! Hash mismatch on buffer after get: " & fn)
      End If
      Return bdata

    Catch tex As TimeoutException
      ' A timeout doubles the timeout and retries at the same iteration, so it does not use up the
      ' retry count. For example, 30000 ms becomes 60000 ms for the next attempt.
      MimiSWS.Timeout = MimiSWS.Timeout * 2
      RaiseEvent SetStatus(Me, StatusEventType.Status, "Data Transfer timeout, retrying..." & iteration.ToString & " until " & Date.Now.AddMilliseconds(MimiSWS.Timeout).ToShortTimeString)
      Return GetFileFromSWS(fn, sourceHash, iteration)
    Catch e As Exception
      Dim ok As Boolean = True
      ' TransferFailedStatus is asked only when GetData itself failed; its False result stops
      ' retrying.
      If successfulComplete = False Then ok = MimiSWS.TransferFailedStatus(fn)
      System.Threading.Thread.Sleep(100)
      ' Attempts continue while iteration is at most 3: iterations 1, 2 and 3 each retry, so
      ' iteration 4 is the last and its failure is rethrown.
      If iteration <= 3 AndAlso ok Then
        RaiseEvent SetStatus(Me, StatusEventType.Status, "Data Transfer failed, retrying..." & iteration.ToString)
        Return GetFileFromSWS(fn, sourceHash, iteration + 1)
      Else
        Throw New ApplicationException(e.Message)
      End If
    Finally
      ' Restores the timeout captured on entry, so each nested retry puts back its caller's value
      ' in turn.
      MimiSWS.Timeout = saveTimeout
    End Try
  End Function

  ''' <summary>
  ''' Writes exactly the manifest's size in bytes, checks the hash, and rewrites up to four times in
  ''' all before returning False; on success it applies the row's created and updated times.
  ''' </summary>
  Private Function WriteDownloadedFile(ByRef targetfn As String, ByRef bdata As Byte(),
            ByRef fileRow As UPData.fileInfoRow, ByRef sourceHash As String, ByRef fn As String,
            Optional ByVal iteration As Integer = 1) As Boolean
    ' OpenOrCreate keeps the old content, so SetLength below cuts off any tail left from a longer
    ' previous file.
    Dim fs As FileStream = File.Open(targetfn, FileMode.OpenOrCreate, FileAccess.Write)
    Try
      ' The buffer must hold at least the row's size in bytes, or Write throws.
      fs.Write(bdata, 0, CInt(fileRow("size")))
      fs.Flush()
      fs.SetLength(CInt(fileRow("size")))
    Finally
      fs.Close()
    End Try
    If FileMatchesHash(targetfn, sourceHash) = False Then
      System.Threading.Thread.Sleep(100)
      If iteration <= 3 Then
        Return WriteDownloadedFile(targetfn, bdata, fileRow, sourceHash, fn, iteration + 1)
      Else
        Return False
      End If
    Else
      If Not fileRow.IscreatedNull Then File.SetCreationTime(targetfn, fileRow.created)
      If Not fileRow.IsupdatedNull Then File.SetLastWriteTime(targetfn, fileRow.updated)
      Return True
    End If
  End Function


#Region " Remote clients' calling methods"
  Private Shared DALUsesSSL As Boolean = False
  Public Shared Function NewDirectUpdateServiceProxy(ByVal webServiceBasePath As String) As sfUpdateService
    Dim result As sfUpdateService = New sfUpdateService
    result.SessionHeaderValue = New SessionHeader
    ' DALUsesSSL is shared and only ever set to True here, so once an https path is seen, later
    ' proxies also get https.
    If DALUsesSSL = False Then DALUsesSSL = webServiceBasePath.StartsWith("https://", StringComparison.CurrentCultureIgnoreCase)
    Dim strInserter As String = "http://"
    If DALUsesSSL Then strInserter = strInserter.Replace("p:", "ps:")
    If webServiceBasePath.ToLower.StartsWith(strInserter) Then webServiceBasePath = webServiceBasePath.Substring(strInserter.Length)
    If webServiceBasePath.ToLower.EndsWith(".asmx") Then webServiceBasePath = webServiceBasePath.Substring(0, webServiceBasePath.LastIndexOf("/"))
    result.Url = result.Url.Replace("localhost/sfPMS", webServiceBasePath)
    If DALUsesSSL Then result.Url = result.Url.Replace("http://", strInserter)
    Trace.WriteLine(String.Format("{0}: {1} - {2} based upon {3}... ", Now.ToString(Sys.TraceTimeFormat), System.Reflection.MethodBase.GetCurrentMethod.Name, result.Url.ToString, webServiceBasePath))
    Return result
  End Function
  Private Shared savedURL As String

  Private Shared forcedURL As String = String.Empty
  ''' <summary>
  ''' A non-empty value makes DecidePortAndGetVersion call this URL instead of the proxy's own Url.
  ''' </summary>
  Public Shared Sub SetServiceURL(ByVal theURL As String)
    ClientUpdater.forcedURL = theURL
  End Sub


  Private Shared UserAgentFormat As Integer = 1

#End Region
#Region " Bradenex Updater Web Service"
  Public Shared Function sfUpdaterWebExecPath(ByVal httpBasePath As String) As String
    If Not httpBasePath.ToLower.StartsWith("http") Then httpBasePath = "HTTP://" & httpBasePath
    If httpBasePath.ToLower.EndsWith(".asmx") Then
      httpBasePath = httpBasePath.Substring(0, httpBasePath.LastIndexOf("/") + 1)
    End If
    If Not httpBasePath.EndsWith("/") Then httpBasePath &= "/"
    httpBasePath &= "cabs/Updater/sfUpdater.exe"
    Return httpBasePath
  End Function
  ''' <summary>
  ''' For site S1, user U1, cID C, returnTo R, no proxy, manifest M, rollback True and other empty,
  ''' the result is " -sS1 -uU1 -cC=R; -rb -mM;". Other is appended unchanged with no separator.
  ''' </summary>
  Public Shared Function sfUpdaterCommand(ByVal siteID As String, ByVal uID As String, ByVal cID As String, _
         ByVal returnTo As String, ByVal proxy As String, ByVal manifest As String, _
         ByVal rollback As Boolean, ByVal other As String) As String
    Dim MyCommand As String = " -s" & siteID
    MyCommand &= " -u" & uID
    MyCommand &= " -c" & cID & "=" & returnTo & ";"
    If proxy.Length > 0 Then MyCommand &= " -p" & proxy & ";"
    If rollback Then MyCommand &= " -rb"
    MyCommand &= " -m" & manifest & ";"
    If other.Length > 0 Then MyCommand &= other
    Return MyCommand
  End Function

  ''' <summary>
  ''' Writes the command string to the temp data file, then starts the executable found under the
  ''' framework folder, passing only the web path of sfUpdater.exe as argument.
  ''' </summary>
  Public Shared Function sfUpdaterLaunch(ByVal hostPath As String, ByVal siteID As String, ByVal uID As String, ByVal cID As String, _
             ByVal returnTo As String, ByVal proxy As String, ByVal manifest As String, _
             ByVal rollback As Boolean, ByVal other As String) As Diagnostics.Process
    Dim MyCommand As String = sfUpdaterCommand(siteID, uID, cID, returnTo, proxy, manifest, rollback, other)
    Dim Folder As String = Environment.SystemDirectory
    ' Drops the last nine characters of the system directory path before the framework subfolder
    ' is appended.
    Folder = Folder.Substring(0, Folder.Length - 9)
    Folder &= "\Microsoft.NET\Framework\v" & Environment.Version.Major.ToString & "." & Environment.Version.Minor.ToString & "." & Environment.Version.Build.ToString & "\IEEXEC.exe"
    Dim sI As New ProcessStartInfo
    sI.FileName = Folder
    sI.Arguments = ClientUpdater.sfUpdaterWebExecPath(hostPath)
    sI.UseShellExecute = False
    UtilityToolkit.Strings.StrToFile(MyCommand, sfUpdaterDataFile)
    Return System.Diagnostics.Process.Start(sI)
  End Function

  Public Shared Function sfUpdaterDataFile() As String
    ' Includes RemoteChannel in the name, so each channel value gets its own data file in the temp
    ' folder.
    Return Path.Combine(Path.GetTempPath, "sfUpdater" & RemoteChannelLink.RemoteChannel.ToString & ".xml")
  End Function

  ''' <summary>
  ''' Static helper: builds a client and a proxy for hostPath, targets the folder that contains
  ''' localPath, and runs CheckIfUpdateNeeded.
  ''' </summary>
  Public Shared Function sfCheckIfUpdateNeeded(ByVal hostPath As String, ByVal lastVerifiedVersion As String, ByVal siteID As String, ByVal uID As String, _
               ByVal manifest As String, ByVal localPath As String) As Boolean
    Dim myClient As ClientUpdater = New ClientUpdater(siteID, uID)
    myClient.CreateServiceProxy(hostPath)
    ' localPath must contain a slash or backslash; otherwise LastIndexOfAny returns -1 and
    ' Substring throws. For C:\app\client.exe the target becomes C:\app, and the TargetPath setter
    ' adds the separator.
    localPath = localPath.Substring(0, localPath.LastIndexOfAny(New Char() {"\"c, "/"c}))
    myClient.TargetPath = localPath
    myClient.ManifestID = manifest
    Return myClient.CheckIfUpdateNeeded(lastVerifiedVersion)

  End Function
  Private Shared _AffinityID As String = String.Empty
  Public Shared Sub SetAffinityID(ByVal affinityID As String)
    ClientUpdater._AffinityID = affinityID
  End Sub
  ''' <summary>
  ''' Must run before any service call on this instance; it sets a fresh session header, default
  ''' credentials and the shared affinity cookie.
  ''' </summary>
  Public Sub CreateServiceProxy(ByVal hostPath As String)
    MimiSWS = ClientUpdater.NewDirectUpdateServiceProxy(hostPath)
    MimiSWS.SessionHeaderValue = New SessionHeader
    MimiSWS.Credentials = CredentialCache.DefaultCredentials
    RemoteChannelLink.SetAffinityCookie(MimiSWS, _AffinityID)

  End Sub

  ''' <summary>
  ''' Returns the server version, or an empty string on failure, after reporting status. It tries
  ''' once without a proxy and twice with one, asking handlers for proxy credentials between the two
  ''' attempts.
  ''' </summary>
  Private Shared Function DecidePortAndGetVersion(ByRef theClient As sfUpdateService) As String
    If ClientUpdater.Proxy.Length > 0 Then
      RaiseEvent SetStatus(Nothing, StatusEventType.Status, "via Proxy: " & ClientUpdater.Proxy)
      ' The True argument bypasses the proxy for local addresses, and default credentials are
      ' offered to it.
      theClient.Proxy = New WebProxy(ClientUpdater.Proxy, True, Nothing, CredentialCache.DefaultCredentials)
    End If
    savedURL = theClient.Url
    Dim statusPort As String
    If ClientUpdater.forcedURL.Length > 0 Then
      theClient.Url = ClientUpdater.forcedURL
      statusPort = "Configured URL (" & ClientUpdater.forcedURL & ")"

    Else
      statusPort = "Attempted port 3280"
    End If
    Dim Version As String
    For i As Integer = 1 To CInt(IIf(ClientUpdater.Proxy.Length = 0, 1, 2))
      Try

        Trace.WriteLine(String.Format("{0}: {1} - {2} ... ", Now.ToString(Sys.TraceTimeFormat), System.Reflection.MethodBase.GetCurrentMethod.Name, theClient.Url.ToString))
        Version = theClient.GetVersion
        Return Version
      Catch WebEx As WebException
        Dim Msg As String = WebEx.Message
        If Not WebEx.InnerException Is Nothing Then Msg &= " and " & WebEx.InnerException.Message
        ' Detection is by text: any message containing 407 is treated as proxy authentication
        ' required and retried after the credentials event.
        If Msg.IndexOf("407") >= 0 Then
          RaiseEvent SetStatus(Nothing, StatusEventType.Status, "Proxy Authentication required")
        Else
          ' 501 from a configured proxy ends the attempts at once with an empty version.
          If Msg.IndexOf("501") >= 0 AndAlso ClientUpdater.Proxy.Length > 0 Then
            RaiseEvent SetStatus(Nothing, StatusEventType.Alert, statusPort & _
                    " generated the response 501:Not implemented - verify your proxy server settings!")
            statusPort &= " - ""501:Not Implemented"" from proxy server"
            Version = String.Empty
            Return Version
          Else
            statusPort &= " - " & Msg
            RaiseEvent SetStatus(Nothing, StatusEventType.Status, statusPort)
          End If
        End If
      Catch ex As Exception
        statusPort &= " - " & ex.Message
        RaiseEvent SetStatus(Nothing, StatusEventType.Status, statusPort)
      End Try
      If i = 1 AndAlso ClientUpdater.Proxy.Length > 0 Then
        ' The credentials are passed ByRef through a property, so a handler's replacement is
        ' written back to the proxy before the second try.
        RaiseEvent GetProxyCredentials(Nothing, theClient.Proxy.Credentials)
      End If
    Next i
    If ClientUpdater.forcedURL.Length > 0 Then
      RaiseEvent SetStatus(Nothing, StatusEventType.Alert, statusPort)
      Version = String.Empty
    Else
      RaiseEvent SetStatus(Nothing, StatusEventType.Alert, "All ports tried and failed")
      Version = String.Empty
    End If
    Return Version
  End Function
  ''' <summary>
  ''' Restores Url after the call, so any change the service makes during authentication does not
  ''' affect later calls; today's short date string is sent with the identifiers.
  ''' </summary>
  Private Function Authenticate(ByVal SID As String, ByVal UID As String) As Boolean
    Dim SaveURL As String = MimiSWS.Url
    Authenticate = MimiSWS.Authenticate(SID, UID, Date.Today.ToShortDateString)
    MimiSWS.Url = SaveURL
  End Function

#End Region

End Class
End Namespace
