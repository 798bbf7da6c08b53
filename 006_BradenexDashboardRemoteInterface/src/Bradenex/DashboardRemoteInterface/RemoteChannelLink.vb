Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Channels
Imports System.Threading

Namespace Global.Bradenex.DashboardRemoteInterface
'=================================================
'Basic channel link and pair of utility functions
'for other objects inside of Bradenex.Dashboard
'=================================================
Public Class RemoteChannelLink
  Private Const BaseDashBoardPort As Integer = 8163
  'public, since it can be used by the main dashboard it self
  Public Declare Function ProcessIdToSessionId Lib "kernel32.dll" (ByVal dwProcessId As Integer, ByRef pSessionId As Integer) As Integer

  ''' <summary>
  ''' This only suppresses the connection failure message box in GetDashboardRemote.
  ''' </summary>
  Public Shared Quiet As Boolean = False

  'Public interface for the dashboard remote, which we create and cache
  Private Shared _RemoteURI As String = String.Empty
  Private Shared _RemoteChan As Integer = 0

  Public Shared Function IsTerminalServerSession() As Boolean
    ' True whenever the process runs in any session other than session 0.
    Return Not (RemoteChannel = BaseDashBoardPort)
  End Function
  Public Shared Function RemoteChannelTSID() As Integer
    Return (RemoteChannel - BaseDashBoardPort)
  End Function
  Public Shared ReadOnly Property RemoteChannel As Integer
    Get
      ' Zero marks "not computed". Since the base port is nonzero, the cached value is never zero
      ' again after the first read.
      If _RemoteChan = 0 Then
        Dim mySessionId As Integer = 0
        Try
          ProcessIdToSessionId(Process.GetCurrentProcess.Id, mySessionId)
        Catch ex As Exception When TypeOf ex Is DllNotFoundException OrElse TypeOf ex Is EntryPointNotFoundException
          ' No kernel32 (not Windows): one session, session 0
          mySessionId = 0
        End Try
        ' The port is offset by the Windows session id so each logged-on session reaches its own
        ' dashboard. For example, session 2 gives 8165.
        _RemoteChan = BaseDashBoardPort + mySessionId
      End If
      Return _RemoteChan
    End Get
  End Property
  Public Shared ReadOnly Property RemoteURI As String
    Get
      If _RemoteURI.Length = 0 Then
        _RemoteURI = "ipc://localhost:" & RemoteChannel.ToString & "/IDashboardRemoteInterface"
      End If
      Return _RemoteURI
    End Get
  End Property
  'Called in all task areas - this Singleton pops an interface over to the dashboard
  Public Shared Function GetDashboardRemote(ByRef RemoteChannel As System.Runtime.Remoting.Channels.Ipc.IpcChannel) As IDashboardRemoteInterface

    Dim theResult As IDashboardRemoteInterface = Nothing
    If Not RemoteChannel Is Nothing Then
      Try
        ' Any previously registered channel is dropped before a new one is registered. After this
        ' block the variable is always Nothing, so a fresh channel is registered on every call.
        ChannelServices.UnregisterChannel(RemoteChannel)
      Catch ex As System.Runtime.Remoting.RemotingException
        Trace.WriteLine(Now.ToLongTimeString & ": (!) Unregistering Remote Channel threw " & ex.ToString)
      End Try
      RemoteChannel = Nothing
    End If
    If RemoteChannel Is Nothing Then
      RemoteChannel = New System.Runtime.Remoting.Channels.Ipc.IpcChannel

      Try
        ChannelServices.RegisterChannel(RemoteChannel, True)
      Catch ex As System.Runtime.Remoting.RemotingException
        ' Mono's IpcChannel is not securable: no dashboard link is made on this platform.
        Trace.WriteLine(Now.ToLongTimeString & ": (!) Registering Remote Channel threw " & ex.Message)
      End Try
    End If
    For attempt As Integer = 1 To 2
      Try
        theResult = DirectCast(Activator.GetObject(GetType(IDashboardRemoteInterface), RemoteURI), IDashboardRemoteInterface)
      Catch Ex As Exception
        Continue For
      End Try
      Exit For
    Next
    ' The message box appears only when proxy creation failed. A failed probe below returns
    ' Nothing silently.
    If theResult Is Nothing AndAlso Not Quiet Then MsgBox("Unable to connect to Dashboard Remote Interface")
    Try
      ' Activator.GetObject only builds a proxy and does not contact the dashboard, so this call
      ' is the real connectivity probe. If no proxy was obtained or the call fails, Nothing is
      ' returned.
      theResult.GetVersion()
    Catch Ex As Exception
      theResult = Nothing
    End Try
    Return theResult
  End Function
  'Creates an adjunct DAL to the dashbaord's connx
  Public Shared Function CloneDashboardWebServiceConnection(ByVal theDashboard As IDashboardRemoteInterface) As WebDataPortal.sfData
    Dim theResult As New WebDataPortal.sfData
    Dim dashDAL As WebDataPortal.sfData = theDashboard.GetDAL()

    theResult.Url = dashDAL.Url
    Dim ARRAffinityID As String = theDashboard.GetAffinityID()
    SetAffinityCookie(theResult, ARRAffinityID)
    ' The user agent is tagged "sfWS:". If neither marker is present, legacy browser tokens are
    ' upgraded and " sfWS: <assembly version>" is appended.
    theResult.UserAgent = theResult.UserAgent.Replace("sfDashRemote:", "sfWS:")

    If theResult.UserAgent.IndexOf("sfWS:") < 0 Then
      theResult.UserAgent = theResult.UserAgent.Replace("MSIE 6.0", "MSIE 11.0").Replace("Mozilla/4.0 ", "Mozilla/5.0 ")
      theResult.UserAgent &= String.Format(" sfWS: {0}", UtilityToolkit.Sys.GetAssemblyVersionString(System.Reflection.Assembly.GetExecutingAssembly))
    End If
    theResult.SessionHeaderValue = New WebDataPortal.SessionHeader
    ' Both the session header and the auth cookie come from the dashboard, so the clone
    ' authenticates as the same session.
    theResult.SessionHeaderValue.SessionId = theDashboard.GetSessionID
    theResult.SetSessionAuthCookie(dashDAL.GetSessionAuthCookie)
    Return theResult

  End Function

  Public Shared Function CloneDashboardWebServiceConnection(ByVal remoteDAL As WebDataPortal.sfData) As WebDataPortal.sfData
    Dim theResult As New WebDataPortal.sfData

    theResult.Url = remoteDAL.Url
    ' Only the ARRAffinity cookie is carried over. Any other cookies in the source container are
    ' not copied.
    theResult.CookieContainer = New System.Net.CookieContainer
    If Not remoteDAL.CookieContainer Is Nothing Then
      Dim sourcePathURI As New System.Uri(theResult.Url)
      CopyAffinityCookie(remoteDAL.CookieContainer, theResult.CookieContainer, sourcePathURI, sourcePathURI)
    End If
    theResult.SessionHeaderValue = New WebDataPortal.SessionHeader
    ' The source proxy must already have a SessionHeaderValue.
    theResult.SessionHeaderValue.SessionId = remoteDAL.SessionHeaderValue.SessionId
    theResult.SetSessionAuthCookie(remoteDAL.GetSessionAuthCookie)
    Return theResult
  End Function

  Public Shared Sub CopyAffinityCookie(ByVal fromContainer As System.Net.CookieContainer, ByVal toContainer As System.Net.CookieContainer, ByVal sourcePathURI As System.Uri, ByVal targetPathUri As System.Uri)
    If Not fromContainer Is Nothing Then
      Dim affinityCookie As String = fromContainer.GetCookieHeader(sourcePathURI)
      If affinityCookie IsNot Nothing AndAlso affinityCookie.Length > 0 Then
        Dim affinityID As String = UtilityToolkit.Strings.GetValueItem(affinityCookie, "ARRAffinity")
        If affinityID.Length > 0 Then
          toContainer.SetCookies(targetPathUri, "ARRAffinity=" & affinityID)
        End If
      End If
    End If

  End Sub

  'For use in redirected WBC apps, sets the affinity Identifier
  Public Shared Sub SetAffinityCookie(ByVal intoWS As System.Web.Services.Protocols.SoapHttpClientProtocol, ByVal affinityID As String)
    If Not affinityID Is Nothing AndAlso affinityID.Length > 0 Then
      ' This replaces any existing cookie container, dropping cookies already held. A null or
      ' empty ID leaves the proxy untouched.
      intoWS.CookieContainer = New System.Net.CookieContainer()
      intoWS.CookieContainer.SetCookies(New System.Uri(intoWS.Url), "ARRAffinity=" & affinityID)
    End If

  End Sub
  'Mainly called in random places where the dashnoard itself makes a request
  Public Shared Function NewDirectWebServiceProxy(ByVal webServiceBasePath As String) As WebDataPortal.sfData
    Return NewDirectWebServiceProxy(webServiceBasePath, False)
  End Function
  Public Shared Function NewDirectWebServiceProxy(ByVal webServiceBasePath As String, useSSL As Boolean) As WebDataPortal.sfData
    Dim theResult As New WebDataPortal.sfData()
    theResult.SessionHeaderValue = New WebDataPortal.SessionHeader()
    theResult.CookieContainer = New System.Net.CookieContainer()

    ' This relies on the generated default URL containing "localhost/sfPMS". If that segment is
    ' absent, the URL is left unchanged.
    theResult.Url = theResult.Url.Replace("localhost/sfPMS", webServiceBasePath)
    If useSSL Then
      theResult.Url = theResult.Url.Replace("http://", "https://")
    End If

    Return theResult
  End Function
  'performs a standard connect operation on a new proxy
  Public Shared Function WSConnect(ByVal wsDAL As WebDataPortal.sfData, ByVal uid As String, ByVal pwd As String) As Boolean
    ' The salt is the trimmed, lowercased user id plus "@". For example, " Bob " gives "bob@". uid
    ' must not be Nothing.
    Dim sPwd As String = UtilityToolkit.IO.HashForString(pwd, uid.ToLower().Trim & "@")
    Return wsDAL.Authenticate(uid, sPwd, True)
  End Function
  'At all times in the PMS system, the data will flow from the web service to the remote 
  'dashboard, and the resulting data will land on the dashboard before valuting out to 
  'all of the task areas. This is because the cross-referencing nature of the data set
  'can be moderately complex and it would be silly to repeat the process across all task areas.
  'this web service call is fired only from the Dashboard thread doing a refresh
  Public Shared Function GetLatestLVData(ByVal wsDAL As WebDataPortal.sfData, ByRef dsLVData As WebDataPortal.LVData) As Boolean
    Return GetLatestLVData(wsDAL, dsLVData, Nothing)
  End Function
  Public Shared Function GetLatestLVData(ByVal wsDAL As WebDataPortal.sfData, ByRef dsLVData As WebDataPortal.LVData, ByVal demandTables() As String) As Boolean
    Dim result As Boolean = wsDAL.GetLatestLVData(dsLVData, demandTables)
    ' After a successful refresh, cached descriptions may no longer match the new data.
    If result Then ClearDVCache()
    Return result
  End Function


#Region " DescribeValue cache and rules "

  Private Shared b_DVOldest As Date = Date.MinValue
  Private Shared b_DVLastInfo As String = String.Empty

  Public Shared ReadOnly Property DVCacheAge() As Integer
    Get
      ' Before the first lookup or right after a clear, the age is measured from Date.MinValue and
      ' reads as a very large number.
      Return CInt(Now.Subtract(b_DVOldest).TotalMinutes)
    End Get
  End Property
  Public Shared ReadOnly Property DVLastInfo() As String
    Get
      Return b_DVLastInfo
    End Get
  End Property
  Private Shared dvCacheSet As New Dictionary(Of String, Dictionary(Of Integer, String))
  Private Shared dvNoResultsQuickCache As New Dictionary(Of String, Date)
  Private Shared RRCache As New Specialized.StringDictionary
  Private Shared dsDynamicColumnCrossChecker As New WebDataPortal.PMData
  Private Shared dsStaticTableCrossChecker As New WebDataPortal.LVData
  'Invalidates the cache, cross-developer cache overlaps would not be controlled
  'this is on the knot list. There is no large cross-linking yet and the cache only
  'addresses once per process restart for data which is pretty stable.
  Public Shared Sub ClearDVCache()
    ' dvCacheSet serves as the single lock for all three caches.
    SyncLock dvCacheSet
      dvCacheSet.Clear()
      RRCache.Clear()
      dvNoResultsQuickCache.Clear()
      b_DVOldest = Date.MinValue
      b_DVLastInfo = String.Format("RemoteChannelLink: Cache cleared")
    End SyncLock
  End Sub
  Public Shared Function DescribeValue(ByVal wsDAL As WebDataPortal.sfData, ByVal resultName As String, ByVal testValue As String, ByVal dependsOn() As String) As String
    Dim returnVal As String
    Dim hintList As String = String.Format("<{1}|{0}|>", testValue, resultName)
    ' Dependencies are joined with no separator, so {"a","b"} and {"ab"} produce the same hint text. For
    ' example, resultName "Status", testValue "3" and dependsOn {"a","b"} give "<Status|3|>~<[ab".
    If Not dependsOn Is Nothing Then hintList &= "~<[" & String.Concat(dependsOn)
    Dim cacheKey As String = ExactKeyPart(resultName) & ExactKeyPart(testValue)
    If Not dependsOn Is Nothing Then
      cacheKey &= "#"
      For Each dependency As String In dependsOn
        cacheKey &= ExactKeyPart(dependency)
      Next
    End If
    ' Entries are keyed by the hash code of the hint string rather than the string itself, and
    ' string hash codes are only stable within one process, so these keys must never be persisted
    ' or shared.
    Dim hintIndex As Integer = hintList.GetHashCode
    Dim fromLocalCache As Boolean = False
    ' The 19-minute window runs from the first entry after a clear, and when it passes the whole
    ' cache is flushed at once. For example, first lookup at 10:00 means any call after 10:19
    ' starts over empty.
    If b_DVOldest = Date.MinValue Then
      b_DVOldest = Now
    ElseIf Now.Subtract(b_DVOldest).TotalMinutes > 19 Then
      'If our oldest entry is more than X minutes old, as measured on 
      'the current call, all elements are now suspect, and we will 
      'flush this static cache.
      ClearDVCache()
    End If
    'NO RESULT QUICK CACHE CHECK
    SyncLock dvCacheSet '...don't ask for the same thing too often from the same DAL - another item in limbo
      If dvNoResultsQuickCache.ContainsKey(cacheKey) Then
        If Now.Subtract(dvNoResultsQuickCache(cacheKey)).TotalMinutes > 1 Then
          ' just in case
          dvNoResultsQuickCache.Remove(cacheKey)
        End If
      End If
      If dvNoResultsQuickCache.ContainsKey(cacheKey) Then
        Return String.Empty
      End If
    End SyncLock
    '<End>
    Dim cachedVal As String = Nothing
    Dim isCached As Boolean
    SyncLock dvCacheSet
      isCached = dvCacheSet.ContainsKey(cacheKey) AndAlso dvCacheSet(cacheKey).TryGetValue(hintIndex, cachedVal)
    End SyncLock
    If Not isCached Then
      ' The server call runs outside the lock, so concurrent misses on the same key may each call
      ' the service. The last writer's value is stored below.
      returnVal = wsDAL.DescribeValue(resultName, testValue, dependsOn)
      ' A null reply is treated as empty and goes into the one-minute no-result cache, not the
      ' value cache.
      If returnVal Is Nothing Then returnVal = String.Empty
      If returnVal.Length = 0 Then
        'NO RESULT QUICK CACHE PATCH
        SyncLock dvCacheSet
          If Not dvNoResultsQuickCache.ContainsKey(cacheKey) Then _
          dvNoResultsQuickCache.Add(cacheKey, Now)
        End SyncLock
        '<End-Patch> - we prevent too many hits into the close system
        Return String.Empty
      End If
      SyncLock dvCacheSet
        If Not dvCacheSet.ContainsKey(cacheKey) Then dvCacheSet.Add(cacheKey, New Dictionary(Of Integer, String))
        If dvCacheSet(cacheKey).ContainsKey(hintIndex) Then
          dvCacheSet(cacheKey)(hintIndex) = returnVal
        Else
          dvCacheSet(cacheKey).Add(hintIndex, returnVal)
        End If
      End SyncLock
    Else
      returnVal = cachedVal
      fromLocalCache = True
    End If
    b_DVLastInfo = String.Format("DV({0},'{1}')={2}; FLC={3}", resultName, hintList, returnVal, fromLocalCache)
    Return returnVal
  End Function

  Private Shared Function ExactKeyPart(ByVal value As String) As String
    If value Is Nothing Then Return "-;"
    Return value.Length.ToString & ";" & value
  End Function

  Public Shared Function RuleResultLong(ByVal useDal As WebDataPortal.sfData, ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String) As String
    Return ResolveRuleFromCacheOrWS(useDal, 1, ruleName, testKey, filterValue)
  End Function
  Public Shared Function RuleResult(ByVal useDal As WebDataPortal.sfData, ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String) As String
    Return ResolveRuleFromCacheOrWS(useDal, 0, ruleName, testKey, filterValue)
  End Function
  Public Shared Function RuleResultBoolean(ByVal useDal As WebDataPortal.sfData, ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String) As Boolean
    Dim returnVal As String = ResolveRuleFromCacheOrWS(useDal, 2, ruleName, testKey, filterValue)
    ' Boolean results round-trip as "True"/"False" via CStr. Empty means false, and any other
    ' non-boolean text makes CBool throw.
    If returnVal.Length = 0 Then returnVal = "false"
    Return CBool(returnVal)
  End Function

  Private Shared Function ResolveRuleFromCacheOrWS(ByVal useDal As WebDataPortal.sfData, ByVal RuleMode As Integer, ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String) As String
    Dim returnVal As String
    ' The key includes the hash of the proxy URL, so rule results from different servers are kept
    ' apart. RuleMode is part of the key, so the short, long and boolean forms of the same
    ' rule, key and filter are kept in separate entries.
    Dim hintIndex As String = String.Format("RR({0}@{3}#{4}):{1}[{2}]", ruleName, testKey, filterValue, useDal.Url.GetHashCode, RuleMode)
    Dim fromLocalCache As Boolean = False
    ' Rule entries never expire on their own. Only ClearDVCache removes them, and unlike
    ' DescribeValue, empty results are cached here as well.
    Dim isCached As Boolean
    SyncLock dvCacheSet
      isCached = RRCache.ContainsKey(hintIndex)
      If isCached Then returnVal = RRCache(hintIndex)
    End SyncLock
    If isCached Then
      fromLocalCache = True
    Else
      ' This serializes rule calls made through the same proxy instance across threads.
      SyncLock useDal
        Select Case RuleMode
          Case 0 ' short
            returnVal = useDal.RuleResult(ruleName, testKey, filterValue)
          Case 1 ' Long
            returnVal = useDal.RuleResultLong(ruleName, testKey, filterValue)
          Case 2 ' boolean
            'Returns True and False - Let's not get too legitimate as most
            'rules create no branching on value, merely verb of action
            ' - which is to perform an action or not perform the action
            returnVal = CStr(useDal.RuleResultBoolean(ruleName, testKey, filterValue))
          Case Else
            Throw New ArgumentException("Unsupported rule mode")
        End Select
      End SyncLock
      'This stream is uninterrupted and follows FIFO , whichever thread wins to actually
      'dive into the web service and retrieve the fake atom belongs to the world
      SyncLock dvCacheSet
        ' The first thread to store a value keeps it, and later results for the same key are
        ' discarded.
        If Not RRCache.ContainsKey(hintIndex) Then RRCache.Add(hintIndex, returnVal)
      End SyncLock
      '<end>
    End If
    b_DVLastInfo = String.Format("RR({0}[{4}],'{1}')={2}; FLC={3}", ruleName, testKey, returnVal, fromLocalCache, filterValue)
    Return returnVal

  End Function
  Public Shared Function DefaultFolder(ByVal useDal As WebDataPortal.sfData, ByVal forDocMaster As WebDataPortal.PMData.DocMasterDetailRow) As String
    Dim returnVal As String = String.Empty
    With forDocMaster
      ' A blank or "?" subtype counts as no subtype, and only the generic key is tried.
      If Not .IsSubtypeNull AndAlso .Subtype.Trim.Length > 0 AndAlso .Subtype <> "?" Then
        ' try for a setting specifically for this type of object
        returnVal = ResolveRuleFromCacheOrWS(useDal, 0, "FileCatalogConfig", "DefaultFolder:" & .Subtype, .DocTypeKey.ToString)
      End If
      If returnVal.Length = 0 Then
        returnVal = ResolveRuleFromCacheOrWS(useDal, 0, "FileCatalogConfig", "DefaultFolder", .DocTypeKey.ToString)
      End If
    End With
    Return returnVal
  End Function

  Public Shared Function HardCopyFolder(ByVal useDal As WebDataPortal.sfData, ByVal forDocMaster As WebDataPortal.PMData.DocMasterDetailRow) As String
    Dim returnVal As String = String.Empty
    With forDocMaster
      If Not .IsSubtypeNull AndAlso .Subtype.Trim.Length > 0 AndAlso .Subtype <> "?" Then
        ' try for a setting specifically for this type of object
        returnVal = ResolveRuleFromCacheOrWS(useDal, 0, "FileCatalogConfig", "HardCopyFolder:" & .Subtype, .DocTypeKey.ToString)
      End If
      If returnVal.Length = 0 Then
        returnVal = ResolveRuleFromCacheOrWS(useDal, 0, "FileCatalogConfig", "HardCopyFolder", .DocTypeKey.ToString)
      End If
      ' A value of "Default", compared case-insensitively, redirects to the default folder rule.
      If returnVal.Length = 7 AndAlso String.Compare(returnVal, "Default", True) = 0 Then
        returnVal = DefaultFolder(useDal, forDocMaster)
      End If
      ' Only paths that start with "/" and are longer than one character are returned. For
      ' example, "/" or "docs" both give empty.
      If returnVal.Length = 1 OrElse Not returnVal.StartsWith("/") Then
        'don't save anything whole at root or NR root (prevents accidental root write if not caught later)
        returnVal = String.Empty
      End If
    End With
    Return returnVal
  End Function

#End Region

  Private Class RemoteLookupState
    Public signal As New ManualResetEvent(False)
    Public lookupName As String
    Public resultName As String
    Public seedValue As String
    Public dependsOn As String()
    Public Result As String = String.Empty
    Public RemoteDashboard As IDashboardRemoteInterface
    Public Sub New(ByVal xDashboard As IDashboardRemoteInterface, ByVal xLookupName As String, ByVal xResultName As String, ByVal xSeedValue As String, ByVal xDependsOn As String())
      lookupName = xLookupName
      resultName = xResultName
      seedValue = xSeedValue
      RemoteDashboard = xDashboard
      ' The array is copied so that later changes by the caller do not affect the queued lookup. A
      ' null or empty array leaves dependsOn as Nothing.
      If Not xDependsOn Is Nothing AndAlso xDependsOn.Length > 0 Then
        ReDim dependsOn(xDependsOn.Length - 1)
        Array.Copy(xDependsOn, dependsOn, xDependsOn.Length)
      End If
    End Sub
    Public Function HasReturned() As Boolean
      ' Each poll waits at most 111 ms, so the UI thread gets to pump messages between waits.
      Return signal.WaitOne(111)
    End Function
  End Class
  Public Shared Function RemoteLookup(ByVal theDashboard As IDashboardRemoteInterface, ByVal lookupName As String, ByVal resultName As String, ByVal seedValue As String, ByVal dependsOn As String()) As String
    Dim state As New RemoteLookupState(theDashboard, lookupName, resultName, seedValue, dependsOn)
    Threading.ThreadPool.QueueUserWorkItem(New WaitCallback(AddressOf RemoteLookupWithSignal), state)
    ' There is no timeout. The loop ends only when the worker signals, which its Finally block
    ' always does; on failure Result stays empty.
    While Not state.HasReturned
      System.Windows.Forms.Application.DoEvents()
    End While
    Return state.Result
  End Function

  Public Shared Sub SparseSerializationRecovery(ByVal targetDS As DataSet, ByVal sourceLV As WebDataPortal.LVData)
    SparseMerge.SparseSerializationRecovery(targetDS, sourceLV)
  End Sub
  Public Shared Sub SmartSparseMerge(ByRef intoDS As DataSet, ByVal fromDS As DataSet)
    ' The cross-checker datasets are handed over only when SparseMerge reports needing them.
    If SparseMerge.NeedCrossCheckers Then
      SparseMerge.SetCrossCheckers(dsDynamicColumnCrossChecker, dsStaticTableCrossChecker)
    End If
    SparseMerge.SmartSparseMerge(intoDS, fromDS)
  End Sub

#Region " Centralized exception journaling "
  Private Shared Sub TraceMsg(ByVal msg As String)
    System.Diagnostics.Trace.WriteLine(Now.ToLongTimeString & ": " & msg)
  End Sub

#End Region

  Private Shared Sub RemoteLookupWithSignal(ByVal state As Object)
    Dim theState As RemoteLookupState = DirectCast(state, RemoteLookupState)
    Try
      With theState
        .Result = .RemoteDashboard.Lookup(.lookupName, .resultName, .seedValue, .dependsOn)
        ' The dashboard is sent back only after a successful lookup; an exception skips this call.
        .RemoteDashboard.DashboardWindowState("back")
      End With
    Catch ex As Exception
      TraceMsg(ex.ToString)
    Finally
      theState.signal.Set()
    End Try
  End Sub


  'State of web services and remote dashboard
  Public Enum RemoteState As Integer
    OK = 0
    DashboardNotAvailable = 1
    DashboardNotAuthenticated = 2
    WebServiceNotAuthenticated = 3
    WebServiceFailure = 4
    WebServiceRejuvinateFailed = 5
    Failed = 6
  End Enum
  Public Shared Function VerifyDirectWebService(ByRef wsDAL As WebDataPortal.sfData) As RemoteState
    Dim rc As RemoteState = RemoteState.OK

    Try
      ' A reply of "HELLO WORLD!" in any case maps to WebServiceNotAuthenticated, any other reply
      ' counts as OK, and an exception counts as failure.
      If wsDAL.Hello().ToUpper = "HELLO WORLD!" Then
        rc = RemoteState.WebServiceNotAuthenticated
      End If
    Catch Ex As Exception
      Trace.WriteLine(String.Format("{0}: {1} - The web service has failed {2} ", Now.ToString(UtilityToolkit.Sys.TraceTimeFormat), System.Reflection.MethodBase.GetCurrentMethod().Name, Ex.Message))
      rc = RemoteState.WebServiceFailure
    End Try

    Return rc
  End Function
  Public Shared Function VerifyRemoteServices(ByRef remoteDashboard As IDashboardRemoteInterface, ByRef remoteDashboardChannel As System.Runtime.Remoting.Channels.Ipc.IpcChannel, ByRef wsDAL As WebDataPortal.sfData) As RemoteState
    Dim rc As RemoteState = RemoteState.OK
    ' Once a new dashboard proxy has been obtained, the web service proxy is re-cloned from it
    ' before being verified.
    Dim isRefreshed As Boolean = False
    Try
      If remoteDashboard Is Nothing Then
        If VerifyDashboard(remoteDashboard, remoteDashboardChannel) = RemoteState.DashboardNotAvailable Then Return RemoteState.DashboardNotAvailable
        isRefreshed = True
      End If
      Try
        remoteDashboard.GetVersion()
      Catch Ex As Exception
        Trace.WriteLine(String.Format("{0}: {1} - The remote dashboard connection has failed and will be recreated: {2} ", Now.ToString(UtilityToolkit.Sys.TraceTimeFormat), System.Reflection.MethodBase.GetCurrentMethod().Name, Ex.Message))
        If VerifyDashboard(remoteDashboard, remoteDashboardChannel) = RemoteState.DashboardNotAvailable Then Return RemoteState.DashboardNotAvailable
        isRefreshed = True
      End Try
      ' A blank session id means the dashboard is not logged in.
      If remoteDashboard.GetSessionID.Trim.Length = 0 Then Return RemoteState.DashboardNotAuthenticated
      ' Without a web service proxy only the dashboard is checked.
      If Not wsDAL Is Nothing Then Return VerifyWebService(remoteDashboard, wsDAL, isRefreshed)
    Catch ex As Exception
      Trace.WriteLine(String.Format("{0}: {1} - Unexpected error {2} ", Now.ToString(UtilityToolkit.Sys.TraceTimeFormat), System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString))
      rc = RemoteState.Failed
    End Try
    Return rc
  End Function

  Private Shared Function VerifyDashboard(ByRef remoteDashboard As IDashboardRemoteInterface, ByRef remoteDashboardChannel As System.Runtime.Remoting.Channels.Ipc.IpcChannel) As RemoteState
    remoteDashboard = GetDashboardRemote(remoteDashboardChannel)
    If remoteDashboard Is Nothing Then
      Return RemoteState.DashboardNotAvailable
    End If
    Return RemoteState.OK
  End Function

  Private Shared Function VerifyWebService(ByVal remoteDashboard As IDashboardRemoteInterface, ByRef wsDAL As WebDataPortal.sfData, ByVal rejuvFirst As Boolean) As RemoteState
    If wsDAL Is Nothing Then Return RemoteState.OK
    If rejuvFirst Then
      wsDAL = CloneDashboardWebServiceConnection(remoteDashboard)
      If wsDAL Is Nothing Then
        Return RemoteState.WebServiceRejuvinateFailed
      End If
    End If
    Try
      If Not wsDAL.VerifyWSS Then
        'The wjavs being wrong is not unthinkable if someone has had a web service
        'open at the time of the rejuvination of the main dashboard's web service
        'but since the weja never implements any of the ISessionDataEtc. this is
        'very unlikely (it has no session until an entry point has shared one.
        If rejuvFirst Then
          Return RemoteState.WebServiceNotAuthenticated
        End If
        ' The dashboard checks its own web service first. Only if that succeeds is the local proxy
        ' re-cloned from it.
        Dim wsRes As RemoteState = remoteDashboard.VerifyWebService()
        If wsRes <> RemoteState.OK Then
          Return wsRes
        End If
        ' Recursion is bounded: every recursive call passes rejuvFirst as True, and with True set
        ' this method returns without recursing again.
        Return VerifyWebService(remoteDashboard, wsDAL, True)
      End If
      Return RemoteState.OK
    Catch Ex As Exception
      If rejuvFirst Then
        Trace.WriteLine(String.Format("{0}: {1} - The web service has failed {2} ", Now.ToString(UtilityToolkit.Sys.TraceTimeFormat), System.Reflection.MethodBase.GetCurrentMethod().Name, Ex.Message))
        Return RemoteState.WebServiceFailure
      Else
        Trace.WriteLine(String.Format("{0}: {1} - The web service connection has failed and will be recreated: {2} ", Now.ToString(UtilityToolkit.Sys.TraceTimeFormat), System.Reflection.MethodBase.GetCurrentMethod().Name, Ex.Message))
        Return VerifyWebService(remoteDashboard, wsDAL, True)
      End If
    End Try

  End Function

  Public Shared ReadOnly Property RemoteStateRemedyMsg(ByVal reason As RemoteState) As String
    Get
      Select Case reason
        Case RemoteState.DashboardNotAuthenticated
          Return "The Bradenex Dashboard is not currently authenticated - please log in again"
        Case RemoteState.DashboardNotAvailable
          Return "The dashboard is not available: Please restart the Bradenex Dashboard"
        Case RemoteState.Failed
          Return "Internal error occurred while verifing connection: Please log out, close and reopen the dashboard"
        Case RemoteState.WebServiceFailure
          Return "Web service has failed, Please log out, close and reopen the dashboard"
        Case RemoteState.WebServiceNotAuthenticated
          Return "Web service is not authenticated, Please log out, close and reopen the dashboard"
        Case RemoteState.WebServiceRejuvinateFailed
          Return "Unable to connect to web service - Please log out, close and reopen the dashboard"
        Case Else
          Return "Unknown failure - " & reason.ToString
      End Select
    End Get
  End Property

End Class

End Namespace
