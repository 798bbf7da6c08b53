Option Explicit On
Option Infer On


Imports System.Runtime.InteropServices
Imports System.CodeDom
Imports System.Data.SqlClient
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading.Timer
Imports Microsoft.Win32
Imports System.DirectoryServices
Imports System.Text
Imports System.IO
Imports System.ServiceProcess


Public Class IISAdmin
    ''' <summary>
    ''' Bit mask tested against DirBrowseFlags in ConfigureVirtualDirectory; DefaultDoc is only
    ''' rewritten when this bit is set.
    ''' </summary>
    Private Shared _EnableDefaultDocFlag As Integer = &H40000000

    Private _iisPath As String
    Private Property IISPath() As String
        Get
            Return _iisPath
        End Get
        Set(ByVal Value As String)
            _iisPath = Value
        End Set
    End Property

    Private _serverName As String
    ''' <summary>
    ''' Setting the name also rebuilds IISPath, so the two always describe the same server.
    ''' </summary>
    Public Property ServerName() As String
        Get
            Return _serverName
        End Get
        Set(ByVal Value As String)
            _serverName = Value
            ' create iis path
            IISPath = "IIS://" + Value + "/W3SVC"
        End Set
    End Property

    Public Sub New(ByVal strServerName As String)
        ServerName = strServerName

        ' create iis path
        IISPath = "IIS://" + ServerName + "/W3SVC"
    End Sub

    ''' <summary>
    ''' Returns one row per IIsWebServer child with its ServerComment as Name and its ADSI path as
    ''' Path. Any failure is rethrown as ApplicationException carrying the original message.
    ''' </summary>
    Public Function ListWebSites(Optional ByVal webAppName As String = "", Optional ByRef intSelected As Integer = -1, Optional ByVal Username As String = "", Optional ByVal Password As String = "") As DataTable
        Dim iis As DirectoryEntry

        Try
            ' If username and password are specified, use them
            If (Username.Length > 0) Then
                iis = New DirectoryEntry(IISPath, Username, Password)
            Else
                iis = New DirectoryEntry(IISPath)
            End If

            Dim vds As DirectoryEntries = iis.Children
            Dim d As DirectoryEntry

            Dim dt As New DataTable("WebSites")
            dt.Columns.Add("Name")
            dt.Columns.Add("Path")

            Dim dr As DataRow
            Dim idx As Integer = 0
            ' Other schema classes under W3SVC, such as the AppPools container, are skipped but
            ' still disposed.
            For Each d In vds
                If (d.SchemaClassName = "IIsWebServer") Then
                    dr = dt.NewRow
                    dr("Name") = d.Properties("ServerComment").Item(0)
                    dr("Path") = d.Path
                    ' intSelected becomes the row index of a site holding a virtual directory
                    ' named webAppName, compared case-insensitively. If several sites match, the
                    ' last one wins; if none match, the caller's value stays unchanged (-1 by
                    ' default).
                    If (FindVDInWebsite(webAppName, d.Path) = True) Then intSelected = idx

                    dt.Rows.Add(dr)
                    idx = idx + 1
                End If
                d.Dispose()
            Next

            iis.Dispose()

            Return dt
        Catch enotfound As System.Exception
            ' no websites on the server ... screw 'em
            Throw New ApplicationException("An error occured while trying to access the web server:" + enotfound.Message)
        End Try
    End Function

    ''' <summary>
    ''' Lists the IIsWebVirtualDir children under webSitePath + "/Root" with their physical paths.
    ''' Unlike ListWebSites, the rethrown error carries the full exception text.
    ''' </summary>
    Public Function ListVDs(ByVal webSitePath As String, Optional ByVal webAppName As String = "", Optional ByRef intSelected As Integer = -1, Optional ByVal Username As String = "", Optional ByVal Password As String = "") As DataTable
        Dim iisComp As DirectoryEntry

        Try
            ' If username and password are specified, use them
            If (Username.Length > 0) Then
                iisComp = New DirectoryEntry(webSitePath + "/Root", Username, Password)
            Else
                iisComp = New DirectoryEntry(webSitePath + "/Root")
            End If

            Dim vds As DirectoryEntries = iisComp.Children
            Dim d As DirectoryEntry

            Dim dt As New DataTable("VirtualDirs")
            dt.Columns.Add("Name")
            dt.Columns.Add("Path")

            Dim dr As DataRow

            Dim idx As Integer = 0
            For Each d In vds
                If (d.SchemaClassName = "IIsWebVirtualDir") Then
                    dr = dt.NewRow
                    dr("Name") = d.Name
                    dr("Path") = GetPhysicalPath(d)

                    ' Exact, case-sensitive name match, whereas FindVDInWebsite lowercases both
                    ' sides.
                    If (d.Name = webAppName) Then
                        intSelected = idx
                    End If

                    dt.Rows.Add(dr)
                    idx = idx + 1
                End If

                d.Dispose()
            Next

            iisComp.Dispose()

            Return dt
        Catch enotfound As System.Exception
            ' no websites on the server ... screw 'em
            Throw New ApplicationException("An error occured while trying to access the web server:" + enotfound.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Adds a child of the given schema class under the site's Root and points it at
    ''' vdPhysicalPath. Any exception yields False with no detail, and nothing is saved because
    ''' CommitChanges is the last step.
    ''' </summary>
    Public Shared Function CreateVD(ByVal vdName As String, _
                                    ByVal vdPhysicalPath As String, _
                                    ByVal webSitePath As String, _
                                    Optional ByVal strVDType As String = "IIsWebVirtualDir") As Boolean

        Try
            Dim root As New DirectoryEntry(webSitePath + "/Root")
            Dim newVD As DirectoryEntry = root.Children.Add(vdName, strVDType)

            newVD.Properties("Path").Item(0) = vdPhysicalPath

            If strVDType = "IIsWebVirtualDir" Then
                ' Only real virtual directories are made application roots with a friendly name;
                ' IIsWebDirectory entries from CopyWebDirectory skip this.
                newVD.Invoke("AppCreate", New Object() {True})
                newVD.Properties("AppFriendlyName").Value = vdName
            End If

            newVD.CommitChanges()

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Reads AppPoolState from the "Key=value;" text built by GetAppPoolInfo, e.g.
    ''' "AppPoolState=2;" gives "Started". Unknown codes come back prefixed with "?", so "7" gives
    ''' "?7".
    ''' </summary>
    Public Shared Function PoolStateFromInfo(ByVal info As String) As String
        Dim rv As String = UtilityToolkit.Strings.GetValueItem(info, "AppPoolState")
        Select Case rv
            Case "1"
                Return "Starting"
            Case "2"
                Return "Started"
            Case "3"
                Return "Stopping"
            Case "4"
                Return "Stopped"
            Case Else
                Return "?" + rv

        End Select
    End Function

    ''' <summary>
    ''' ManagedPipelineMode 0 maps to Integrated and 1 to Classic; ConfigureVirtualDirectory relies
    ''' on the "Integrated" text to detect integrated mode.
    ''' </summary>
    Public Shared Function PoolModeFromInfo(ByVal info As String) As String
        Dim rv As String = UtilityToolkit.Strings.GetValueItem(info, "ManagedPipelineMode")
        Select Case rv
            Case "0"
                Return "Integrated"
            Case "1"
                Return "Classic"
            Case Else
                Return "?" + rv
        End Select
    End Function

    ''' <summary>
    ''' Case-insensitive, so "True" or "TRUE" both count; a missing or empty value gives False.
    ''' </summary>
    Public Shared Function PoolIsx32FromInfo(ByVal info As String) As Boolean
        Dim rv As String = UtilityToolkit.Strings.GetValueItem(info, "Enable32BitAppOnWin64")
        Return String.Compare(rv, "true", True) = 0
    End Function

    ''' <summary>
    ''' Walks up the metabase until it reaches a virtual directory and appends each child name. For
    ''' example, sub (IIsWebDirectory) under app (Path "D:\web\app") gives "D:\web\app\sub".
    ''' </summary>
    Public Shared Function GetPhysicalPath(ByVal de As DirectoryEntry) As String
        If (de.SchemaClassName = "IIsWebVirtualDir") Then
            Return de.Properties("Path").Value.ToString()
        Else
            Dim parentPath As String = GetPhysicalPath(de.Parent)
            Return Path.Combine(parentPath, de.Name)
        End If
    End Function

    Public Shared Function GetADSIPath(ByVal de As DirectoryEntry) As String
        Return de.Path
    End Function

    ''' <summary>
    ''' Returns the pool assigned at the entry for adsiPath, or an empty string when the entry does
    ''' not exist or has no AppPoolID.
    ''' </summary>
    Public Shared Function GetAppPoolName(ByVal adsiPath As String) As String
        Dim de As DirectoryEntry = GetWebAppRootEntry(adsiPath)
        If (de Is Nothing) Then
            Return String.Empty
        Else
            ' All three checks are needed: the property may be absent, have no values or hold an
            ' empty string, and any of these means no pool.
            If (de.Properties("AppPoolID") IsNot Nothing AndAlso de.Properties("AppPoolID").Count > 0 AndAlso de.Properties("AppPoolID").Value.ToString().Length > 0) Then
                Return CType(de.Properties("AppPoolID").Value, String)
            Else
                Return String.Empty
            End If
        End If
    End Function

    ''' <summary>
    ''' Starts or stops the pool serving the given directory; it does nothing if the entry, its pool
    ''' or the pool's schema class does not match.
    ''' </summary>
    Public Shared Sub ApplicationPoolRunsNow(ByVal siteAdsiPath As String, ByVal wantRunning As Boolean)
        Dim de As DirectoryEntry = GetAppPoolEntry(GetWebAppRootEntry(siteAdsiPath))
        If (de Is Nothing) Then
            Exit Sub
        End If

        '-- If it is not an IIS app pool, don't try to do something
        If (de.SchemaClassName = "IIsApplicationPool") Then
            If (wantRunning) Then
                de.Invoke("Start")
            Else
                de.Invoke("Stop")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Flattens selected pool properties into "Key=value;" pairs, which the PoolXxxFromInfo helpers
    ''' parse back.
    ''' </summary>
    Public Shared Function GetAppPoolInfo(ByVal adsiPath As String) As String
        Dim de As DirectoryEntry = GetAppPoolEntry(GetWebAppRootEntry(adsiPath))
        If (de Is Nothing) Then
            Return String.Empty
        Else
            Dim sb As New StringBuilder

            With de
                ' Checked separately because this property is not guaranteed to exist on every
                ' pool; the others are read unconditionally.
                If (.Properties("Enable32BitAppOnWin64") IsNot Nothing) Then
                    sb.AppendFormat("Enable32BitAppOnWin64={0};", .Properties("Enable32BitAppOnWin64").Value)
                End If
                sb.AppendFormat("ManagedRuntimeVersion={0};", .Properties("ManagedRuntimeVersion").Value)
                sb.AppendFormat("ManagedPipelineMode={0};", .Properties("ManagedPipelineMode").Value)
                sb.AppendFormat("ShutdownTimeLimit={0};", .Properties("ShutdownTimeLimit").Value)
                sb.AppendFormat("AppPoolState={0};", de.Properties("AppPoolState").Value)
                sb.AppendFormat("PeriodicRestartMemory={0};", .Properties("PeriodicRestartMemory").Value)
            End With

            Return sb.ToString()
        End If
    End Function

    '-- Provides the DirectoryEntry of an application pool
    Private Shared Function GetAppPoolEntry(ByVal de As DirectoryEntry) As DirectoryEntry
        ' Maps an application entry to its pool entry under W3SVC/AppPools. It returns Nothing
        ' when there is no entry or no AppPoolID.
        If (de Is Nothing) Then
            Return Nothing
        End If

        Dim poolName As String
        ' Resolving by path goes back through GetWebAppRootEntry, which usually returns the cached
        ' entry for the same path.
        poolName = GetAppPoolName(de.Path)
        If (poolName.Length = 0) Then
            Return Nothing
        End If

        Dim apPath As String = de.Path
        apPath = apPath.Substring(0, apPath.IndexOf("/W3SVC/") + 7) + "AppPools/"

        ' Reuses the last pool entry when its path matches, so repeated calls for one pool share a
        ' single DirectoryEntry.
        If (LastAppPoolEntryFound IsNot Nothing AndAlso LastAppPoolEntryFound.Path = (apPath + poolName)) Then
            Return LastAppPoolEntryFound
        Else
            LastAppPoolEntryFound = New DirectoryEntry(apPath + poolName)
            Return LastAppPoolEntryFound
        End If
    End Function

    ''' <summary>
    ''' Drops both cached entries, so the next lookup binds to the metabase again.
    ''' </summary>
    Public Shared Sub ClearCache()
        LastDirectoryEntryFound = Nothing
        LastAppPoolEntryFound = Nothing
    End Sub

    Private Shared Function GetWebAppRootEntry(ByVal serverName As String, ByVal websiteName As String, ByVal vDName As String) As DirectoryEntry
        'create the iis path
        If (serverName.Length = 0 OrElse websiteName.Length = 0) OrElse vDName.Length = 0 Then
            Throw New ArgumentException("Required information missing")
        End If
        Dim iisPath As String = "IIS://" + serverName + "/W3SVC/" + websiteName + "/Root/" + vDName

        Return GetWebAppRootEntry(iisPath)
    End Function

    '-- This always seemed to throw exceptions.  If it did exist, it was the metabase ... OR NOT!
    Private Shared Function GetWebAppRootEntry(ByVal adsiPath As String) As DirectoryEntry
        Try
            ' Cache hit only on an exact, case-sensitive path string match.
            If Not (LastDirectoryEntryFound Is Nothing) AndAlso LastDirectoryEntryFound.Path = adsiPath Then
                Return LastDirectoryEntryFound
            End If

            ' Checks existence first so a missing path yields Nothing instead of a failed bind.
            If Not (DirectoryEntry.Exists(adsiPath)) Then
                Return Nothing
            End If

            Dim deTry As New DirectoryEntry(adsiPath)

            ' The new entry replaces the cache, so only the most recent path is remembered.
            LastDirectoryEntryFound = deTry
            Return deTry
        Catch ex As Exception
            RaiseEvent LogMsg(String.Format("{0}: {1}({2}): Failed: {3}  ", Now.ToLongTimeString, System.Reflection.MethodInfo.GetCurrentMethod().Name, adsiPath, ex.Message))

            '-- do not do anything else; we do not want an exception thrown
        End Try

        '-- dunno
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns an empty string, rather than throwing, for empty arguments or a missing directory.
    ''' </summary>
    Public Shared Function GetPhysicalPath(ByVal serverName As String, ByVal websiteName As String, ByVal vDName As String) As String
        If (serverName.Length = 0 OrElse websiteName.Length = 0) OrElse vDName.Length = 0 Then
            Return String.Empty
        End If

        Dim de As DirectoryEntry = GetWebAppRootEntry(serverName, websiteName, vDName)
        If (de Is Nothing) Then
            Return String.Empty
        End If

        Return GetPhysicalPath(de)
    End Function

    ''' <summary>
    ''' Same guards as GetPhysicalPath, returning the ADSI path of the existing entry.
    ''' </summary>
    Public Shared Function GetADSIPath(ByVal serverName As String, ByVal websiteName As String, ByVal vDName As String) As String
        If (serverName.Length = 0 OrElse websiteName.Length = 0) OrElse vDName.Length = 0 Then
            Return String.Empty
        End If

        Dim de As DirectoryEntry = GetWebAppRootEntry(serverName, websiteName, vDName)
        If (de Is Nothing) Then
            Return String.Empty
        End If

        Return GetADSIPath(de)
    End Function

    ' Processes the virtual directories given a website the finds the directory that has the same
    ' name as the app selected (if any) in the list of directories
    Private Function FindVDInWebsite(ByVal vdName As String, ByVal websitepath As String) As Boolean
        Dim found As Boolean = False
        Dim iisComp As New DirectoryEntry(websitepath + "/Root")

        Dim d As DirectoryEntry
        ' Stops at the first virtual directory under Root whose name matches vdName, ignoring
        ' case.
        For Each d In iisComp.Children
            If (d.SchemaClassName = "IIsWebVirtualDir") Then
                If (d.Name.ToLower() = vdName.ToLower()) Then
                    Return True
                End If
            End If
        Next

        Return found
    End Function

    Public Shared Function Is64BitCapable() As Boolean
        ' IntPtr.Size is 4 in a 32-bit process and 8 in a 64-bit one; 4*4=16 fails and 8*4=32
        ' passes, so this reports whether the current process is 64-bit.
        Return IntPtr.Size * 4 >= 32
    End Function

    ''' <summary>
    ''' Quietly returns if any name is empty, and creates the virtual directory when it does not
    ''' exist yet. The order of steps matters: the pool must be settled before integrated mode is
    ''' read, and that mode decides whether ScriptMaps are purged or added.
    ''' </summary>
    Public Shared Sub ConfigureVirtualDirectory(ByVal strServerName As String, ByVal strWebsiteName As String, ByVal strVDName As String, ByVal strPhysicalPath As String)
        If (strServerName.Length = 0 OrElse strWebsiteName.Length = 0) OrElse strVDName.Length = 0 Then
            Exit Sub
        End If

        Dim vdADsIPath As String = "IIS://" + strServerName + "/W3SVC/" + strWebsiteName + "/Root/" + strVDName
        If Not DirectoryEntry.Exists(vdADsIPath) Then Call CreateVD(strVDName, strPhysicalPath, "IIS://" + strServerName + "/W3SVC/" + strWebsiteName, "IIsWebVirtualDir")
        Dim de As New DirectoryEntry(vdADsIPath)

        Dim ap As DirectoryEntry
        ' A Force32BitIIS.txt marker in the install source folder for this machine name forces
        ' 32-bit framework mappings regardless of the pool setting.
        Dim force32bit As Boolean = File.Exists(cfgLogic.GetInstallCDPath & String.Format("cfgTool\data\{0}\Force32BitIIS.txt", Environment.MachineName))

        de.Properties("AspEnableParentPaths").Value = False

        ' Root files go into the website's physical root (the parent of the directory), not into
        ' the virtual directory itself.
        Dim rightProgramDataPath As String = UtilityToolkit.Strings.AddBS(GetPhysicalPath(de.Parent))
        Dim srcFilename As String
        Dim destFilename As String = ""

        Try
            ' A nofavicon.txt file in the site root turns off the copy. Otherwise each listed file
            ' is copied only when it is missing at the destination and present in the install
            ' source, so existing files are never overwritten.
            destFilename = rightProgramDataPath & "nofavicon.txt"
            If Not File.Exists(destFilename) Then
                For Each filename As String In New String() {"favicon.ico", "apple-touch-icon-precomposed.png", "default.htm"}
                    srcFilename = cfgLogic.GetInstallCDPath & String.Format("cfgTool\data\{0}", filename)
                    destFilename = rightProgramDataPath & filename
                    If Not File.Exists(destFilename) AndAlso File.Exists(srcFilename) Then
                        File.Copy(srcFilename, destFilename)
                    End If
                Next filename
            Else
                RaiseEvent LogMsg(String.Format("{0}: {1} FYI: Skipping website root file check due to nofavicon.txt  ", Now.ToLongTimeString, System.Reflection.MethodInfo.GetCurrentMethod().Name))
            End If
        Catch ex As Exception
            RaiseEvent LogMsg(String.Format("{0}: {1}(4): WARNING: Could not store website root file [{2}] - {3}  ", Now.ToLongTimeString, System.Reflection.MethodInfo.GetCurrentMethod().Name, destFilename, ex.Message, vdADsIPath))
        End Try

        ' set app pool - This is actually dependent on the platform... For now I am ignoring that...
        '-- However we need to check if the 64 bi key is already there
        Dim isIntegratedMode As Boolean = False

        ' Pool handling runs only when the directory has an explicit AppPoolID.
        If de.Properties("AppPoolID") IsNot Nothing AndAlso de.Properties("AppPoolID").Value.ToString.Length > 0 Then
            Dim appPools As New DirectoryEntry("IIS://" + strServerName + "/W3SVC/AppPools")
            Dim vmLimit As ULong = cfgLogic.GetVMLimit()

            ' A directory on DefaultAppPool is moved to a dedicated pool, which is created when
            ' the lookup throws DirectoryNotFoundException.
            If de.Properties("AppPoolID").Value = "DefaultAppPool" Then
                Try
                    ap = appPools.Children.Find("BradenexPool", "IISApplicationPool")
                Catch exdnf As System.IO.DirectoryNotFoundException
                    RaiseEvent LogMsg(String.Format("{0}: <!> {1} - The Application pool [BradenexPool] does not exist... ", Now.ToLongTimeString, System.Reflection.MethodInfo.GetCurrentMethod().Name))
                    ap = Nothing
                End Try

                If (ap Is Nothing) Then
                    ap = appPools.Children.Add("BradenexPool", "IISApplicationPool")
                End If

                ' Fixed settings for the dedicated pool: auto start, one worker process, identity
                ' type 2, a 99 second shutdown limit and no memory-based recycling.
                With ap
                    .Properties("AppPoolAutoStart").Value = "TRUE"
                    .Properties("MaxProcesses").Value = "1"
                    .Properties("AppPoolIdentityType").Value = "2"
                    .Properties("ShutdownTimeLimit").Value = "99"
                    .Properties("PeriodicRestartMemory").Value = "0"

                    .CommitChanges()
                End With
                de.Properties("AppPoolID").Value = "BradenexPool"
                de.CommitChanges()
            End If
            ' Reloads whichever pool is now assigned, so the checks below also apply to pools
            ' other than the dedicated one.
            ap = appPools.Children.Find(CType(de.Properties("AppPoolID").Value, String), "IISApplicationPool")

            With ap
                Dim apValue As String = .Properties("PeriodicRestartMemory").Value.ToString()
                RaiseEvent LogMsg(String.Format("{0}: {1} - The PeriodicRestartMemory property = {2}", Now.ToLongTimeString, System.Reflection.MethodInfo.GetCurrentMethod().Name, apValue))

                ' Raises a shutdown limit below 80 to 99 and clears any memory recycle limit;
                ' other values are left as they are.
                If (.Properties("ShutdownTimeLimit").Value < 80) Then
                    .Properties("ShutdownTimeLimit").Value = "99"
                End If

                If (.Properties("PeriodicRestartMemory").Value <> 0) Then
                    .Properties("PeriodicRestartMemory").Value = "0"
                End If

                'Enable32BitAppOnWin64 does not exist in Server 2003
                If .Properties("Enable32BitAppOnWin64") IsNot Nothing Then
                    ' The marker file takes precedence; without it, the pool's own
                    ' Enable32BitAppOnWin64 value decides.
                    If Not force32bit Then
                        force32bit = .Properties("Enable32BitAppOnWin64").Value
                    End If

                    RaiseEvent LogMsg(String.Format("{0}: {1} - The Enable32BitAppOnWin64 property = {2}", Now.ToLongTimeString, System.Reflection.MethodInfo.GetCurrentMethod().Name, force32bit))
                Else
                    RaiseEvent LogMsg(String.Format("{0}: {1} - The Enable32BitAppOnWin64 property was not found in the app pool ... assuming native mode", Now.ToLongTimeString, System.Reflection.MethodInfo.GetCurrentMethod().Name))
                End If

                .CommitChanges()
            End With
        End If

        ' Get required information to enable this app to run
        ap = GetAppPoolEntry(de)
        ' Integrated mode is found by parsing GetAppPoolInfo output. If the pool or its info
        ' cannot be read, isIntegratedMode stays False and classic handling follows.
        If (ap IsNot Nothing) Then
            Dim apInfo As String = GetAppPoolInfo(de.Path)
            RaiseEvent LogMsg(String.Format("{0}: {1} - Target App Pool settings: " + apInfo, Now.ToLongTimeString, System.Reflection.MethodInfo.GetCurrentMethod().Name))

            If apInfo.Length > 0 Then
                If (0 = String.Compare(PoolModeFromInfo(apInfo), "integrated", True)) Then
                    isIntegratedMode = True
                    RaiseEvent LogMsg(String.Format("{0}: {1} - App Pool is in Integrated Mode: ScriptMappings will not be added ", Now.ToLongTimeString, System.Reflection.MethodInfo.GetCurrentMethod().Name))
                End If
            Else
                RaiseEvent LogMsg(String.Format("{0}: {1} - App Pool information could not be acquired ", Now.ToLongTimeString, System.Reflection.MethodInfo.GetCurrentMethod().Name))
            End If
        Else
            RaiseEvent LogMsg(String.Format("{0}: {1} - GetAppPoolEntry() did not return the Pool ", Now.ToLongTimeString, System.Reflection.MethodInfo.GetCurrentMethod().Name))
        End If
        '-- This needs to be soo much more robust ...

        Dim aspx As Hashtable = New Hashtable
        ' Keyed by extension from control.xml, each holding the map suffix and the index of the
        ' existing matching ScriptMaps entry (-1 until found).
        Dim iisSupportedMappings As Hashtable = New Hashtable

        Dim config As New ConfigControl
        ' Mappings come from control.xml in the install source; a duplicate extension there would
        ' make Hashtable.Add throw.
        config.ReadXml(cfgLogic.GetInstallCDResource("control.xml"))

        For Each ms As ConfigControl.IISMappingRow In config.IISMapping
            iisSupportedMappings.Add(ms.extension, New MappingStatus(ms.Status))
        Next

        Dim mapIdx As Integer
        Dim map As String
        Dim token As String
        ' Each ScriptMaps entry is lowercased and trimmed, and its first comma field (the
        ' extension) is used as the token.
        For mapIdx = 0 To de.Properties("ScriptMaps").Count - 1
            map = de.Properties("ScriptMaps").Item(mapIdx).ToString.ToLower.Trim
            Dim tokenWork As String = map
            token = UtilityToolkit.Strings.GetToken(tokenWork, ",")
            ' The first .aspx entry is kept as the template whose second field gives the framework
            ' path.
            If (map.StartsWith(".aspx") AndAlso Not aspx.ContainsKey(".aspx")) Then
                'may need to remove dupes...
                aspx.Add(".aspx", map)
            End If
            Dim iisVal As DictionaryEntry
            For Each iisVal In iisSupportedMappings
                Dim iisItem As String = CType(iisVal.Key, String).Trim.ToLower
                ' Records only the first entry per extension; later duplicates leave CurrentMapIdx
                ' unchanged and are not tracked.
                If (token = iisItem AndAlso CType(iisVal.Value, MappingStatus).CurrentMapIdx < 0) Then
                    Dim ms As MappingStatus = CType(iisVal.Value, MappingStatus)
                    aspx(iisVal.Key) = map
                    ms.CurrentMapIdx = mapIdx
                End If
            Next
        Next

        Dim kv As DictionaryEntry

        ' Without an .aspx mapping, ASP.NET is treated as not installed and an exception is
        ' thrown.
        If (aspx.Contains(".aspx")) Then
            Dim existingScriptMaps As Integer = de.Properties("ScriptMaps").Count

            Dim frameworkMap As String() = aspx(".aspx").ToString.Split(","c)

            '-- what to use in Pro?
            Dim useFramework As String = frameworkMap(1)

            ' If the process is 64-bit, the path has no "64" in it and 32-bit is not forced,
            ' "\framework\" is rewritten to "\Framework64\" (the entry was lowercased earlier,
            ' hence the first Replace).
            RaiseEvent LogMsg("ASP.NET mapping to " + useFramework)

            '-- IIS will be restarted
            '-- Change framework64 => framework
            If (Is64BitCapable()) AndAlso (useFramework.IndexOf("64") < 0 AndAlso (Not force32bit)) Then
                '-- they'll inte=runt running the 4.0 version of the file, apparently, unless we ask them not to
                useFramework = useFramework.Replace("\framework\", "\Framework\").Replace("\Framework\", "\Framework64\")

                RaiseEvent LogMsg("ASP.NET has been remapped to " + useFramework)
            End If

            ' The SortedList is keyed by the negated index, so ascending keys mean descending
            ' indices. For example, indices 2 and 5 give keys -5 and -2, and index 5 is removed
            ' before 2, so the earlier index is not shifted.
            Dim purgeList As New SortedList(Of Integer, String)
            For Each kv In aspx
                If (iisSupportedMappings.Contains(kv.Key)) Then
                    Dim ms As MappingStatus = CType(iisSupportedMappings(kv.Key), MappingStatus)
                    Dim extension As String = CStr(kv.Key)

                    Dim value As String = kv.Value.ToString
                    ' An entry is correct only when it equals the extension, a comma, the chosen
                    ' framework path and the suffix from control.xml, character for character.
                    ms.IsMappedCorrectly = (value = (extension + "," + useFramework + ms.MapData))
                    ' In integrated mode every tracked mapping is purged, even a correct one.
                    If (Not ms.IsMappedCorrectly OrElse isIntegratedMode) Then
                        purgeList.Add(-1 * ms.CurrentMapIdx, CType(kv.Key, String))
                    Else
                        RaiseEvent LogMsg("ASP.NET mapping confirmed for " + extension)
                    End If
                End If
            Next
            '-- Backwards to keep the indexes valid ...
            For Each purgeItem As KeyValuePair(Of Integer, String) In purgeList
                Try
                    ' A failed removal is logged and the loop goes on with the rest.
                    de.Properties("ScriptMaps").RemoveAt(purgeItem.Key * -1)
                Catch ex As Exception
                    RaiseEvent LogMsg("Could not remove mapping for " + purgeItem.Value + " at " + CStr(purgeItem.Key * -1) + " - " + ex.Message)
                End Try
            Next
            ' Commits only if something was actually removed.
            If (de.Properties("ScriptMaps").Count < existingScriptMaps) Then
                de.CommitChanges()
            End If

            Dim addedOne As Boolean = False
            ' Adds a mapping for each configured extension not marked correct, including
            ' extensions that had no entry at all.
            If (Not isIntegratedMode) Then
                For Each kv In iisSupportedMappings
                    Dim ms As MappingStatus = CType(kv.Value, MappingStatus)

                    If Not (ms.IsMappedCorrectly) Then
                        Dim newMapping As String = kv.Key + "," + useFramework + ms.MapData
                        de.Properties("ScriptMaps").Add(newMapping)
                        RaiseEvent LogMsg("ASP.NET mapping added for " + newMapping)
                        addedOne = True
                    End If
                Next
                If (addedOne) Then
                    de.CommitChanges()
                End If
            End If
        Else
            Throw New ApplicationException("Microsoft .NET extensions for IIS have not been installed on this server.")
        End If

        'Here we should put Default.aspx with DefaultDocument
        Dim defaultDocument As String
        ' When the flag bit is set, default.aspx is moved to the front of DefaultDoc. For example,
        ' "index.htm,default.aspx,default.htm" becomes "index.htm,,default.htm", then
        ' "index.htm,default.htm", then "default.aspx,index.htm,default.htm".
        If CBool((de.Properties("DirBrowseFlags").Value And _EnableDefaultDocFlag) = _EnableDefaultDocFlag) _
                Then
            defaultDocument = de.Properties("DefaultDoc").Value.ToString.ToLower
            If Not defaultDocument.StartsWith("default.aspx") Then
                defaultDocument = defaultDocument.Replace("default.aspx", "")
                defaultDocument = defaultDocument.Replace(",,", ",")
                defaultDocument = "default.aspx," + defaultDocument
                de.Properties("DefaultDoc").Value = defaultDocument
            End If
        End If

        ' Final commit saves AspEnableParentPaths, DefaultDoc and any other pending changes, and
        ' the entry is then disposed.
        de.CommitChanges()
        de.Dispose()
    End Sub

    ''' <summary>
    ''' Per-extension state shared between the ScriptMaps scan, the purge pass and the add pass of
    ''' ConfigureVirtualDirectory.
    ''' </summary>
    Private Class MappingStatus
        Public Sub New(ByVal useMap As String)
            MapData = useMap
            CurrentMapIdx = -1
        End Sub

        Public IsMappedCorrectly As Boolean
        ''' <summary>
        ''' Index into ScriptMaps of the first matching entry, or -1 when none was found.
        ''' </summary>
        Public CurrentMapIdx As Integer
        Public MapData As String

    End Class


    ''' <summary>
    ''' Copies a folder tree from the install point to the destination folder
    '''    - Will overwrite existing files 
    '''    - Does NOT remove files that are not in the install source
    ''' </summary>
    Private Shared Sub CopyTree(ByVal dSource As DirectoryInfo, ByVal dDestination As DirectoryInfo, Optional ByVal blnOverwrite As Boolean = True)
        ' Creates the destination tree first, then copies files and recurses into each subfolder.
        UtilityToolkit.IO.CheckAndCreateFolderTree(dDestination.FullName)

        Dim fChild As FileInfo
        For Each fChild In dSource.GetFiles()
            fChild.CopyTo(dDestination.FullName + "\" + fChild.Name, blnOverwrite)
        Next

        Dim dChild As DirectoryInfo
        For Each dChild In dSource.GetDirectories()
            CopyTree(dChild, New DirectoryInfo(dDestination.FullName + "\" + dChild.Name))
        Next
    End Sub


    ''' <summary>
    ''' Searches every website for a virtual directory named strVDName (ignoring case) and returns
    ''' the site's metabase name, or "" for empty input, no match or any error.
    ''' </summary>
    Public Shared Function FindWebsiteFromVDNameOnly(ByVal strServerName As String, ByVal strVDName As String) As String
        ClearCache()
        If (strServerName = "" OrElse strVDName = "") Then
            Return ""
        End If

        Try
            Dim iisComp As DirectoryEntry = New DirectoryEntry("IIS://" + strServerName + "/W3SVC")

            Dim d As DirectoryEntry
            For Each d In iisComp.Children
                If (d.SchemaClassName = "IIsWebServer") Then
                    Dim iiscomp2 As DirectoryEntry = New DirectoryEntry(d.Path + "/Root")
                    ' Search for a Virtual Directory under Root whose name is inputted "strVDName"   
                    Dim d2 As DirectoryEntry
                    For Each d2 In iiscomp2.Children
                        If (d2.SchemaClassName = "IIsWebVirtualDir") Then
                            If (d2.Name.ToLower() = strVDName.ToLower()) Then
                                ' Returns on the first match, so when several sites hold the name,
                                ' the first one enumerated wins.
                                Return d.Name
                            End If
                        End If
                        d2.Dispose()
                    Next
                End If
                d.Dispose()
            Next
            Return ""
        Catch eNotFound As System.Exception
            ' no websites on the server ... screw 'em
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Copies sourcePath into a folder named virtualDirName under the physical path of
    ''' newParentRoot, then registers it as an IIsWebDirectory. A copy failure logs, raises
    ''' AssertMsg and returns False.
    ''' </summary>
    Public Shared Function CopyWebDirectory(ByVal sourcePath As String, ByVal newParentRoot As DirectoryEntry, ByVal virtualDirName As String) As Boolean
        Dim tSource As New DirectoryInfo(sourcePath)
        Dim tDestination As New DirectoryInfo(GetPhysicalPath(newParentRoot) + "\" + virtualDirName)

        Try
            CopyTree(tSource, tDestination)
        Catch ex As System.Exception
            RaiseEvent LogMsg(String.Format("{0}: <!> {1}[4] - From {2} to {3} failed: {5} ", Now.ToLongTimeString, System.Reflection.MethodInfo.GetCurrentMethod().Name, sourcePath, newParentRoot, virtualDirName, ex.Message))
            RaiseEvent AssertMsg("An error occured while trying to copy the """ + virtualDirName + """ folder; see log.")
            Return False
        End Try

        ' CreateVD appends "/Root" to the path it is given, so passing the parent's path puts the
        ' entry under newParentRoot when that is a site's Root. Its Boolean result is not checked.
        CreateVD(virtualDirName, tDestination.FullName, newParentRoot.Parent.Path, "IIsWebDirectory")

        ' The caller's entry is disposed here on success, so it must not be used afterwards.
        newParentRoot.Dispose()
        Return True
    End Function

    ''' <summary>
    ''' Shared events, so every listener receives messages from all instances and from the shared
    ''' methods.
    ''' </summary>
    Public Shared Event LogMsg(ByVal sMsg As String)
    Public Shared Event AssertMsg(ByVal smsg As String)

    '-- Caching in the DLL.  Those clients will have identical names to 
    '-- the usual items - "iispath" in particular.  We will modify them so
    '-- that this short-term cache is not used; instead we use their storage engine
    Private Shared LastDirectoryEntryFound As DirectoryEntry = Nothing
    ''' <summary>
    ''' Single-entry caches filled by GetWebAppRootEntry and GetAppPoolEntry and emptied by
    ''' ClearCache.
    ''' </summary>
    Private Shared LastAppPoolEntryFound As DirectoryEntry = Nothing
End Class
