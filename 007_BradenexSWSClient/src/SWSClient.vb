Imports System.Web.Services.Protocols
Imports UtilityToolkit.IO 'for HashForFile and HashForBuffer
Imports UtilityToolkit.Sys 'for SetAssemblyVersionString

Public Class SWSClient
#Region " Event Declarations "
    Public Shared Event SetProgress(ByVal sender As Object, ByVal eventType As ProgressEventType, ByVal value As Integer)
    Public Shared Event SetStatus(ByVal sender As Object, ByVal eventType As StatusEventType, ByVal message As String)
    Public Shared Event SetInfo(ByVal sender As Object, ByVal key As String, ByVal value As String)
    Public Shared Event ExecuteThreadComplete(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Shared Event GetProxyCredentials(ByVal sender As Object, ByRef credentials As System.Net.ICredentials)
    Public Shared Event ManifestFetched(ByVal sender As Object, ByVal ds As SWS.SUData)
#End Region

#Region " Private Level Variables "
    'Private fields - exposed as public
    Private _siteid As String
    Private _uid As String
    Private _ManifestID As String 'This is the manifestID for the update files and determines what what version being pushed.  Note that we don't send a manifest list - if a client has a different update list, it is by definition a different ManifestID.
    Private _targetPath As String
    Private Shared _proxy As String
    'Private proxy fields
    Private oSWS As New SWS.SiteUpdateService
    Private _HashOnly As Boolean = False  'If true, checks file hash for any and all files (slow!).  Default false does quicker date/size
    Private _CreateRollback As Boolean = False 'If true, will create a RB folder before downloading
    Private _RBDays As Integer = 99 'Days before last RB folder gets removed
    Private _RBFolders As Integer = 11 'max Number of RB folders to keep
    Private UpdatingToInfo As SWS.SUData.ManifestInfoRow
    Private ExecuteTask As AsychExecute
    Private ExecuteException As Exception
    Public ExecuteResult As IAsyncResult
#End Region

#Region " Private-Shared  Variables "
    Private Shared savedURL As String, secureURL As String
    Private Shared forcedURL As String = String.Empty
    Private Shared UserAgentFormat As Integer = 1
    Private Shared ManifestInfo As SWS.SUData.ManifestInfoDataTable  'storage for call to GetManifestList
    Public Shared ManifestListID As String = "Public2012"
#End Region

#Region " Event Types "
    'Progress types:
    '	Maximum: maximum progress bar value; this indicates a new task is starting
    '	Increment: increment progress bar - value holds increment
    '	Value: progress bar value - already set
    Public Enum ProgressEventType As Integer
        Maximum = 0
        Increment = 1
        Value = 2
    End Enum

    'Status types:
    '	Status: Status message for the current event
    '	Alert: critical alert that will wipe any successful status (before task completes)
    Public Enum StatusEventType As Integer
        Status = 0
        Alert = 1
    End Enum

    Public Delegate Sub SetInfoDelegate(ByVal sender As Object, ByVal key As String, ByVal value As String)
    Public Delegate Sub SetProgressDelegate(ByVal sender As Object, ByVal eventType As ProgressEventType, ByVal value As Integer)
    Public Delegate Sub SetStatusDelegate(ByVal sender As Object, ByVal eventType As StatusEventType, ByVal message As String)
#End Region

#Region " Public Properties "
    Public Shared Property Proxy() As String
        Get
            Return _proxy
        End Get
        Set(ByVal Value As String)
            _proxy = Value
        End Set
    End Property

    Public Property SiteID() As String
        'SiteID underlying value set by constructor
        Get
            Return _siteid
        End Get
        Set(ByVal Value As String)
            _siteid = Value
        End Set
    End Property

    Public Property UID() As String  'UId underlying value set by constructor
        Get
            Return _uid
        End Get
        Set(ByVal Value As String)
            _uid = Value
        End Set
    End Property

    'Manifest List ID = Version (or some other designate) dtd by server - may be "public"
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
            _targetPath = Value
        End Set
    End Property

    'Public HashOnly and RBFolder flags
    Public Property HashOnly() As Boolean
        'Check full hash each file (slow) or just date & len
        Get
            Return _HashOnly
        End Get
        Set(ByVal Value As Boolean)
            _HashOnly = Value
        End Set
    End Property

    Public Property CreateRollbackFolder() As Boolean
        'Will a Rollback folder be created?
        Get
            Return _CreateRollback
        End Get
        Set(ByVal Value As Boolean)
            _CreateRollback = Value
        End Set
    End Property

    Public Property RBDays() As Integer
        'Prune Rollback folders after how many days?
        Get
            Return _RBDays
        End Get
        Set(ByVal Value As Integer)
            _RBDays = Value
        End Set
    End Property

    Public Property RBFolders() As Integer
        'How many Rollback folders max?
        Get
            Return _RBFolders
        End Get
        Set(ByVal Value As Integer)
            _RBFolders = Value
        End Set
    End Property
#End Region

#Region " Constructors "
    Public Sub New()
        MyBase.New()
        'NOP
    End Sub

    Public Sub New(ByVal strSiteId As String, ByVal strUId As String)
        MyBase.New()
        SiteID = strSiteId
        UID = strUId
    End Sub
#End Region

#Region " Public Methods "
    Public Function BeginExecute() As IAsyncResult
        If ExecuteTask IsNot Nothing Then Throw New ApplicationException("Already executing")

        ExecuteException = Nothing
        ExecuteTask = AddressOf Execute
        ExecuteResult = ExecuteTask.BeginInvoke(AddressOf ThreadExecuteCallback, Nothing)
        Return ExecuteResult
    End Function
    Public Sub ThreadExecuteCallback(ByVal ar As IAsyncResult)
        If ExecuteTask IsNot Nothing Then RaiseEvent ExecuteThreadComplete(Me, New EventArgs())
    End Sub

    Public Sub EndExecute(ByVal theExecuteResult As IAsyncResult)
        If ExecuteTask Is Nothing Then Exit Sub
        ExecuteTask.EndInvoke(theExecuteResult)
        ExecuteTask = Nothing

        If ExecuteException IsNot Nothing Then Throw New ApplicationException(ExecuteException.Message, ExecuteException)
    End Sub


    Delegate Sub AsychExecute()
    Delegate Sub ExecuteThreadCompleteDelegate(ByVal sender As Object, ByVal e As EventArgs)


    Public Shared Sub SetServiceURL(ByVal theURL As String)
        forcedURL = theURL
    End Sub
    Public Shared Sub SetUserAgentMode(ByVal simple As Integer)
        UserAgentFormat = simple
    End Sub
    Private Shared Function DecidePortAndGetVersion(ByRef theClient As SWS.SiteUpdateService) As String
        Dim response As String

        If Len(Proxy) > 0 Then
            RaiseEvent SetStatus(Nothing, StatusEventType.Status, "via Proxy: " & Proxy)
            theClient.Proxy = New System.Net.WebProxy(Proxy, True, Nothing, System.Net.CredentialCache.DefaultCredentials)
        End If

        If UserAgentFormat > 0 Then
            theClient.UserAgent = "SWSClient"
            If UserAgentFormat <> 2 Then theClient.UserAgent &= " " & GetAssemblyVersionString(System.Reflection.Assembly.GetAssembly(GetType(SWSClient)))
        End If
        savedURL = theClient.Url   ':3280 should be in the URL
        secureURL = theClient.Url.Replace(":3280", "").Replace("http:", "https:")  'Our secure port is the standard 443 for TLS
        If forcedURL.Length > 0 Then
            theClient.Url = forcedURL
            secureURL = forcedURL  'a configured URL is also the login URL
            response = "Configured URL (" & forcedURL & ")"
        Else
            response = "Attempted port 3280"
        End If

        'test if not between two firewalls - if on Proxy, we will be between two firewalls
        For test = 1 To CInt(IIf(Len(Proxy) = 0, 1, 2))
            Try
                response = theClient.GetVersion()
                Return response
            Catch webex As System.Net.WebException
                Dim failInfo As String = webex.Message
                If webex.InnerException IsNot Nothing Then failInfo &= " and " & webex.InnerException.Message
                If failInfo.IndexOf("407") >= 0 Then  'Proxy Authentication issue - deal with it - probably first failure but only on Proxy
                    RaiseEvent SetStatus(Nothing, StatusEventType.Status, "Proxy Authentication required")
                ElseIf failInfo.IndexOf("501") >= 0 AndAlso Len(Proxy) > 0 Then  'bad proxy domain - 2nd failure
                    RaiseEvent SetStatus(Nothing, StatusEventType.Alert, response & " generated the response 501:Not implemented - verify your proxy server settings!")
                    response &= " - ""501:Not Implemented"" from proxy server"
                    Return String.Empty
                Else
                    response &= " - " & failInfo
                    RaiseEvent SetStatus(Nothing, StatusEventType.Status, response)
                End If
            Catch ex As Exception
                response &= " - " & ex.Message
                RaiseEvent SetStatus(Nothing, StatusEventType.Status, response)
            End Try
            If test = 1 AndAlso Len(Proxy) > 0 Then RaiseEvent GetProxyCredentials(Nothing, theClient.Proxy.Credentials)
        Next

        'Initial try has failed
        If forcedURL.Length > 0 Then
            RaiseEvent SetStatus(Nothing, StatusEventType.Alert, response)
            Return String.Empty
        End If
        '3280 failed to connect - try 443 TLS port
        Try
            theClient.Url = secureURL
            response = theClient.GetVersion()
            Return response
        Catch ex As Exception
            RaiseEvent SetStatus(Nothing, StatusEventType.Alert, "Attempting SSL port 443..." & ex.Message)
        End Try
        theClient.Url = savedURL  'set back to :3280   
        If Proxy <> "" Then
            'user agent spoofing here
            'Retry initial url but with spoofed user agent (IE6 desktop) - probably won't help but try
            Try
                theClient.UserAgent = "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.1; SV1; .NET CLR 1.0.3705; .NET CLR 1.1.4322)"
                response = theClient.GetVersion()
                Return response
            Catch ex As Exception
                RaiseEvent SetStatus(Nothing, StatusEventType.Alert, "Retried port 3280 with Spoofed IE Agent ID..." & ex.Message)
            End Try
            Try
                response = theClient.GetVersion()
                Return response
            Catch ex As Exception
                RaiseEvent SetStatus(Nothing, StatusEventType.Alert, "Retried port 3280 with supplied credentials: " & ex.Message)
            End Try
        End If
        'Try final final fallback - revert 3280 >> 80  - we have no chance left for firewall other than a different HTTP port
        Try
            theClient.Url = theClient.Url.Replace(":3280", ":80")
            response = theClient.GetVersion()
            Return response
        Catch ex As Exception
            RaiseEvent SetStatus(Nothing, StatusEventType.Alert, "Attempting port 80..." & ex.Message)
        End Try
        RaiseEvent SetStatus(Nothing, StatusEventType.Alert, "All ports tried and failed")
        Return ""
    End Function

    Private Function Authenticate(ByVal SID As String, ByVal UID As String) As Boolean
        Dim oldURL = oSWS.Url
        oSWS.Url = secureURL
        Dim response = oSWS.Authenticate(SID, UID, Today.ToShortDateString())
        oSWS.Url = oldURL
        Return response
    End Function

    Public Sub Execute()
        Try
            If System.Threading.Thread.CurrentThread.Name = "" Then System.Threading.Thread.CurrentThread.Name = "SWSExecute"
            System.Threading.Thread.Sleep(0)
            oSWS.SessionHeaderValue = New SWS.SessionHeader()
            oSWS.Credentials = System.Net.CredentialCache.DefaultCredentials

            Dim strResponse As String = DecidePortAndGetVersion(oSWS)
            RaiseEvent SetInfo(Me, "SWSVersion", strResponse)
            If strResponse.Length = 0 Then Exit Sub

            RaiseEvent SetStatus(Me, StatusEventType.Status, "Authenticating...")
            If Not Authenticate(SiteID, UID) Then Throw New ApplicationException("Unable to authenticate: if this message persists, contact support!")

            RaiseEvent SetStatus(Me, StatusEventType.Status, "About to update " & TargetPath)
            RaiseEvent SetInfo(Me, "Hello", oSWS.Hello())
            If Not oSWS.ClientVersion(GetAssemblyVersionString(Me.GetType.Assembly)) Then Throw New ApplicationException("This client is too old, please contact support!")
            oSWS.ClientInfo(Environment.UserName & " on " & Environment.MachineName & IIf(Proxy <> String.Empty, " via Proxy " & Proxy, String.Empty))

            'Request fresh manifest
            'This pattern is not at all elegant, but it is nice that we can watch it come up
            '   and we conserve resources by not implementing it on the server
            RaiseEvent SetStatus(Me, StatusEventType.Status, "Requesting manifest...")
            oSWS.RequestManifest(ManifestID)
            While Not oSWS.IsManifestReady(ManifestID, 10)
                RaiseEvent SetStatus(Me, StatusEventType.Status, "Waiting for manifest..." & Now.ToLongTimeString)
            End While

            RaiseEvent SetStatus(Me, StatusEventType.Status, "Reading current manifest...")
            Dim ds As SWS.SUData = oSWS.GetManifest(ManifestID)
            UpdatingToInfo = GetManifestInfo(ManifestID)
            If ds Is Nothing Then
                RaiseEvent SetStatus(Me, StatusEventType.Alert, "Unable to obtain manifest from SWS at this time.  Please try again later.")
                Exit Sub
            End If

            RaiseEvent ManifestFetched(Me, ds)
            RaiseEvent SetInfo(Me, "ManifestSize", ds.Tables(0).Rows.Count.ToString)
            RaiseEvent SetStatus(Me, StatusEventType.Status, "Manifest size is " & ds.Tables(0).Rows.Count.ToString)

            BuildGetList(ds)
            GetItems(ds)
            RaiseEvent SetStatus(Me, StatusEventType.Status, "Download Complete")
        Catch ex As Exception
            If ExecuteTask Is Nothing Then Throw ex
            ExecuteException = ex
        Finally
            Try
                If oSWS IsNot Nothing AndAlso oSWS.SessionHeaderValue IsNot Nothing AndAlso oSWS.SessionHeaderValue.SessionId IsNot Nothing AndAlso oSWS.SessionHeaderValue.SessionId.Length > 0 Then oSWS.SessionFinished()
            Catch finalEx As Exception
                Debug.WriteLine(finalEx.ToString)
                RaiseEvent SetStatus(Me, StatusEventType.Alert, finalEx.ToString)
            End Try
        End Try
    End Sub
#End Region

#Region " Private Common Methods "
    Public Shared Function GetManifestList() As SWS.SUData.ManifestInfoDataTable
        If ManifestInfo IsNot Nothing Then Return ManifestInfo

        'create a do-nothing client to check version first and get Manifest List
        Dim oSWS2 As New SWS.SiteUpdateService
        Try
            DecidePortAndGetVersion(oSWS2) ' sets up client ports,TLS, etc... after Version is set
            ManifestInfo = CType(oSWS2.GetManifestList(ManifestListID).Tables("ManifestInfo"), SWS.SUData.ManifestInfoDataTable)
        Catch ex As Exception
            Dim tempDS As New SWS.SUData ' in case of server failure due to version upgrade
            tempDS.ManifestInfo.Clear()
            tempDS.ManifestInfo.AddManifestInfoRow("$\", "General Release", "1.1.0.0", Now.ToShortDateString, "sfPMS.DLL")
            ManifestInfo = tempDS.ManifestInfo
            Trace.Write(String.Format("{0}: SWS/GetManifestList({1}) failed - {2}", Now.ToLongTimeString, SWSClient.ManifestListID, ex.ToString))
            RaiseEvent SetStatus(Nothing, StatusEventType.Status, ex.Message)
        Finally
            oSWS2.Dispose()
        End Try
        Return ManifestInfo
    End Function
    Public Shared Function GetManifestInfo(ByVal manifestID As String) As SWS.SUData.ManifestInfoRow
        Dim tbl = GetManifestList()
        Dim results() As DataRow = tbl.Select("ManifestID = '" & Replace(manifestID, "'", "''") & "'")
        If results.Length = 0 Then Return Nothing
        Return CType(results(0), SWS.SUData.ManifestInfoRow)
    End Function
    Public Shared Sub FlushManifestInfo()
        ManifestInfo = Nothing
    End Sub
    Public Shared Sub SiteDeployed(ByVal siteID As String, ByVal webID As String, ByVal versionID As String)
        Dim oSWS2 As New SWS.SiteUpdateService
        Try
            DecidePortAndGetVersion(oSWS2) ' sets up client ports, TLS worked on, etc
            oSWS2.SiteDeployed(siteID, webID, versionID)
        Catch ex As Exception
            RaiseEvent SetStatus(Nothing, StatusEventType.Status, ex.ToString)
            Throw
        Finally
            oSWS2.Dispose()
        End Try
    End Sub
#End Region

#Region " Private Getfile Defined Methods - via SWS "
    Private Function FileMatchesHash(ByVal fn As String, ByVal forHash As String) As Boolean
        Dim fileHash = HashForFile(fn)
        If fileHash = forHash Then Return True
        fileHash = HashForBuffer(FileToByteArrayLegacy(fn))
        If fileHash = forHash Then Return True
        Return False
    End Function

    '======================================================================================================
    ' BuildGetList - build a list of the files that actually have to be replaced
    '    it reads the external file list table, discards all remote files that match
    '       both the local FileInfo listing (date, version) and the full file hash
    '======================================================================================================
    Private Sub BuildGetList(ByVal ds As SWS.SUData)
        'Parse to lists of Added/Changed vs. Unchanged files
        Dim dtFileInfo As DataTable = ds.fileInfo
        Dim foundStaleItems As Integer = 0
        RaiseEvent SetProgress(Me, ProgressEventType.Maximum, dtFileInfo.Rows.Count)
        For Each oItem As SWS.SUData.fileInfoRow In dtFileInfo.Rows
            Dim fn As String = oItem.fn
            If Not IsInsideTargetPath(fn) Then Throw New ApplicationException("Invalid file name in manifest: " & fn)
            Dim targetfn As String = TargetPath & fn
            RaiseEvent SetStatus(Me, StatusEventType.Status, fn)

            Dim strTargetHash As String = oItem.hash
            Dim needsUpdate As Boolean = False

            If Not IO.File.Exists(targetfn) Then
                needsUpdate = True
            ElseIf Not FileMatchesHash(targetfn, strTargetHash) Then  ' Hash comparison work - quick elimination before wasting time checking version or loading files
                Dim fvi As FileVersionInfo
                Try
                    fvi = FileVersionInfo.GetVersionInfo(targetfn)
                Catch Fex As Exception
                    fvi = Nothing
                End Try
                Dim info As New IO.FileInfo(targetfn)
                If Not (Not HashOnly AndAlso info.LastWriteTime = oItem.updated) OrElse (fvi Is Nothing Or oItem.IsversionNull OrElse fvi.FileVersion <> oItem.version) Then
                    'If not hash checked, last update the same, we consider it static, else if hash checked, hash fails, 
                    needsUpdate = True
                End If
            End If
            oItem.getFile = needsUpdate
            If needsUpdate Then
                foundStaleItems += 1
                If (foundStaleItems Mod 10) = 1 Then RaiseEvent SetInfo(Me, "StaleItems", foundStaleItems.ToString)
            End If
            RaiseEvent SetProgress(Me, ProgressEventType.Increment, 1)
        Next

        RaiseEvent SetStatus(Me, StatusEventType.Status, "Must refresh: " & foundStaleItems.ToString)
        RaiseEvent SetInfo(Me, "StaleItems", foundStaleItems.ToString)
        RaiseEvent SetProgress(Me, ProgressEventType.Value, 0)

        If CreateRollbackFolder AndAlso foundStaleItems > 0 Then CreateRollback(dtFileInfo)
    End Sub
    'Create a dated Rollback folder for files that will change
    'Will copy all files being continued to be part of the upload 
    '  - replicating anything already there over again (sigh) 
    Private Sub CreateRollback(ByVal theTable As DataTable)
        RaiseEvent SetStatus(Me, StatusEventType.Status, "Cleaning up prior Rollback data... ")
        PruneRollbackFolders()
        RaiseEvent SetStatus(Me, StatusEventType.Status, "Creating Rollback folder... ")
        Dim savedPath As String = ""
        Dim rbDir As New IO.DirectoryInfo(TargetPath & "RB" & Date.Now.ToString("yyyyMMdd_HHmm"))
        If Not rbDir.Exists Then rbDir.Create()
        rbDir.Refresh()  'Mono keeps the state read before Create and refuses the attributes
        rbDir.Attributes = IO.FileAttributes.Normal
        For Each dr As SWS.SUData.fileInfoRow In theTable.Rows
            If dr.getFile Then
                Dim fi As New IO.FileInfo(TargetPath & dr.fn)
                If fi.Exists Then
                    'Create destiantion directory
                    savedPath = IO.Path.Combine(rbDir.FullName, dr.fn)
                    CheckAndCreateFolderTree(IO.Path.GetDirectoryName(savedPath))

                    'Copy the file
                    fi.CopyTo(savedPath, True)
                    IO.File.SetAttributes(savedPath, IO.FileAttributes.Normal)
                    RaiseEvent SetStatus(Me, StatusEventType.Status, "Saving Rollback files... " & dr.fn)
                End If
            End If
        Next
    End Sub
    'Prune active rollback folders when settings not = 0
    Private Sub PruneRollbackFolders()
        Dim di As New IO.DirectoryInfo(TargetPath)
        Dim diArr() As IO.DirectoryInfo = di.GetDirectories("RB*")
        'Step One - delete older than rbDays
        If RBDays >= 3 Then
            For Each dri As IO.DirectoryInfo In diArr
                Try
                    'Get time/date from end of string
                    Dim dirTimeStr As String = dri.Name.Substring(dri.Name.IndexOf("RB") + 2)
                    'Get day difference and compare to rbDays
                    Dim dirTime As Date = Date.ParseExact(dirTimeStr, "yyyyMMdd_HHmm", Nothing)
                    Dim deltaDays = DateDiff(DateInterval.Day, dirTime, Date.Now)
                    If deltaDays > RBDays Then
                        RaiseEvent SetStatus(Me, StatusEventType.Status, "Rollback Pruned due to age: " & dri.FullName)
                        dri.Delete(True)
                    End If
                Catch ex As Exception
                    'Blow off...area not worth inconveniencing user
                    RaiseEvent SetStatus(Me, StatusEventType.Status, ex.Message)
                End Try
            Next
        End If
        'Step Two - keep no more than RBFolders - delete in alpha order (oldest)
        'use arraylist to sort in ascending alpha order
        diArr = di.GetDirectories("RB*")
        If diArr.Length > RBFolders AndAlso RBFolders >= 3 Then
            Dim theList As New ArrayList(diArr.Length - RBFolders + 1)
            Dim limit As Integer = diArr.Length - RBFolders + 1
            For Each dri As IO.DirectoryInfo In diArr
                theList.Add(dri.FullName)
            Next
            theList.Sort()
            Dim cntr As Integer = 0
            For Each fullName As String In theList
                Try
                    RaiseEvent SetStatus(Me, StatusEventType.Status, "Rollback Pruned to save space: " & fullName)
                    IO.Directory.Delete(fullName, True)
                Catch ex As Exception
                    RaiseEvent SetStatus(Me, StatusEventType.Status, ex.Message)
                End Try
                cntr += 1
                If cntr >= limit Then Exit For
            Next
        End If
    End Sub
    Private Sub CheckAndCreateFolderTree(ByVal strPath As String)
        UtilityToolkit.IO.CheckAndCreateFolderTree(strPath)
    End Sub

    'True when the manifest file name resolves to a location under TargetPath
    Private Function IsInsideTargetPath(ByVal fn As String) As Boolean
        If String.IsNullOrEmpty(fn) Then Return False
        Dim basePath As String = IO.Path.GetFullPath(If(String.IsNullOrEmpty(TargetPath), ".", TargetPath))
        If Not basePath.EndsWith(IO.Path.DirectorySeparatorChar.ToString()) Then basePath &= IO.Path.DirectorySeparatorChar
        Dim fullPath As String
        Try
            fullPath = IO.Path.GetFullPath(TargetPath & fn)
        Catch ex As Exception
            Return False
        End Try
        Return fullPath.StartsWith(basePath, StringComparison.OrdinalIgnoreCase)
    End Function

    '======================================================================================================
    'GetItems - gets the files that actually have to be replaced as defined with the external download list
    '       if PullUpdate.exe is found to be updating, then move it to be the last item
    Private Sub GetItems(ByVal ds As SWS.SUData)
        Dim dtFileInfo As DataTable = ds.fileInfo
        Dim totalCount As Integer = 0

        'Preprocessing to move Update PullUpdate.exe file to last item for it to be last to the set (since it would have to overwrite itself)
        Dim pullUpdateRow As SWS.SUData.fileInfoRow = Nothing
        Dim totalByteSize As Integer = 1
        Dim strPullUpdate As String
        If UpdatingToInfo Is Nothing Then
            strPullUpdate = "PullUpdate.exe"  'MSI is only outlier where version info not logged - use this to keep self-replacement logic
        Else
            strPullUpdate = UpdatingToInfo.BaseFn
        End If
        Dim RowList As DataRow() = dtFileInfo.Select(filterExpression:="getfile")
        For Each pullRow As SWS.SUData.fileInfoRow In RowList
            If String.Compare(pullRow.fn, strPullUpdate, True) = 0 Then
                Dim pullIndex As Integer = Array.IndexOf(RowList, pullRow)
                Dim lastRow As SWS.SUData.fileInfoRow = CType(RowList(RowList.Length - 1), SWS.SUData.fileInfoRow)
                RowList(pullIndex) = lastRow
                RowList(RowList.Length - 1) = pullRow
                Exit For
            End If
        Next

        'Loop to total needed bytes
        For Each dr As SWS.SUData.fileInfoRow In RowList
            totalByteSize += CInt(dr("size"))
        Next
        RaiseEvent SetProgress(Me, ProgressEventType.Maximum, totalByteSize)
        Dim strMB As String
        If totalByteSize > 102400 Then
            strMB = String.Format(";  {0:F1}MB", totalByteSize / 1024 / 1024)
        Else
            strMB = ";  " & (totalByteSize \ 1024).ToString & "K"
        End If
        RaiseEvent SetInfo(Me, "StaleItems_Refresh", strMB)

        'Multi-thread pattern with semaphore won't help for desktop clients (after the first 8, only risk of backing up)  Save until server multi-Domain support needed
        'Use multi-threaded queue size of N for faster async intake
        'This has to be in main thread since raises Status events
        Dim GetFileTaskQ As New Queue(Of Task(Of Boolean))
        For Each dr As SWS.SUData.fileInfoRow In RowList
            GetFileTaskQ.Enqueue(GetFileSomehow(dr, dtFileInfo))
            'this launches the function asynchronously with the updates being brought back within the current thread
            If GetFileTaskQ.Count > 24 Then ThrottleForPending(GetFileTaskQ, 8)
        Next
        ThrottleForPending(GetFileTaskQ, 0)
        RaiseEvent SetProgress(Me, ProgressEventType.Value, 0)
    End Sub
    Sub ThrottleForPending(ByVal GetFileTaskQ As Queue(Of Task(Of Boolean)), ByVal qSize As Integer)
        While GetFileTaskQ.Count > qSize
            Dim downloadTask = GetFileTaskQ.Dequeue
            If downloadTask.IsFaulted Then Throw New ApplicationException(downloadTask.Exception.GetBaseException.Message, downloadTask.Exception)
            If Not (downloadTask.IsCanceled OrElse downloadTask.IsFaulted OrElse downloadTask.IsCompleted) Then
                GetFileTaskQ.Enqueue(downloadTask)
                System.Threading.Thread.Sleep(0)
            End If
        End While
    End Sub
    'Try to fill from a local file - any file containing the same hash anywhere in this DB table / Manifest
    Private Function GetLocalFile(ByRef theTable As DataTable, ByVal sourceHash As String, ByVal fn As String) As Boolean
        'Try to fill the file from a local file if possible
        '   returns False if unable to do so
        Dim localRows() As DataRow = theTable.Select("hash = '" & Replace(sourceHash, "'", "''") & "' and fn <> '" & Replace(fn, "'", "''") & "'")
        If localRows.Length > 0 Then
            For Each dr As SWS.SUData.fileInfoRow In localRows
                If IO.File.Exists(TargetPath & dr.fn) Then
                    If FileMatchesHash(TargetPath & dr.fn, sourceHash) Then
                        Dim fi As New IO.FileInfo(TargetPath & dr.fn)
                        Dim targetFn As String = TargetPath & fn
                        CheckAndCreateFolderTree(IO.Path.GetDirectoryName(targetFn))
                        If IO.File.Exists(targetFn) AndAlso BitsSet(IO.File.GetAttributes(targetFn), IO.FileAttributes.ReadOnly) Then IO.File.SetAttributes(targetFn, IO.FileAttributes.Normal)
                        If fi.Exists Then
                            fi.CopyTo(TargetPath & fn, True)
                            Dim fiNew As New IO.FileInfo(TargetPath & fn)
                            If fiNew.Exists Then
                                If Not dr.IscreatedNull Then fiNew.CreationTime = dr.created
                                If Not dr.IsupdatedNull Then fiNew.LastWriteTime = dr.updated
                            End If
                            Return True
                        End If
                    End If
                End If
            Next
        End If
        Return False
    End Function
#Region "GetFileSomehow with GetFile on Async Thread"

    'GetFileSomehow - try local, then try SWS up to 3 times


    Public Shared Function CloneWebServiceConnection(ByVal remoteDAL As SWS.SiteUpdateService) As SWS.SiteUpdateService
        Dim myServiceConnection As New SWS.SiteUpdateService

        'Copy the URL from the existing connection
        myServiceConnection.Url = remoteDAL.Url
        myServiceConnection.Proxy = remoteDAL.Proxy
        myServiceConnection.UserAgent = remoteDAL.UserAgent
        myServiceConnection.Credentials = remoteDAL.Credentials

        myServiceConnection.CookieContainer = New System.Net.CookieContainer()
        If remoteDAL.CookieContainer IsNot Nothing Then
            Dim remoteUri = New Uri(myServiceConnection.Url)
        End If

        'Copy the session ID token from the existing connection to re-use the Session ID. 
        myServiceConnection.SessionHeaderValue = New SWS.SessionHeader
        myServiceConnection.SessionHeaderValue.SessionId = remoteDAL.SessionHeaderValue.SessionId
        Return myServiceConnection
    End Function
    Dim FileFailThenOk As Integer = 0
    'Re-authenticates and relinks the session with SWS; returns False if the service did not answer in time
    Private Function ReconnectToSWS() As Boolean
        '  Wait up to 55 seconds to replace the pipeline
        RaiseEvent SetStatus(Me, StatusEventType.Status, "Waiting for service...")
        Dim timerStart = Now
        Threading.Thread.Sleep(100)
        While Not oSWS.Authenticate(SiteID, UID, Today.ToShortDateString) AndAlso Now.Subtract(timerStart).TotalSeconds < 55
            Threading.Thread.Sleep(100)
        End While
        If Now.Subtract(timerStart).TotalSeconds >= 55 Then Return False

        RaiseEvent SetStatus(Me, StatusEventType.Status, "Relinking to service...")
        oSWS.GetManifest(ManifestID) ' refresh session
        FileFailThenOk = -1000 ' Goal is to re-link to SWS
        Return True
    End Function
    Private Function WriteDownloadedFile(ByRef targetfn As String, ByRef bdata As Byte(), ByRef fileRow As SWS.SUData.fileInfoRow, ByRef sourceHash As String, ByRef fn As String, Optional ByVal iteration As Integer = 1) As Boolean
        Dim fs As IO.FileStream
        fs = IO.File.Open(targetfn, IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
        Try
            fs.Write(bdata, 0, CInt(fileRow("size")))
            fs.Flush()
            fs.SetLength(CType(fileRow("size"), Integer))
        Finally
            fs.Close()
        End Try
        fs = Nothing
        If Not FileMatchesHash(targetfn, sourceHash) Then
            System.Threading.Thread.Sleep(100)
            If iteration <= 3 Then   'We are in the Asynchronous function - just wait here a bit...
                Return WriteDownloadedFile(targetfn, bdata, fileRow, sourceHash, fn, iteration + 1)
            Else
                Return False
            End If
        End If
        If Not fileRow.IscreatedNull Then System.IO.File.SetCreationTime(targetfn, fileRow.created)
        If Not fileRow.IsupdatedNull Then System.IO.File.SetLastWriteTime(targetfn, fileRow.updated)
        System.IO.File.SetAttributes(targetfn, System.IO.File.GetAttributes(targetfn) Or System.IO.FileAttributes.NotContentIndexed)
        Return True
    End Function

    'Downloads the file buffer from SWS on a cloned connection, with retries
    Private Async Function GetFileFromSWS(ByVal fn As String, ByVal sourceHash As String, Optional ByVal iteration As Integer = 1) As Task(Of Byte())
        Dim oSWS2 As SWS.SiteUpdateService = CloneWebServiceConnection(oSWS)
        Dim oldTimeout As Integer = oSWS2.Timeout
        Try
            Dim fromSWS As Boolean = False
            Dim bdata As Byte()
            Try
                If iteration = 2 Then oSWS2.Timeout = 99000
                bdata = Await Task(Of Byte()).Run(Function() oSWS2.GetData(fn, sourceHash))
                fromSWS = True
                If bdata Is Nothing Then bdata = oSWS2.GetData(fn, sourceHash)
                If HashForBuffer(bdata) <> sourceHash Then
                    bdata = DecompressGZ(bdata)
                    If HashForBuffer(bdata) <> sourceHash Then Throw New ApplicationException("Yikes! Hash mismatch on buffer after get: " & fn)
                End If
            Catch ex As TimeoutException
                oSWS2.Timeout *= 2
                RaiseEvent SetStatus(Me, StatusEventType.Status, String.Format("Timeout/Retry #{0} until {2} for:{1}", iteration, fn, Now.AddMilliseconds(oSWS2.Timeout).ToShortTimeString))
                bdata = GetFileFromSWS(fn, sourceHash, iteration).Result
            Catch ex As Exception
                Dim sessionLost As Boolean = True  'Will we try a relink
                If ex.Message.ToLower.IndexOf("session lost") >= 0 Then
                    If Not ReconnectToSWS() Then
                        Throw New ApplicationException("Session has been lost - please try again")
                    End If
                    oSWS2 = CloneWebServiceConnection(oSWS)  '  The next sequence will be to relink to the SWS and retry on the new connection
                Else
                    If Not fromSWS Then sessionLost = oSWS2.TransferFailedStatus(fn)
                End If
                Threading.Thread.Sleep(100)
                If iteration <= 3 AndAlso sessionLost Then
                    RaiseEvent SetStatus(Me, StatusEventType.Status, String.Format("Failed/Retry #{0} for:{1}", iteration, fn))
                    bdata = GetFileFromSWS(fn, sourceHash, iteration + 1).Result
                    FileFailThenOk += 1
                    If FileFailThenOk > 20 Then
                        If oSWS2.ResetSWS(SiteID, UID, Today.ToShortDateString) Then
                            ReconnectToSWS()
                            oSWS2 = CloneWebServiceConnection(oSWS)
                        End If
                    End If
                Else
                    Throw New ApplicationException(ex.Message)
                End If
            End Try
            Return bdata
        Finally
            oSWS2.Timeout = oldTimeout
        End Try
    End Function


    Async Function GetFileSomehow(ByVal fileRow As SWS.SUData.fileInfoRow, ByVal theTable As DataTable) As Task(Of Boolean)
        Dim fn As String = fileRow.fn
        RaiseEvent SetStatus(Me, StatusEventType.Status, "Getting:" & fn)
        RaiseEvent SetInfo(Me, "Requested", "1")
        Dim sourceHash As String = fileRow.hash
        If Not GetLocalFile(theTable, sourceHash, fn) Then
            Dim bdata() As Byte
            Try
                bdata = Await GetFileFromSWS(fn, sourceHash)
            Catch ex As ApplicationException
                Throw New ApplicationException("Error getting updated data: " & ex.Message)
            End Try
            Dim targetfn As String = TargetPath & fn

            'Create the file directory/ies in case it is the first time for this file
            CheckAndCreateFolderTree(IO.Path.GetDirectoryName(targetfn))

            'Check file exists, already set to read only (still worthwhile to delete for repair cases) and remove RO if so 
            If IO.File.Exists(targetfn) AndAlso BitsSet(IO.File.GetAttributes(targetfn), IO.FileAttributes.ReadOnly) Then IO.File.SetAttributes(targetfn, IO.FileAttributes.Normal)

            'Write the downloaded file and check hash, dates etc.
            If Not WriteDownloadedFile(targetfn, bdata, fileRow, sourceHash, fn) Then
                Throw New ApplicationException("Yikes! Hash mismatch after write: " & fn)
            End If
        End If

        SyncLock theTable
            RaiseEvent SetStatus(Me, StatusEventType.Status, "Stored:" & fn)
            RaiseEvent SetProgress(Me, ProgressEventType.Increment, fileRow.size)
            RaiseEvent SetInfo(Me, "Updated", "1")
        End SyncLock
        Return True
    End Function
#End Region

#End Region
End Class
