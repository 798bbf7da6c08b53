Imports System.Web.Script.Serialization
Imports System.Net
Imports System.Net.Mail
Imports System.Reflection
Imports System.IO
Imports System.Text
Imports System.Threading
Imports System.Configuration
Imports System.Collections.Specialized
Imports Microsoft.Win32

''' <summary>
''' This component is the owner of a lot of misc. utility stuff <br />
''' The name is sort of like "Miscellaneous" - but it may have a better purpose in the future
''' </summary>
Public NotInheritable Class Sys

    ''' <summary>
    ''' Cached COM WMI locator, created by the first WMI query in GetProcessInfoByNameFromWMI and
    ''' reused by every later query.
    ''' </summary>
    Private Shared CIMObjectLocator As Object
    ''' <summary>
    ''' CF_HTML clipboard header template. SetClipboardAsHTML replaces each ten-letter placeholder
    ''' with a ten-digit zero-padded byte offset, so the header length never changes and offsets
    ''' computed from it stay correct.
    ''' </summary>
    Private Const m_sDescription As String = "Version:1.0" & vbCrLf &
                        "StartHTML:aaaaaaaaaa" & vbCrLf &
                        "EndHTML:bbbbbbbbbb" & vbCrLf &
                        "StartFragment:cccccccccc" & vbCrLf &
                        "EndFragment:dddddddddd" & vbCrLf
    ''' <summary>
    ''' Counts web failures of the threaded assertion report. Each success lowers it by one, and
    ''' when it reaches 6 AssertionReporting is turned off.
    ''' </summary>
    Private Shared SWSExceptionCount As Integer
    ''' <summary>
    ''' Key used to encrypt and decrypt stored oAuth token data. It is set through SetXTSSecret and
    ''' must be non-empty before an oAuth SMTP configuration is created or a token is stored or read
    ''' through the overloads that take no key.
    ''' </summary>
    Private Shared b_XTSClientSecret As String
    ''' <summary>
    ''' When set, StoreRefreshToken persists token data through this delegate instead of a local
    ''' file.
    ''' </summary>
    Public Shared XTSUpdateConfigMethod As XTSUpdateConfig
    ''' <summary>
    ''' When set, GetRefreshToken reads token data through this delegate instead of a local file. It
    ''' is independent of XTSUpdateConfigMethod, so both must be set for tokens to go to
    ''' configuration and come back from it.
    ''' </summary>
    Public Shared DescribeValueMethod As DescribeValueDelegate
    ''' <summary>
    ''' Time of the last accepted assertion; AddAssertMessage drops new assertions that arrive
    ''' within 15 seconds of it.
    ''' </summary>
    Private Shared LastAssertSent As DateTime

    ''' <summary>
    ''' ANSI kernel32 INI reader; its return value is the number of characters copied into
    ''' lpReturnedString.
    ''' </summary>
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpSectionName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)
    ''' <summary>
    ''' Writes the terminal services session of a process into pSessionId; only
    ''' TerminalServerSessionID calls it.
    ''' </summary>
    Public Declare Function ProcessIdToSessionId Lib "kernel32.dll" (ByVal dwProcessId As Integer, ByRef pSessionId As Integer) As Integer
    ''' <summary>
    ''' nBufLen is a Byte, so the buffer size passed can be at most 255; GetWindowTitle uses 240.
    ''' </summary>
    Private Declare Auto Function GetWindowText Lib "user32" (ByVal hWnd As IntPtr, ByVal sTitle As String, ByVal nBufLen As Byte) As Boolean

    ''' <summary>
    ''' Format used for every trace timestamp in this class, for example 14:03:07.25.
    ''' </summary>
    Public Shared TraceTimeFormat As String = "HH:mm:ss.ff"
    ''' <summary>
    ''' Source of raw application settings for all configuration lookups; SetAppSettingHandler
    ''' replaces it.
    ''' </summary>
    Private Shared GetAppSetting As AppSettingHandler = New AppSettingHandler(AddressOf AppSettingFromConfigurationManager)
    ''' <summary>
    ''' Sticky flag: once it is set, GetFirstProcessByName always searches through WMI instead of
    ''' calling Process.GetProcessesByName.
    ''' </summary>
    Private Shared NoProcessListAccess As Boolean = False
    ''' <summary>
    ''' -1 means the session has not been read yet; TerminalServerSessionID fills it in on first
    ''' use.
    ''' </summary>
    Private Shared b_TerminalServerSessionID As Integer = -1
    ''' <summary>
    ''' Once set, WMI process lookups stop asking for the executable path and match by name only.
    ''' </summary>
    Private Shared NoWMIExecutablePath As Boolean = False
    ''' <summary>
    ''' Failure budget for WMI queries. It is decremented on each failure, sets NoWMIExecutablePath
    ''' after the tenth failure and stops the tracing after the 59th.
    ''' </summary>
    Private Shared WMIErrorLimit As Integer = 9
    ''' <summary>
    ''' Shared serializer that produces the JSON returned by GetCommandDataMatching.
    ''' </summary>
    Private Shared ReadOnly js As New JavaScriptSerializer()
    ''' <summary>
    ''' Cached license text, empty until NSoftwareRuntimeLicense first loads it.
    ''' </summary>
    Private Shared LoadedNSoftwareRuntimeLicense As String = Nothing

    ''' <summary>Authorization URL for Office 365 oAuth</summary>
    Private Shared b_Mail365ServerAuthURL As Object = "https://login.microsoftonline.com/common/oauth2/v2.0/authorize"
    ''' <summary>Token URL for Office 365 oAuth</summary>
    Private Shared b_Mail365ServerTokenURL As Object = "https://login.microsoftonline.com/common/oauth2/v2.0/token"
    ''' <summary>POP+offline_access scope</summary>
    Private Shared b_Mail365PopAuthorizationScope As Object = "https://outlook.office.com/POP.AccessAsUser.All offline_access"
    ''' <summary>SMTP+offline_access scope</summary>
    Private Shared b_Mail365SMTPAuthorizationScope As Object = "https://outlook.office.com/SMTP.Send offline_access"
    ''' <summary>Set once an SMTP configuration has been created</summary>
    Private Shared b_SMTPDefaultsLoaded As Boolean = False

    ''' <summary>
    ''' -9 means DEVONLY has not been read yet; DevMode replaces it with 0 or -1.
    ''' </summary>
    Private Shared b_DevOnly As Integer = -9
    ''' <summary>
    ''' Holds a hash of subject plus body for each assertion accepted so far. Nothing in this class
    ''' removes entries, so an identical assertion is accepted at most once per process.
    ''' </summary>
    Private Shared ReadOnly DupMailCheck As New StringCollection()
    ''' <summary>
    ''' Gates assertion reporting. LoadSMTPConfiguration reads it from configuration, and
    ''' ThreadedAssertionReport clears it after repeated failures.
    ''' </summary>
    Public Shared AssertionReporting As Boolean = True

#Region "New TraceWrite"
    ''' <summary>
    ''' Writes one trace line prefixed with the current time, for example "14:03:07.25: Started".
    ''' </summary>
    Public Shared Sub TraceWrite(logInfo As String)
        Trace.WriteLine(String.Format("{0}: {1}", Now.ToString(TraceTimeFormat), logInfo))
    End Sub

    ''' <summary>
    ''' Current time in TraceTimeFormat, for callers that build their own trace lines.
    ''' </summary>
    Public Shared Function LogTime() As String
        Return Now.ToString(TraceTimeFormat)
    End Function

#End Region

#Region "Reg[istry]Open; GetSystemWindowText"
    ''' <summary>
    ''' Opens a registry key below oRegPart and creates any missing parts of the path. Intermediate
    ''' keys opened here are closed, and the returned key is left open for the caller.
    ''' </summary>
    Public Shared Function RegOpen(ByVal oRegPart As Microsoft.Win32.RegistryKey,
                                   ByVal sKeyPath As String, Optional ByVal lWritable As Boolean = False
                                   ) As Microsoft.Win32.RegistryKey

        Dim oTryPath As Microsoft.Win32.RegistryKey, sPathPart As String
        Dim ownsRegPart As Boolean = False

        'Does the ENTIRE request exist? 
        oTryPath = oRegPart.OpenSubKey(sKeyPath, lWritable)
        If oTryPath IsNot Nothing Then
            Return oTryPath
        End If

        'No, open or create each part of the path in turn
        Do While sKeyPath <> ""
            sPathPart = Strings.GetToken(sKeyPath, "\")
            ' Intermediate keys are opened writable because CreateSubKey may be needed beneath
            ' them.
            oTryPath = oRegPart.OpenSubKey(sPathPart, True)
            If oTryPath Is Nothing Then
                oTryPath = oRegPart.CreateSubKey(sPathPart)
            End If
            If oTryPath IsNot Nothing Then
                ' Only keys opened by this loop are closed; the caller's oRegPart stays open.
                If ownsRegPart Then
                    oRegPart.Close()
                End If
                oRegPart = oTryPath
                ownsRegPart = True
            Else
                ' A failed creation throws instead of returning Nothing, naming both the segment
                ' and its parent key.
                Throw New ApplicationException(
                    "Unable to create registry path " & sPathPart & " in " & oRegPart.Name)
            End If
        Loop
        ' Keys reached through the loop are always opened or created writable, whatever lWritable
        ' asked for.
        Return oTryPath
    End Function

    '''<summary>Read a value from an INI file</summary>
    Public Shared Function GetProfileString(ByVal IniFn As String, ByVal Section As String, ByVal Key As String,
                                            Optional ByVal sDefault As String = "") As String
        ' Uses a 1000-character buffer, so longer values come back truncated.
        Dim sResult As String = Space(1000)
        ' The API also returns the default when the section or key is missing; rc is the number of
        ' characters copied.
        Dim rc As Integer = GetPrivateProfileString(Section, Key, sDefault, sResult, Len(sResult), IniFn)
        If rc < 0 Then
            Throw New ApplicationException("Error reading profile string for key " & Key & ", rc=" & rc.ToString())
        End If
        ' Keeps only the copied characters and drops the padding spaces; for the value "abc", rc
        ' is 3 and Left returns "abc".
        Return Left(sResult, rc)
    End Function

    '''<summary>Returns the version part of the full name of the assembly</summary>
    Public Shared Function GetAssemblyVersionString(ByVal VersionAssembly As Assembly) As String
        Dim sVersion As String = VersionAssembly.FullName
        ' 8 is the length of "Version=", so the substring starts at the first version digit.
        sVersion = sVersion.Substring(sVersion.IndexOf("Version=") + 8)
        ' Keeps only the text before the next comma.
        sVersion = Strings.GetToken(sVersion, ",")
        Return sVersion.Trim()
    End Function

    '''<summary>Call the Win-API to obtain the window title for the passed system-global handle </summary>
    Public Shared Function GetWindowTitle(ByVal nWinH As IntPtr) As String
        Dim sTitle As String

        ' 240 spaces fit the Byte-sized length parameter of GetWindowText.
        sTitle = Space(240)
        GetWindowText(nWinH, sTitle, Len(sTitle))
        ' The API writes a terminating null into the buffer; removing it and trimming leaves only
        ' the title.
        sTitle = sTitle.Replace(vbNullChar, "")

        Return sTitle.Trim()
    End Function
#End Region


#Region "CompareFileVersion - used for autoupdate"

    ''' <summary>Compare the file versions of two files</summary>
    ''' <param name="BaseFn">The installed file</param>
    ''' <param name="CheckFn">The candidate file</param>
    Public Shared Function CompareFileVersion(ByVal BaseFn As String,
                                              ByVal CheckFn As String) As CompareFileVersionResult
        Dim VersionInfoOfCheckFile As FileVersionInfo
        Dim VersionInfoOfBaseFile As FileVersionInfo

        ' A missing candidate file means there is nothing to update to, so the result is Same.
        Try
            VersionInfoOfCheckFile = FileVersionInfo.GetVersionInfo(CheckFn)
        Catch fnf As FileNotFoundException
            Return CompareFileVersionResult.Same
        End Try

        ' A missing installed file makes any candidate an upgrade, so the result is BaseIsOlder.
        Try
            VersionInfoOfBaseFile = FileVersionInfo.GetVersionInfo(BaseFn)
        Catch fnf As FileNotFoundException
            Return CompareFileVersionResult.BaseIsOlder
        End Try

        If VersionInfoOfBaseFile.FileMajorPart < VersionInfoOfCheckFile.FileMajorPart Then
            Return CompareFileVersionResult.BaseIsOlder
        End If

        If VersionInfoOfBaseFile.FileMajorPart > VersionInfoOfCheckFile.FileMajorPart Then
            Return CompareFileVersionResult.BaseIsNewer
        End If

        If VersionInfoOfBaseFile.FileMinorPart < VersionInfoOfCheckFile.FileMinorPart Then
            Return CompareFileVersionResult.BaseIsOlder
        End If

        If VersionInfoOfBaseFile.FileMinorPart > VersionInfoOfCheckFile.FileMinorPart Then
            Return CompareFileVersionResult.BaseIsNewer
        End If

        If VersionInfoOfBaseFile.FileBuildPart < VersionInfoOfCheckFile.FileBuildPart Then
            Return CompareFileVersionResult.BaseIsOlder
        End If

        If VersionInfoOfBaseFile.FileBuildPart > VersionInfoOfCheckFile.FileBuildPart Then
            Return CompareFileVersionResult.BaseIsNewer
        End If

        If VersionInfoOfBaseFile.FilePrivatePart < VersionInfoOfCheckFile.FilePrivatePart Then
            Return CompareFileVersionResult.BaseIsOlder
        End If

        If VersionInfoOfBaseFile.FilePrivatePart > VersionInfoOfCheckFile.FilePrivatePart Then
            Return CompareFileVersionResult.BaseIsNewer
        End If

        'Unversioned files: compare the write timestamps
        If VersionInfoOfBaseFile.FileMajorPart = VersionInfoOfCheckFile.FileMajorPart AndAlso
           VersionInfoOfCheckFile.FileMajorPart = 0 Then
            ' Reached only when all four version parts are equal and the major part is 0, as it is
            ' for files without version data; the later last-write time then decides.
            If File.GetLastWriteTime(CheckFn) > File.GetLastWriteTime(BaseFn) Then
                Return CompareFileVersionResult.BaseIsOlder
            End If
            If File.GetLastWriteTime(CheckFn) < File.GetLastWriteTime(BaseFn) Then
                Return CompareFileVersionResult.BaseIsNewer
            End If
            Return CompareFileVersionResult.Same
        End If

        ' Equal, properly versioned files count as Same whatever their timestamps.
        Return CompareFileVersionResult.Same
    End Function

    ''' <summary>
    ''' Function to compare two file versions (as strings).<br />
    ''' The SysInfo Class Version property returns version as a String, not the FileVersionInfo object.
    ''' </summary>
    ''' <param name="BaseVersion">Base version - that is, the version in the target file system.</param>
    ''' <param name="CheckVersion">Check version - that is, the version available for update.</param>
    ''' <remarks>CheckVersion and BaseVersion should be in the 99.99.99.99 format</remarks>
    ''' <returns>Same, BaseIsNewer or BaseIsOlder</returns>
    Public Shared Function CompareFileVersionStrings(ByVal baseVersion As String,
                                                     ByVal checkVersion As String) As CompareFileVersionResult

        Dim vCurrent() As String
        Dim vCheck() As String
        Dim iComp As Integer

        ' Parts are compared as integers, so "1.10" is newer than "1.9"; a part that is not an
        ' integer makes CInt throw.
        vCurrent = baseVersion.Split(New Char() {"."c})
        vCheck = checkVersion.Split(New Char() {"."c})
        ' The loop runs over the candidate's parts only. "1.2" against "1.2.3" runs out of base
        ' parts and returns BaseIsOlder, while "1.2.3" against "1.2" returns Same because the
        ' extra base part is never read.
        For iComp = 0 To vCheck.Length - 1
            If vCurrent.Length = iComp Then
                Return CompareFileVersionResult.BaseIsOlder
            End If

            If CInt(vCurrent(iComp)) < CInt(vCheck(iComp)) Then
                Return CompareFileVersionResult.BaseIsOlder
            End If
            If CInt(vCurrent(iComp)) > CInt(vCheck(iComp)) Then
                Return CompareFileVersionResult.BaseIsNewer
            End If
        Next

        Return CompareFileVersionResult.Same
    End Function
#End Region

    ''' <summary>
    ''' Listing of possible return values from the global CompareFileVersion() function
    ''' </summary>
    Public Enum CompareFileVersionResult As Integer
        ''' <summary> Base is the same as the CHECK - i.e.: No PURPOSE in UPDATING TO THE CHECK VERSION</summary>
        Same = 0
        ''' <summary> Base is HIGHER version than CHECK version</summary>
        BaseIsNewer = 1
        ''' <summary> Base is LOWER version than CHECK version - DEFINITELY UPDATE</summary>
        BaseIsOlder = 2
        ''' <summary> The versions were not compared</summary>
        NoCheck = 3
    End Enum


#Region "Menus and XML data"
    ''' <summary>
    ''' This will convert the specified menu (or submenu) item to a
    ''' MenuItem click.  The intent here is to permit inclusion of the same menu
    ''' entry in both a menu and a button without centralized definition.
    ''' </summary>
    ''' <param name="oMenu">The menu items to search</param>
    ''' <param name="sMenuPath">Vertical-bar separated list of menu names to trigger</param>
    ''' <returns>True if correct, false if not (menu hierarchy missing)</returns>
    Public Shared Function ToolBar2Menu(ByVal oMenu As Menu.MenuItemCollection,
                                        ByVal sMenuPath As String) As Boolean

        Dim mi As MenuItem

        ' Clicking the found item runs its Click handlers just as a menu selection would; the
        ' return value only reports whether the path resolved.
        mi = FindMenuItem(oMenu, sMenuPath)
        If Not mi Is Nothing Then
            mi.PerformClick()
        End If
        Return Not mi Is Nothing

    End Function

    ''' <summary>
    ''' Resolves a path such as "File|Open" by matching "File" against the text of oMenu's items
    ''' (exact, case-sensitive) and then searching its submenu for the rest of the path.
    ''' </summary>
    Public Shared Function FindMenuItem(ByVal oMenu As Menu.MenuItemCollection,
                                        ByVal sMenuPath As String) As MenuItem
        Dim sMenuName As String
        Dim mi As MenuItem

        ' GetToken yields the first segment and leaves the remainder in sMenuPath for the
        ' recursive call.
        sMenuName = Strings.GetToken(sMenuPath, "|")
        For Each mi In oMenu
            If mi.Text = sMenuName Then
                ' FOUND this menu item...
                If sMenuPath = Nothing Then
                    ' No remainder; must be the one we want!
                    Return mi
                Else
                    ' Only the first item with matching text is followed. If it has no submenu, or
                    ' its submenu lacks the rest of the path, the result is Nothing; a later item
                    ' with the same text is not tried.
                    If mi.IsParent Then
                        Return FindMenuItem(mi.MenuItems, sMenuPath)
                    End If

                    Return Nothing
                End If
            End If
        Next

        'Nope...
        Return Nothing
    End Function

    ''' <summary>
    ''' NOTE: EnforceConstraints is DISABLED during the LOAD REQUEST
    ''' This will load a specific XML file into the designated dataset.
    ''' </summary>
    Public Shared Function LoadXML(ByVal intoDs As DataSet, ByVal fromXMLFile As String) As Boolean

        If intoDs Is Nothing Then
            Throw New ArgumentNullException("intoDs")
        End If
        Dim bVal As Boolean

        ' When the file is missing, execution falls through to the end of the function, which
        ' returns False, the default for a Boolean function.
        If File.Exists(fromXMLFile) Then
            ' The caller's EnforceConstraints setting is saved so that Finally can restore it
            ' whether the read succeeds or throws.
            bVal = intoDs.EnforceConstraints
            Try
                ' With constraints off, rows that break keys or relations do not abort the load.
                ' Restoring True in Finally checks the data again and can throw a
                ' ConstraintException from there.
                intoDs.EnforceConstraints = False
                intoDs.ReadXml(fromXMLFile)
                Dim tCount = intoDs.Tables.Count

                Return True
            Catch ex As Exception

                ' Any read error, including malformed XML, is reported only as False; the
                ' exception itself is discarded.
                Return False
            Finally
                intoDs.EnforceConstraints = bVal
            End Try

        End If
    End Function
#End Region

#Region "IsOfType"

    ''' <summary>
    ''' Find the type of an object OR any underlying object...
    ''' </summary>
    ''' <param name="ThisObject">A VALID, OPERATIVE object whose type or any underlying type will be tested</param>
    ''' <param name="OfType">The type which is compared to the type(s) of the object</param>
    ''' <returns>TRUE if the OfType matches ThisObject.GetType() OR ANY BASE CLASS!</returns>
    Public Shared Function IsOfType(ByVal ThisObject As Object, ByVal OfType As Type) As Boolean
        ' ThisObject must not be Nothing, because calling GetType on it would throw a
        ' NullReferenceException.
        Return IsOfType(ThisObject.GetType(), OfType)
    End Function

    ''' <summary>
    ''' Walks the BaseType chain from testType up to Object. Interfaces are not examined, so a class
    ''' that implements an interface does not match that interface.
    ''' </summary>
    Public Shared Function IsOfType(ByVal testType As Type, ByVal OfType As Type) As Boolean
        While Not testType Is Nothing
            If testType Is OfType Then Return True
            testType = testType.BaseType
        End While

        Return False
    End Function


#End Region

#Region "BitsSet"
    ''' <summary>
    ''' Example: FlagInt 11 (binary 1011) with TestFlag 3 (0011) gives 11 And 3 = 3, so the result
    ''' is True. With TestFlag 4 (0100) the And gives 0, so the result is False. A TestFlag of 0
    ''' always gives True.
    ''' </summary>
    Public Shared Function BitsSet(ByVal FlagInt As Integer, ByVal TestFlag As Integer) As Boolean
        'TRUE if ALL the bits set in TestFlag are set in FlagInt
        Return (FlagInt And TestFlag) = TestFlag
    End Function
#End Region



#Region "GetConfig..."
    '''<summary>
    ''' General purpose configuration value getter - wanted item is expected in the application configuration file.<br />
    ''' The GetConfigurationItem(key, asString) function provides all interaction with the configuration block
    ''' </summary>
    Public Shared Function GetConfigurationItem(ByVal sItem As String, ByVal defValue As Integer) As Integer
        ' The setting is read as text, with the default turned into text too, and CInt converts
        ' it. "12" gives 12; "abc" throws, and that is rethrown as an ApplicationException naming
        ' the item.
        Try
            Return CInt(GetConfigurationItem(sItem, defValue.ToString))
        Catch ex As Exception
            Throw New ApplicationException("Invalid value in configuration for '" & sItem & "'")
        End Try
    End Function

    '''<summary>
    ''' General purpose configuration value getter - wanted item is expected in the application configuration file.<br />
    ''' The GetConfigurationItem(key, asString) function provides all interaction with the configuration block
    ''' </summary>
    Public Shared Function GetConfigurationItem(ByVal sItem As String, ByVal defValue As Boolean) As Boolean
        ' CBool accepts "True" and "False" in any case, and numeric strings where "0" is False and
        ' any other number is True. Anything else becomes an ApplicationException naming the item.
        Try
            Return CBool(GetConfigurationItem(sItem, defValue.ToString))
        Catch ex As Exception
            Throw New ApplicationException("Invalid value in configuration for '" & sItem & "'")
        End Try
    End Function

    '''<summary>Returns the configured value; the machine-specific entry wins over the plain one.</summary>
    Public Shared Function GetConfigurationItem(ByVal sItem As String, ByVal defValue As String) As String
        Dim computerName As String
        Dim needDecrypt As String
        Dim cfgString As String

        ' Example: on machine WS01, item "Port" is looked up as "WS01-Port" first, then as "Port",
        ' then the default is used.
        computerName = Environment.MachineName
        '* Machine name is prepended to the item name...
        cfgString = GetAppSetting(computerName & "-" & sItem)
        If cfgString Is Nothing Then
            '* Then the unadorned name is tried...
            cfgString = GetAppSetting(sItem)
        End If
        '* ...and if neither was set, resort to the default
        If cfgString Is Nothing Then
            Return defValue
        End If
        ' The default has already been returned above without reaching this step, so only values
        ' actually configured are ever decrypted.
        needDecrypt = GetCfgItemObfuscationKey(sItem)
        ' An empty key means the value is stored as plain text and is returned unchanged.
        If needDecrypt.Length > 0 Then
            Try
                cfgString = Strings.Decrypt(cfgString, needDecrypt)
            Catch ex As Exception
                ' After a failed decrypt the stored text is returned as it is, and the trace shows
                ' only the lengths of the value and the key, not their contents.
                If needDecrypt Is Nothing Then needDecrypt = ""
                TraceWrite(String.Format("GetConfigurationItem({0}) failed to decrypt value of length {1} KL={2} - {3}",
                                sItem, cfgString.Length, needDecrypt.Length, ex))
            End Try
        End If
        '* When a key is PRESENT, then return the value of the key - DO NOT SUBST THE DEFAULT
        Return cfgString
    End Function

    '''<summary> RETURNs CFG KEY for decryption, else an empty string</summary>
    Private Shared Function GetCfgItemObfuscationKey(itemName As String) As String

        Dim deobfuscationKey As String = String.Empty

        ' The key for item X is the setting "obf.X"; a missing or empty setting yields an empty
        ' string, which means no decryption.
        deobfuscationKey = GetAppSetting("obf." & itemName)

        If deobfuscationKey IsNot Nothing AndAlso deobfuscationKey.Length > 0 Then
            ' A leading "=" names another setting that holds the real key. With "obf.X" set to
            ' "=KeyA", the value of setting KeyA is used, but only if it is longer than 6
            ' characters; otherwise "=KeyA" itself stays as the key.
            If deobfuscationKey.StartsWith("=") Then
                Dim deobfKey As String = GetAppSetting(deobfuscationKey.Substring(1))
                If deobfKey IsNot Nothing AndAlso deobfKey.Length > 6 Then
                    deobfuscationKey = deobfKey
                End If
            End If
        Else
            deobfuscationKey = String.Empty
        End If

        Return deobfuscationKey
    End Function

    ''' <summary>
    ''' Default handler: reads appSettings from the application configuration file and returns
    ''' Nothing for a missing key.
    ''' </summary>
    Private Shared Function AppSettingFromConfigurationManager(ByVal itemName As String) As String
        Return ConfigurationManager.AppSettings(itemName)
    End Function

    '''<summary>Replace the source of application settings; Nothing restores the configuration file</summary>
    Public Shared Sub SetAppSettingHandler(ByVal usingHandler As AppSettingHandler)
        ' Passing Nothing restores the default handler. The handler is Shared, so the change
        ' applies to every later configuration lookup in the process.
        If usingHandler Is Nothing Then
            usingHandler = New AppSettingHandler(AddressOf AppSettingFromConfigurationManager)
        End If
        GetAppSetting = usingHandler
    End Sub
#End Region

#Region " Process and Terminal Services data "
    ''' <summary>Returns true if there is more than one process with the same name and targetting the same session</summary>
    Public Shared Function IsDuplicateProcess() As Boolean
        Dim processArray() As Process
        ' In the server world, our focus is only on the processes within the current terminal services session.
        Try
            ' With a session ID above 0, the count comes from WMI filtered by session and
            ' executable path, so copies running in other sessions or from other folders do not
            ' count.
            If TerminalServerSessionID > 0 Then
                Return GetCountOfProcessesByNameFromWMI(Strings.JustStem(Application.ExecutablePath), Application.ExecutablePath) > 1
            End If
            ' Outside a session, every process with the same name counts, including the current
            ' one, which is why the test is for more than one.
            processArray = Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)
        Catch ex As Exception
            ' Any failure, including denied access to the process list, is treated as "not a
            ' duplicate".
            Trace.WriteLine(Now.ToString(TraceTimeFormat) & ": Error in IsDuplicateProcess() - " & ex.ToString())
            Return (False)
        End Try
        Return processArray.Length > 1
    End Function

    ''' <summary>The terminal server session of the current process</summary>
    Public Shared ReadOnly Property TerminalServerSessionID() As Integer

        Get
            ' The API is called only while the cached value is negative; after that the stored ID
            ' is returned.
            If b_TerminalServerSessionID < 0 Then
                Try
                    ' The ID is written straight into the shared field through the ByRef
                    ' parameter.
                    ProcessIdToSessionId(Process.GetCurrentProcess.Id, b_TerminalServerSessionID)
                Catch ex As Exception When TypeOf ex Is EntryPointNotFoundException OrElse TypeOf ex Is DllNotFoundException
                    ' No kernel32 on this host (Mono): there are no terminal server sessions.
                    b_TerminalServerSessionID = 0
                End Try
            End If
            Return b_TerminalServerSessionID

        End Get
    End Property

    ''' <summary>
    ''' Locate the (1st) PROCESS object with the specified NAME within the CURRENT
    ''' Terminal Server session.
    ''' </summary>
    ''' <param name="procName">Process name to find (no file extension assumed)</param>
    ''' <param name="mainModuleFN">The fully-qualified file spec whose path indicates the unique instance to obtain</param>
    ''' <returns>The appropriate process reference or NOTHING if none exists</returns>
    Public Shared Function GetFirstProcessByName(ByVal procName As String,
                                                 ByVal mainModuleFN As String) As System.Diagnostics.Process
        Dim theProcesses() As Process = Nothing
        Dim oProcess As Process

        '* In a terminal server session, only WMI can limit the search to the session
        If NoProcessListAccess = False AndAlso TerminalServerSessionID > 0 Then
            ' Sets the sticky flag, so this call and every later one go through WMI for the life
            ' of the process.
            NoProcessListAccess = True
        End If

        If NoProcessListAccess = False Then
            Try
                theProcesses = Process.GetProcessesByName(procName)
            Catch ex As Exception
                Trace.WriteLine(
                   Now.ToString(TraceTimeFormat) & ": Error in GetFirstProcessByName() - " & Err.ToString())
                ' A failure to list processes is remembered too, so later calls go straight to
                ' WMI.
                NoProcessListAccess = True
            End Try
        End If

        If NoProcessListAccess Then
            Return GetFirstProcessByNameFromWMI(procName, mainModuleFN)
        Else
            For Each oProcess In theProcesses
                Try
                    ' An empty mainModuleFN accepts the first process that has the name.
                    If mainModuleFN.Length = 0 Then
                        Return oProcess
                    End If
                    ' Waits up to 900 ms for the process to become idle. Any process for which
                    ' this, or reading MainModule, throws is skipped by the empty Catch.
                    oProcess.WaitForInputIdle(900)
                    ' Paths are compared without regard to case, so C:\App\x.exe matches
                    ' c:\app\X.EXE.
                    If String.Compare(oProcess.MainModule.FileName, mainModuleFN, True) = 0 Then
                        Return oProcess
                    End If
                Catch ex As Exception
                End Try
            Next
            ' Never found
            Return Nothing
        End If
    End Function

    Private Shared Function GetProcessInfoByNameFromWMI(ByVal procName As String,
                                                        ByVal includePath As Boolean) As Object
        Dim strSQL As String

        ' Builds a WQL query with two placeholders: $$F adds the executablepath column and $$WP
        ' adds the non-null path condition. The name is quoted by DataAccessLayerBase.DBLiteral
        ' and followed by %, so "app" also matches "app.exe" as WMI reports it.
        strSQL = "SELECT processid, name $$F" &
                 " FROM Win32_Process" &
                 " WHERE name LIKE " & DataAccessLayerBase.DBLiteral(procName.Trim & "%") & " $$WP AND sessionid = " & TerminalServerSessionID.ToString()

        If includePath Then
            strSQL = strSQL.Replace("$$F", ", executablepath").Replace("$$WP", "and executablepath IS NOT NULL")
        Else
            strSQL = strSQL.Replace("$$F", String.Empty).Replace("$$WP", String.Empty)
        End If

        Try
            ' The COM locator is created once and kept in CIMObjectLocator for later queries.
            If CIMObjectLocator Is Nothing Then
                CIMObjectLocator = CreateObject("WbemScripting.SWbemLocator")
            End If
            ' Empty server, user and password strings connect to the local machine's root\cimv2
            ' namespace as the current user.
            Dim objWMIService = CIMObjectLocator.ConnectServer("", "root\cimv2", "", "")
            ' Level 3 is the WMI impersonate level, so the query runs with the caller's identity.
            objWMIService.Security_.impersonationlevel = 3

            ' Returns the late-bound result collection; callers treat Nothing as a failed query.
            Return objWMIService.ExecQuery(strSQL)

        Catch ex As Exception
            ' Tracing continues while the budget is above -50, so at most 59 failures are traced
            ' (budget values 9 down to -49).
            If WMIErrorLimit > -50 Then
                Trace.WriteLine(String.Format("{0}: <!> {1} - {2}, Attempting {3} ",
                       Now.ToString(TraceTimeFormat),
                       System.Reflection.MethodBase.GetCurrentMethod.Name,
                       ex.ToString(),
                       strSQL))
            End If
            WMIErrorLimit -= 1

            ' After the tenth failure the budget drops below 0, and path matching is turned off
            ' for all later lookups.
            If WMIErrorLimit < 0 AndAlso NoWMIExecutablePath = False Then
                NoWMIExecutablePath = True
            End If

            Return Nothing
        End Try

    End Function

    '''<summary> Locate a process by name (and optionally executable path) using WMI</summary>
    Private Shared Function GetFirstProcessByNameFromWMI(ByVal procName As String,
                                                         ByVal mainModuleFn As String) As Process
        Dim oneColl As Object
        Dim oneItem As Object

        Dim processId As Integer

        Dim pName As String
        Dim pFN As String

        Dim curRow As String()
        Dim curVal As Object
        Dim excludeFilename As Boolean
        Dim thisProp As String

        ' Properties read from each WMI row; when no path is needed, ReDim Preserve below drops
        ' executablepath.
        curRow = {"processid", "name", "executablepath"}

        pName = String.Empty
        pFN = String.Empty

        ' The path is left out when no file name is wanted, or when earlier WMI failures have
        ' disabled path queries.
        excludeFilename = Not mainModuleFn.Length > 0 OrElse NoWMIExecutablePath
        Try
            If excludeFilename Then
                ReDim Preserve curRow(1)
            End If

            oneColl = GetProcessInfoByNameFromWMI(procName, Not excludeFilename)
            If oneColl Is Nothing Then
                ' no process present...
                Return Nothing
            End If
            For Each oneItem In oneColl
                If oneItem Is Nothing Then Exit For

                For Each thisProp In curRow
                    Try
                        ' Late-bound COM access. A DBNull becomes "(null)" and a read error
                        ' becomes "(error: ...)", so the checks below can recognize them.
                        curVal = oneItem.properties_(thisProp).value
                        If TypeOf (curVal) Is DBNull Then
                            curVal = "(null)"
                        End If
                    Catch ex As Exception
                        curVal = "(error: " & ex.Message & ")"
                    End Try
                    Select Case thisProp.ToLower()
                        Case "processid"
                            processId = CInt(curVal)
                            If processId < 0 Then
                                processId += 4294967296
                            End If
                        Case "name"
                            pName = CStr(curVal)
                            ' WMI names carry the extension, so "app.exe" becomes "app" before it
                            ' is compared with procName.
                            If pName.IndexOf(".") > 0 Then
                                pName = pName.Substring(0, pName.IndexOf("."))
                            End If
                        Case "executablepath"
                            pFN = CStr(curVal)
                    End Select
                Next

                ' The name must match; the file name too when one was passed
                If pFN.StartsWith("(") Then
                    Continue For
                End If
                ' A path starting with "(" came from a null or failed read and is skipped above.
                ' The LIKE query can also return longer names such as "app2", which fail this
                ' exact name test.
                If String.Compare(pName, procName, True) <> 0 Then
                    Continue For
                End If
                ' Without a wanted file name, the first matching name wins.
                If mainModuleFn.Length = 0 OrElse String.Compare(pFN, mainModuleFn, True) = 0 Then
                    ' GetProcessById throws if the process has exited since the query; that
                    ' exception lands in the Catch below.
                    Return Process.GetProcessById(processId)
                End If
            Next

        Catch ex As Exception
            Trace.WriteLine(String.Format("{0}: <!> {1}[{2}] - {3} ",
                   Now.ToString(TraceTimeFormat),
                   System.Reflection.MethodBase.GetCurrentMethod.Name,
                   procName,
                   ex.ToString()))

            ' Any error in this method also turns off path matching for later WMI lookups.
            NoWMIExecutablePath = True

            Return Nothing
        End Try

        Return Nothing
    End Function

    '''<summary>
    ''' Count processes by name using the WMI interface
    ''' </summary>
    ''' <param name="procName">Process name to find</param>
    ''' <param name="mainModuleFn">If non-blank, the executable path is included in the query</param>
    Private Shared Function GetCountOfProcessesByNameFromWMI(ByVal procName As String,
                                                             ByVal mainModuleFn As String) As Integer
        Dim result As Integer = 0
        Dim items As Object

        Try
            ' A failed query returns Nothing, the For Each over it then throws, and the Catch
            ' leaves the count at 0.
            items = GetProcessInfoByNameFromWMI(procName, mainModuleFn.Length > 0)
            For Each oneItem In items
                ' LIKE "name%" also returns longer names, so only an exact name (and path) counts.
                If String.Compare(Path.GetFileNameWithoutExtension(CStr(oneItem.properties_("name").value)), procName, True) <> 0 Then
                    Continue For
                End If
                ' The path is compared only when a file name was passed, as IsDuplicateProcess
                ' does with the executable path.
                If mainModuleFn.Length > 0 AndAlso String.Compare(CStr(oneItem.properties_("executablepath").value), mainModuleFn, True) <> 0 Then
                    Continue For
                End If
                result += 1
            Next


        Catch ex As Exception
            Trace.WriteLine(Now.ToString(TraceTimeFormat) & ": Error in GetCountOfProcessesByNameFromWMI()- " &
                            ex.ToString())

        End Try

        Return result
    End Function
#End Region

    '''<summary>Returns the later of the last write time and the creation time of the file.</summary>
    Public Shared Function GetLargestFileTimestamp(ByVal fn As String) As DateTime
        Dim fileData As FileInfo
        Dim largestOfTheLatest As DateTime, av As DateTime


        ' Processes pending UI messages and waits 11 ms before reading; Refresh makes the FileInfo
        ' read the timestamps now.
        System.Windows.Forms.Application.DoEvents()
        System.Threading.Thread.Sleep(11)
        fileData = New FileInfo(fn)
        fileData.Refresh()
        av = fileData.LastWriteTime
        largestOfTheLatest = av
        ' A copied file can keep an old write time but get a new creation time, so the later of
        ' the two is returned; for a write time of 09:00 and a creation time of 10:00 the result
        ' is 10:00.
        av = fileData.CreationTime
        If largestOfTheLatest < av Then
            largestOfTheLatest = av
        End If
        Return largestOfTheLatest
    End Function

    ''' <summary>Put an HTML fragment on the clipboard in the CF_HTML format (with a plain text copy)</summary>
    Public Shared Sub SetClipboardAsHTML(ByRef theHtmlFragment As String,
        Optional ByRef contextStart As String = "<HTML><BODY>", Optional ByRef contextEnd As String = "</BODY></HTML>")


        Dim sFinalHTML As String

        Dim winDO As DataObject

        ' contextStart and contextEnd are ByRef, so a caller that passes variables gets them back
        ' with the fragment markers added.
        contextStart = contextStart & "<!--StartFragment -->"
        contextEnd = "<!--EndFragment -->" & contextEnd

        ' Layout is header, context start, fragment, context end; all offsets are counted in UTF-8
        ' bytes, as the CF_HTML format requires.
        sFinalHTML = m_sDescription & contextStart & theHtmlFragment & contextEnd
        ' StartHTML is the header's byte length, which is the offset where the HTML begins.
        sFinalHTML = Replace(sFinalHTML, "aaaaaaaaaa",
           Format(Encoding.UTF8.GetByteCount(m_sDescription), "0000000000"))
        ' EndHTML is the total length. It can be measured before the last two placeholders are
        ' filled because each replacement keeps exactly ten characters.
        sFinalHTML = Replace(sFinalHTML, "bbbbbbbbbb",
           Format(Encoding.UTF8.GetByteCount(sFinalHTML), "0000000000"))
        ' StartFragment points just past the start marker. EndFragment below points to the
        ' start of the end marker. All offsets count UTF-8 bytes.
        sFinalHTML = Replace(sFinalHTML, "cccccccccc",
           Format(Encoding.UTF8.GetByteCount(m_sDescription & contextStart), "0000000000"))
        sFinalHTML = Replace(sFinalHTML, "dddddddddd",
           Format(Encoding.UTF8.GetByteCount(m_sDescription & contextStart & theHtmlFragment), "0000000000"))

        winDO = New DataObject()
        ' The same object also carries the raw fragment as plain text, for paste targets that do
        ' not take HTML.
        winDO.SetData(DataFormats.Html, sFinalHTML)
        winDO.SetData(DataFormats.Text, theHtmlFragment)
        ' Passing True keeps the data on the clipboard after the application exits.
        Clipboard.SetDataObject(winDO, True)
    End Sub

    ''' <summary>
    ''' Maps a file extension given without its dot, in any case, to a MIME type. "PDF" gives
    ''' application/pdf, while ".pdf" with its dot and any unknown extension fall through to
    ''' application/binary.
    ''' </summary>
    Public Shared Function GetContentTypeForExt(ByVal FileExt As String) As String
        Dim t As String
        Dim ext As String

        ext = FileExt.ToLower()
        Select Case ext
            Case "pdf"      ' Adobe pdf
                t = "application/pdf"

            Case "utf"      ' unicode text
                t = "text/plain; charset=unicode-1-1"
            Case "zip"      ' Zip file
                t = "application/zip"
            Case "htm", "html"
                t = "text/html"
            Case "eml"
                t = "message/rfc822"
            Case "msg"      'Outlook message file
                t = "application/vnd.ms-outlook"
            Case "txt"      ' Text file
                t = "text/plain"
            Case "doc"      ' an MS Word document
                t = "application/msword"
            Case "rtf"      ' Text file w/ minimal formatting
                t = "application/rtf"
            Case "ppt"      ' MS Power point...
                t = "application/vnd.ms-powerpoint"
            Case "pptx", "ppts"      ' NEW & IMPROVED MS POWERPOINT
                t = "application/vnd.openxmlformats-officedocument.presentationml.presentation"
            Case "css"      ' Cascading style sheet
                t = "text/css"
            Case "js"
                t = "application/javascript"

            Case "csv"      ' Comma separated value - Excel format
                ' Comma-separated files get the same spreadsheet type as xls files.
                t = "application/vnd.ms-excel"
            Case "xls"      ' an Excel Spreadsheet
                t = "application/vnd.ms-excel"


            Case "xsl", "xml", "wsdl"      ' an XLST or XML file
                t = "text/xml"
            ' Both spellings map to text/html, not to an XML type.
            Case "spm", "spml"      ' Security Provisioning Markup Language
                t = "text/html"

                ' Image files:
            Case "gif"      ' a GIF image
                t = "image/gif"
            Case "jpg", "jpeg"      ' a JPEG image
                t = "image/jpeg"
            Case "png"      ' a PNG image
                t = "image/png"
            Case "ps"
                t = "application/postscript"
            Case "tif", "tiff"      ' a TIF image
                t = "image/tiff"
            Case "xbm"      ' an X bitmap
                t = "image/x-xbitmap"

            Case "log"      ' Log file
                t = "text/plain"
            Case "dcr"      ' Shockwave file
                t = "application/x-director"
            Case "wav"      ' A sound file .WAV wave form 
                t = "audio/x-wav"
            Case "au"      ' Sun/Unix audio file (ulaw)
                t = "audio/basic"
            Case "class", "cls", "exe", "dll"
                t = "application/octet-stream"

            Case "pict"
                t = "application/image/x-macpict"


            Case "mp4"      'mpeg4
                t = "video/mp4"
            Case "mpg", "mpeg"      ' Various video formats
                t = "video/mpeg"
            Case "moov", "mov"
                t = "video/quicktime"
            Case "svg", "svgz"      ' Scalable Vector Graphic
                t = "image/svg+xml"

            Case "wml"      ' Wap Markup Language
                t = "text/vnd.wap.wml"
            Case "wmlc"      ' Wap Markup Language compiled
                t = "application/vnd.wap.wmlc"
            Case "wmls"      ' WAP script
                t = "text/vnd.wap.wmls"
            Case "wmlscriptc"      ' WAP script (compiled)
                t = "application/vnd.wap.wmlscriptc"
            Case "wbmp"      ' a WAP bitmap
                t = "image/vnd.wap.wbmp"

                ' now for some JAVA Stuff...
            Case "jad"      ' A JAVA application descriptor file
                t = "text/vnd.sun.j2me.app-descriptor"
            Case "jar"      ' JAVA Archive
                t = "application/java-archive"

            Case Else
                t = "application/binary"

        End Select

        Return t
    End Function

#Region "DevMode property"
    ''' <summary>Returns true when DEVONLY is configured to 1 or more</summary>
    Public Shared ReadOnly Property DevMode() As Boolean
        Get
            ' The -9 sentinel means the setting has not been read. CInt of the comparison stores
            ' -1 for True and 0 for False; both are above -1, so the setting is read only once.
            If b_DevOnly < -1 Then
                b_DevOnly = CInt((GetConfigurationItem("DEVONLY", 0) >= 1))
            End If
            ' The Integer converts back to Boolean on return: -1 is True and 0 is False.
            Return b_DevOnly
        End Get
    End Property
#End Region


#Region " Send Mail Functionality "

    ''' <summary>Raised after a message was handed to the SMTP server</summary>
    Public Shared Event MailSent(e As MailSentEventArgs)

    ''' <summary>Register an SMTP configuration (or return the one already registered for the UID)</summary>
    Public Shared Function SetSMTPConfiguration(Optional ByVal mailServer As String = "smtp.office365.com",
                                                Optional ByVal port As Integer = 587,
                                                Optional ByVal [from] As String = "support@vendor.example",
                                                Optional ByVal UID As String = "support@vendor.example",
                                                Optional ByVal PWD As String = "oAUTH") As SMTPServerCFG
        ' "oAUTH" in PWD marks oAuth login, and such a configuration needs the token encryption
        ' key, so SetXTSSecret must have been called first. The comparison is case-sensitive.
        If String.IsNullOrEmpty(b_XTSClientSecret) AndAlso String.Compare(PWD, "oAUTH", False) = 0 Then
            Throw New ArgumentException("XTSClientSecret is required first")
        End If
        ' Configurations are keyed by the lower-cased UID, so a second call for the same account
        ' returns the existing object and ignores all the other arguments.
        Dim smtpCfg As SMTPServerCFG = SMTPServerCFG.GetSMTPCFGByUID(UID)
        If smtpCfg IsNot Nothing Then
            TraceWrite(String.Format("SetSMTPConfiguration() already set for {0}", UID))
            Return smtpCfg
        End If
        ' The constructor registers the new object in the shared collection and makes it the
        ' last-used server, so callers do not have to keep the return value.
        smtpCfg = New SMTPServerCFG(mailServer, UID, PWD, port, [from], b_XTSClientSecret,
                                    AddressOf GetRefreshToken, AddressOf StoreRefreshToken, Nothing, Nothing)
        Return smtpCfg
    End Function

    ''' <summary>Load the SMTP configuration from the application settings</summary>
    Public Shared Sub LoadSMTPConfiguration()
        ' The flag is set by the SMTPServerCFG constructor. Creating any configuration first, for
        ' example through SetSMTPConfiguration, therefore stops this method from reading the
        ' MAIL.* settings.
        If Not b_SMTPDefaultsLoaded Then
            ' Reads MAIL.SmtpServer, MAIL.SmtpUID, MAIL.SmtpPWD, MAIL.SmtpServerPort and
            ' MAIL.From; an empty server name leaves the configuration marked as not available.
            Dim smtpCfg As New SMTPServerCFG(GetConfigurationItem("MAIL.SmtpServer", String.Empty),
                                             GetConfigurationItem("MAIL.SmtpUID", ""),
                                             GetConfigurationItem("MAIL.SmtpPWD", ""),
                                             GetConfigurationItem("MAIL.SmtpServerPort", 587),
                                             GetConfigurationItem("MAIL.From", "software@vendor.example"),
                                             b_XTSClientSecret,
                                             AddressOf GetRefreshToken, AddressOf StoreRefreshToken, Nothing, Nothing)
            AssertionReporting = GetConfigurationItem("AssertionReporting", AssertionReporting)
            ' The Office 365 URLs and scopes are overridden after the configuration object exists.
            ' GetOAuthHelper reads them only when a message is sent, so the new values still
            ' apply.
            b_Mail365ServerAuthURL = GetConfigurationItem("MAIL.AzureAuthURL", b_Mail365ServerAuthURL)
            b_Mail365ServerTokenURL = GetConfigurationItem("MAIL.AzureTokenURL", b_Mail365ServerTokenURL)
            b_Mail365PopAuthorizationScope = GetConfigurationItem("MAIL.O365POPAuthScope", b_Mail365PopAuthorizationScope)
            b_Mail365SMTPAuthorizationScope = GetConfigurationItem("MAIL.O365SMTPAuthScope", b_Mail365SMTPAuthorizationScope)
            TraceWrite(String.Format("LoadSMTPConfiguration() for {0}", smtpCfg.UID))
        End If
    End Sub

    ''' <summary>Send the message through the SMTP configuration of its sender</summary>
    ''' <param name="MessageObject">Object which declares the message to be sent</param>
    Public Shared Function Notify(ByVal MessageObject As MailMessage) As Boolean
        Dim sent As Boolean = False
        Dim smtpCfg As SMTPServerCFG = Nothing
        Dim startTime As DateTime
        Dim info As String

        Try
            ' Without a From address, the last-used configuration sends the message and
            ' supplies the address. Otherwise the From address must equal the UID or the From
            ' address of a registered configuration.
            If MessageObject.From Is Nothing Then
                smtpCfg = SMTPServerCFG.GetLastSMTP()
                MessageObject.From = smtpCfg.GetFromAddress()
            Else
                smtpCfg = SMTPServerCFG.GetSMTPCFGByUID(MessageObject.From.Address)
            End If
            ' When no configuration is found, or it was disabled after five failures or for lack
            ' of a server name, only the recipients and the first words of the subject are traced
            ' and the result is False.
            If smtpCfg Is Nothing OrElse smtpCfg.NotAvailable() Then
                Trace.WriteLine(Now.ToString(TraceTimeFormat) & ": SMTP[disabled] TO[" & MessageObject.To.ToString() &
                                "] SUBJ[" & Strings.AppendWordsThatFit("", MessageObject.Subject, " ", 40))
                Return False
            End If
            startTime = Now
            ' oAuth accounts go through NotifyUsingnSoftwareSMTP; all others go through SmtpClient
            ' with user name and password.
            If smtpCfg.IsOAuth() Then
                sent = NotifyUsingnSoftwareSMTP(smtpCfg, MessageObject)
            Else
                Using client As SmtpClient = smtpCfg.GetClient()
                    client.Send(MessageObject)
                End Using
            End If
            ' Format index 0 is never referenced; the trace line reads like "SMTP[server] 812.4ms
            ' TO[...] SUBJ[...]".
            info = String.Format("SMTP[{2}] {4:F1}ms TO[{1}] SUBJ[{3}]",
                                 0,
                                 MessageObject.To.ToString(),
                                 smtpCfg.ServerName,
                                 Strings.AppendWordsThatFit("", MessageObject.Subject, " ", 30),
                                 Now.Subtract(startTime).TotalMilliseconds)
            TraceWrite(info)
            ' MailSent is raised only after a send that did not throw.
            RaiseEvent MailSent(New MailSentEventArgs(startTime, MessageObject, info, smtpCfg.ServerName, smtpCfg.UID))
            sent = True
        Catch ex As SmtpException
            ' Each failure path counts toward the configuration's limit of five exceptions. None
            ' is rethrown, so callers see only False.
            Dim failMsg As String = String.Format("SMTP[{0}] exception sending mail as {1} - {2}", smtpCfg.ServerName, smtpCfg.UID, ex.Message)
            Trace.WriteLine(String.Format("{0}: <?> {1}", Now.ToString(TraceTimeFormat), failMsg))
            If smtpCfg IsNot Nothing Then
                smtpCfg.SMTPExceptionEncountered(failMsg)
            End If
        Catch ex As nsoftware.IPWorks.IPWorksHtmlmailerException
            Dim failMsg As String = String.Format("nSMPT Exception {0}", ex.Message)
            If smtpCfg IsNot Nothing Then
                failMsg = String.Format("SMTP[{0}] exception sending mail as {1}.oAuth - {2}", smtpCfg.ServerName, smtpCfg.UID, ex.Message)
                smtpCfg.SMTPExceptionEncountered(failMsg)
            End If
            Trace.WriteLine(String.Format("{0}: <?> {1}", Now.ToString(TraceTimeFormat), failMsg))
        Catch ex As Exception
            Dim failMsg As String = String.Format("General exception sending mail - {0}", ex.Message)
            Trace.WriteLine(String.Format("{0}: <?> {1} - {2} ", Now.ToString(TraceTimeFormat), failMsg, ex))
            If smtpCfg IsNot Nothing Then
                smtpCfg.SMTPExceptionEncountered(failMsg)
            End If
        End Try
        Return sent
    End Function

    ''' <summary>Write the content of the message to the trace log</summary>
    Public Shared Sub DumpMessageObjectToLog(ByVal MessageObject As MailMessage)
        ' Logs every part of the message between fixed start and end markers; Finally writes the
        ' end marker even when reading some part throws.
        Try
            TraceWrite("SMTP CONTENT --------------------------------- vv ")
            TraceWrite(String.Format("FROM:{0}", MessageObject.From.Address))
            TraceWrite(String.Format("DN:{0}", MessageObject.From.Address))
            TraceWrite(String.Format("TO:{0}", MailAddressCollectionToCommaSeparated(MessageObject.To)))
            TraceWrite(String.Format("CC:{0}", MailAddressCollectionToCommaSeparated(MessageObject.CC)))
            TraceWrite(String.Format("Bcc:{0}", MailAddressCollectionToCommaSeparated(MessageObject.Bcc)))
            TraceWrite(String.Format("SUBJECT:{0}", MessageObject.Subject))
            ' Shows the importance value the IPWorks mailer would be given, mapped from
            ' MailPriority.
            TraceWrite(String.Format("IMPORTANCE:{0}",
                IIf(MessageObject.Priority = MailPriority.High, nsoftware.IPWorks.HtmlmailerImportances.miHigh,
                    IIf(MessageObject.Priority = MailPriority.Low, nsoftware.IPWorks.HtmlmailerImportances.miLow,
                        nsoftware.IPWorks.SmtpImportances.miNormal))))
            For Each hdrKey As String In MessageObject.Headers.AllKeys
                TraceWrite(String.Format("{0}: {1}", hdrKey, MessageObject.Headers(hdrKey)))
            Next
            For Each att As Attachment In MessageObject.Attachments
                ' Attachment contents are not logged, only the name, whether a content stream
                ' exists, and the transfer encoding.
                TraceWrite(String.Format("Attachment {0}, {1}, {2}", att.Name, IIf(att.ContentStream IsNot Nothing, "CSTREAM", "?"), att.TransferEncoding))
            Next
            TraceWrite(String.Format("HTML:{0}", MessageObject.IsBodyHtml))
            TraceWrite(MessageObject.Body)
        Catch ex As Exception
            TraceWrite(String.Format("SMTP DUMP FAIL {0} ", ex))
        Finally
            TraceWrite("SMTP CONTENT --------------------------------- ^^ ")
        End Try
    End Sub

    ''' <summary>Send the message with the IPWorks HTML mailer (used for oAuth servers)</summary>
    Public Shared Function NotifyUsingnSoftwareSMTP(ByVal useSMTP As SMTPServerCFG, ByVal MessageObject As MailMessage) As Boolean
        ' Port 587 with explicit TLS is fixed here; the configuration's own port is not used.
        Dim mailer As New nsoftware.IPWorks.Htmlmailer() With {
            .SSLStartMode = nsoftware.IPWorks.HtmlmailerSSLStartModes.sslExplicit,
            .SendTo = MailAddressCollectionToCommaSeparated(MessageObject.To),
            .Cc = MailAddressCollectionToCommaSeparated(MessageObject.CC),
            .BCc = MailAddressCollectionToCommaSeparated(MessageObject.Bcc),
            .Subject = MessageObject.Subject,
            .RuntimeLicense = NSoftwareRuntimeLicense("smtp"),
            .MailPort = 587,
            .MailServer = useSMTP.ServerName,
            .ParseHTML = False}

        ' HTML bodies also get a stripped plain-text copy. A body that contains HTML is sent as
        ' HTML even when IsBodyHtml is False.
        If MessageObject.IsBodyHtml OrElse Strings.ContainsHTML(MessageObject.Body) Then
            mailer.MessageHTML = MessageObject.Body
            mailer.MessageText = Strings.StripHTML(MessageObject.Body, 0)
        Else
            mailer.MessageText = MessageObject.Body
        End If
        mailer.From = MessageObject.From.Address
        mailer.Importance = IIf(MessageObject.Priority = MailPriority.High, nsoftware.IPWorks.HtmlmailerImportances.miHigh,
                                IIf(MessageObject.Priority = MailPriority.Low, nsoftware.IPWorks.HtmlmailerImportances.miLow,
                                    nsoftware.IPWorks.SmtpImportances.miNormal))
        ' Delivery notifications are sent back to the sender address.
        mailer.DeliveryNotificationTo = MessageObject.From.Address

        Dim otherHeaders As New StringBuilder()
        Dim oAuth As nsoftware.IPWorks.Oauth
        Dim sent As Boolean

        ' Message-ID is passed through as the mailer's own ID. From, To, Date, Subject and
        ' MIME-Version are left to the mailer, and every other header is copied into OtherHeaders,
        ' one per line.
        For Each hdrKey As String In MessageObject.Headers.AllKeys
            If String.Compare(hdrKey, "Message-ID", True) = 0 Then
                mailer.MessageId = MessageObject.Headers(hdrKey)
            ElseIf Not General.InList(hdrKey, New Object() {"From", "To", "Date", "Subject", "MIME-Version"}) Then
                otherHeaders.AppendLine(String.Format("{0}: {1}", hdrKey, MessageObject.Headers(hdrKey)))
            End If
        Next
        mailer.OtherHeaders = otherHeaders.ToString()

        For Each att As Attachment In MessageObject.Attachments
            ' An attachment is embedded as an inline image only when its name starts with
            ' "image.", its media type is an image, and the HTML body mentions that name; anything
            ' else is sent as a file attachment.
            If att.Name.StartsWith("image.") AndAlso att.ContentType.MediaType.StartsWith("image") AndAlso
               mailer.MessageHTML.IndexOf(att.Name, StringComparison.CurrentCultureIgnoreCase) >= 0 Then
                Dim img As New nsoftware.IPWorks.HTMLImage() With {
                    .Id = att.Name,
                    .File = att.Name,
                    .ImageType = att.ContentType.MediaType,
                    .DataB = IO.StreamToByteArray(att.ContentStream)}
                mailer.Images.Add(img)
            Else
                mailer.Attachments.Add(New nsoftware.IPWorks.FileAttachment(att.Name, att.ContentStream))
            End If
        Next

        ' For XOAUTH2 the user name is sent together with the token from Authenticate; for
        ' password login the stored password is used.
        mailer.User = useSMTP.UID
        If useSMTP.IsOAuth() Then
            mailer.AuthMechanism = nsoftware.IPWorks.HtmlmailerAuthMechanisms.amXOAUTH2
        Else
            mailer.AuthMechanism = nsoftware.IPWorks.HtmlmailerAuthMechanisms.amUserPassword
            mailer.Password = useSMTP.PWD
        End If
        ' The helper starts from the configuration's cached refresh token; Authenticate saves a
        ' replacement token when a new one is issued.
        oAuth = useSMTP.GetOAuthHelper()
        sent = False
        Try
            ' The authorization is configured before Connect so that it is in place for the login.
            mailer.Config("AuthorizationIdentity=" & useSMTP.Authenticate(oAuth))
            mailer.Connect()
            mailer.Send()
            mailer.Disconnect()
            sent = True
        Catch ex As Exception
            TraceWrite("nsSMTP " & ex.Message)
            ' A failed send still tries to disconnect, ignoring any error from that, and then
            ' rethrows the original exception for Notify to count.
            Try
                mailer.Disconnect()
            Catch disconnectEx As Exception
            End Try
            Throw
        End Try
        ' Reaching this line means the send succeeded, so the result is always True here; failures
        ' leave through the rethrow.
        Return sent
    End Function

    ''' <summary>An oAuth helper for POP access to the Office 365 mailbox of the UID</summary>
    Public Shared Function Mail365oAuthForPop(ByVal UID As String) As nsoftware.IPWorks.Oauth
        ' Builds an oAuth helper for POP access. It uses the shared client ID and secret, and the
        ' refresh token of the configuration registered for UID, which is empty when no
        ' configuration is registered or it has no token.
        Dim oAuth As New nsoftware.IPWorks.Oauth() With {
            .ClientId = SMTPServerCFG.GetMail365ClientID(),
            .ClientSecret = SMTPServerCFG.GetMail365ClientSecret(),
            .ServerAuthURL = GetMail365ServerAuthURL(),
            .ServerTokenURL = GetMail365ServerTokenURL(),
            .AuthorizationScope = GetMail365PopScope(),
            .RuntimeLicense = NSoftwareRuntimeLicense("oAuth"),
            .RefreshToken = SMTPServerCFG.GetRefreshTokenFor(UID),
            .WebServerPort = 47777}
        If oAuth.RuntimeLicense.Length = 0 Then
            oAuth.RuntimeLicense = NSoftwareRuntimeLicense("OAuth")
        End If
        Return oAuth
    End Function

    Private Shared Function MailAddressCollectionToCommaSeparated(ByVal addressList As MailAddressCollection) As String
        Dim result As New StringBuilder(2048)

        If addressList.Count = 0 Then
            Return ""
        End If
        For Each oneAddress As MailAddress In addressList
            If result.Length > 0 Then
                result.Append(",")
            End If
            result.Append(oneAddress.Address)
        Next
        Return result.ToString()
    End Function

    ''' <summary>
    ''' Builds an HTML message from plain text: "Line1" CRLF "Line2" becomes
    ''' "&lt;BODY&gt;Line1&lt;br&gt;" CRLF "Line2&lt;/BODY&gt;". No From is set, so Notify sends it
    ''' with the last-used configuration, and any exception, such as an invalid address, yields
    ''' False.
    ''' </summary>
    Public Shared Function Notify(ByVal msgTo As String, ByVal msgSubject As String, ByVal msgBody As String) As Boolean
        Try
            Dim newMessage As New MailMessage()
            newMessage.To.Add(msgTo)
            newMessage.Subject = msgSubject
            newMessage.Body = "<BODY>" & msgBody.Replace(vbCrLf, "<br>" & vbCrLf) & "</BODY>"
            newMessage.IsBodyHtml = True
            Return Notify(newMessage)
        Catch ex As Exception
            Trace.WriteLine(Now.ToString(TraceTimeFormat) & ": <!> Unknown Exception occurred sending mail - " & ex.ToString())
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The ASSERT list first goes through AddAssertMessage, which rejects duplicates and assertions
    ''' within 15 seconds of the last one and appends diagnostic data to msgBody, so the mails that
    ''' follow carry that data.
    ''' </summary>
    Public Shared Function NotifyList(ByVal sListName As String, ByVal msgSubject As String, ByVal msgBody As String) As Boolean
        If sListName.ToUpper() = "ASSERT" AndAlso Not AddAssertMessage(msgBody, msgSubject, Assembly.GetCallingAssembly()) Then
            Return False
        End If
        ' The list name resolves to a ";"-separated address list from configuration. A separate
        ' message goes to each address, and send failures neither stop the loop nor change the
        ' result.
        Dim addrList As String = MailAddressList(msgBody, sListName)
        Do While addrList.Length > 0
            Notify(Strings.GetToken(addrList, ";"), msgSubject, msgBody)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' theList holds either addresses, recognized by an "@", or the name of a configured list; only
    ''' a list name gets the ASSERT check.
    ''' </summary>
    Public Shared Function NotifyList(ByVal theMessage As MailMessage, ByVal theList As String) As Boolean
        Dim sent As Boolean = False

        If theList.IndexOf("@") < 0 Then
            If theList.ToUpper() = "ASSERT" Then
                If Not AddAssertMessage(theMessage.Body, theMessage.Subject, Assembly.GetCallingAssembly()) Then
                    Return False
                End If
            End If
            theList = MailAddressList(theMessage.Body, theList)
        End If
        Do While theList.Length > 0
            MailToAddressesWithCommonDomains(theMessage, theList)
            sent = Notify(theMessage)
        Loop
        Return sent
    End Function
#End Region

    ''' <summary>
    ''' Reads a resource embedded in this assembly into a byte array. ResourceName must be the full
    ''' manifest name, and a missing resource throws ArgumentException.
    ''' </summary>
    Public Shared Function ExtractResourceToArray(ByVal ResourceName As String) As Byte()
        Using resStream As Stream = Assembly.GetExecutingAssembly().GetManifestResourceStream(ResourceName)
            If resStream Is Nothing Then
                Throw New ArgumentException("Resource not in assembly manifest")
            End If
            Dim resData(CInt(resStream.Length)) As Byte
            ' The whole stream is requested in a single Read call.
            resStream.Read(resData, 0, CInt(resStream.Length))
            Return resData
        End Using
    End Function

#Region "Command statistics"
    ''' <summary>
    ''' Adds one execution of duration thisTS to the entry for thisCmd, creating the entry on first
    ''' use; a Nothing command is ignored.
    ''' </summary>
    Public Shared Sub UpdateCommandStatistics(ByVal cmdSet As Dictionary(Of Integer, AnyCommandStats), ByVal thisCmd As String, ByVal thisTS As TimeSpan)
        If thisCmd IsNot Nothing Then
            ' Each method here locks the dictionary itself, so updates and reads from different
            ' threads do not interleave. The nested lock in FindCommandStatistics is allowed
            ' because Monitor locks are re-entrant.
            SyncLock cmdSet
                Dim stats As AnyCommandStatsInternal = FindCommandStatistics(cmdSet, thisCmd, True)
                If stats IsNot Nothing Then
                    stats.AddInstance(thisTS)
                End If
            End SyncLock
        End If
    End Sub

    ''' <summary>
    ''' Same as the other overload, but adds xCount executions at once for a batch timed as one
    ''' span.
    ''' </summary>
    Public Shared Sub UpdateCommandStatistics(ByVal cmdSet As Dictionary(Of Integer, AnyCommandStats), ByVal thisCmd As String, ByVal xCount As Integer, ByVal thisTS As TimeSpan)
        If thisCmd IsNot Nothing Then
            SyncLock cmdSet
                Dim stats As AnyCommandStatsInternal = FindCommandStatistics(cmdSet, thisCmd, True)
                If stats IsNot Nothing Then
                    stats.AddInstance(xCount, thisTS)
                End If
            End SyncLock
        End If
    End Sub

    Private Shared Function FindCommandStatistics(ByVal cmdSet As Dictionary(Of Integer, AnyCommandStats), ByVal thisCmd As String, ByVal autoAdd As Boolean) As AnyCommandStatsInternal
        If thisCmd Is Nothing Then
            Return Nothing
        End If
        ' Entries are keyed by the hash of the command text, and each entry keeps the text it was
        ' created with.
        Dim cmdKey As Integer = thisCmd.GetHashCode()
        Dim stats As AnyCommandStatsInternal
        SyncLock cmdSet
            If cmdSet.ContainsKey(cmdKey) Then
                ' The cast assumes each entry was created here as AnyCommandStatsInternal.
                stats = DirectCast(cmdSet(cmdKey), AnyCommandStatsInternal)
            Else
                ' With autoAdd False an unknown command returns Nothing; each caller in this class
                ' passes True.
                If Not autoAdd Then
                    Return Nothing
                End If
                stats = New AnyCommandStatsInternal(thisCmd)
                cmdSet.Add(cmdKey, stats)
            End If
        End SyncLock
        Return stats
    End Function

    ''' <summary>
    ''' Sums counts and times over all commands and, as a side effect, resets the shared thresholds
    ''' used by IsInteresting.
    ''' </summary>
    Public Shared Function GETCommandStatisticSummary(ByVal cmdSet As Dictionary(Of Integer, AnyCommandStats)) As Dictionary(Of String, Object)
        Dim result As New Dictionary(Of String, Object)()
        Dim cmdCount As Integer
        Dim totalTime As New TimeSpan()
        Dim execCount As Integer

        SyncLock cmdSet
            cmdCount = cmdSet.Count
            For Each kvp As KeyValuePair(Of Integer, AnyCommandStats) In cmdSet
                execCount += kvp.Value.UseCount
                totalTime = totalTime.Add(kvp.Value.TotalTime)
            Next
        End SyncLock
        ' An empty set reports 0 commands and avoids a division by zero by dividing by 1 instead.
        If execCount = 0 Then
            execCount = 1
        End If
        If cmdCount > 0 Then
            ' Example: 3 commands with 30 executions and 1500 ms in total give a usage threshold
            ' of Ceiling(30/3) = 10 and a time threshold of Ceiling(1500/30) = 50 ms, before
            ' SetThresholds caps them.
            AnyCommandStatsInternal.SetThresholds(CInt(Math.Ceiling(execCount / cmdCount)), Math.Ceiling(totalTime.TotalMilliseconds / execCount))
        End If
        result.Add("ExecCount", execCount)
        result.Add("CmdCount", cmdCount)
        result.Add("CmdAvgMS", totalTime.TotalMilliseconds / execCount)
        result.Add("Summary", String.Format("{0} executions of {1} commands, average {2:F1} ms", execCount, cmdCount, totalTime.TotalMilliseconds / execCount))
        Return result
    End Function

    Public Shared Function GetCommandDataMatching(ByVal cmdSet As Dictionary(Of Integer, AnyCommandStats), ByVal commandLike As String) As String
        Dim matches As New List(Of AnyCommandStatsInternal)()

        ' Wraps the pattern in "*" for a "contains" match, so " select " becomes "*SELECT*"; if
        ' fewer than 3 characters remain after trimming, the result is "".
        commandLike = commandLike.Trim().Trim("*"c).Trim().ToUpper()
        If commandLike.Length < 3 Then
            Return ""
        End If
        If Not commandLike.EndsWith("*") Then
            commandLike &= "*"
        End If
        If Not commandLike.StartsWith("*") Then
            commandLike = "*" & commandLike
        End If
        SyncLock cmdSet
            For Each kvp As KeyValuePair(Of Integer, AnyCommandStats) In cmdSet
                ' Upper-casing both sides makes the Like match ignore case.
                If kvp.Value.Command.ToUpper() Like commandLike Then
                    matches.Add(DirectCast(kvp.Value, AnyCommandStatsInternal))
                End If
            Next
        End SyncLock
        ' Returns JSON of the matching entries. TotalTime is skipped because of ScriptIgnore, so
        ' each entry shows Command, UseCount, Tot_Sec and AverageMs.
        Return js.Serialize(matches.ToArray())
    End Function

    ''' <summary>
    ''' FindCommandStatistics is called with autoAdd True, so asking for an unknown command creates
    ''' an empty entry and returns it instead of Nothing.
    ''' </summary>
    Public Shared Function GetCommandStats(ByVal cmdSet As Dictionary(Of Integer, AnyCommandStats), ByVal forCommand As String) As AnyCommandStats
        If forCommand Is Nothing Then
            Return Nothing
        End If
        Dim stats As AnyCommandStatsInternal
        SyncLock cmdSet
            stats = FindCommandStatistics(cmdSet, forCommand, True)
        End SyncLock
        If stats IsNot Nothing Then
            Return stats
        End If
        Return Nothing
    End Function

    Public Shared Function GetInterestingCommandStats(ByVal cmdSet As Dictionary(Of Integer, AnyCommandStats)) As List(Of AnyCommandStats)
        ' Refreshes the thresholds from the current totals first, so "interesting" is judged
        ' relative to the average command.
        GETCommandStatisticSummary(cmdSet)
        Dim result As New List(Of AnyCommandStats)()
        SyncLock cmdSet
            For Each kvp As KeyValuePair(Of Integer, AnyCommandStats) In cmdSet
                ' Entries of any other AnyCommandStats type are never reported.
                If TypeOf kvp.Value Is AnyCommandStatsInternal AndAlso DirectCast(kvp.Value, AnyCommandStatsInternal).IsInteresting() Then
                    result.Add(kvp.Value)
                End If
            Next
        End SyncLock
        Return result
    End Function

    ''' <summary>
    ''' Copies each entry of from into into with the prefix added to its key, overwriting existing
    ''' keys; "Cnt" with prefix "Db." replaces into("Db.Cnt"). Only into is locked.
    ''' </summary>
    Public Shared Sub MergeDictionaryInfo(ByVal into As Dictionary(Of String, Object), ByVal [from] As Dictionary(Of String, Object), ByVal keyPrefix As String)
        If keyPrefix Is Nothing Then
            keyPrefix = ""
        End If
        Dim newKey As String
        SyncLock into
            For Each kvp As KeyValuePair(Of String, Object) In [from]
                newKey = String.Format("{0}{1}", keyPrefix, kvp.Key)
                If into.ContainsKey(newKey) Then
                    into(newKey) = kvp.Value
                Else
                    into.Add(newKey, kvp.Value)
                End If
            Next
        End SyncLock
    End Sub
#End Region

#Region "Assertion reporting"
    ''' <summary>
    ''' Returns False without doing anything while reporting is off; otherwise it returns
    ''' AddAssertMessage's result, with the caller's assembly recorded.
    ''' </summary>
    Public Shared Function AssertionReport(ByVal msgSubject As String, ByVal msgBody As String) As Boolean
        If Not AssertionReporting Then
            Return False
        End If
        Return AddAssertMessage(msgBody, msgSubject, Assembly.GetCallingAssembly())
    End Function

    Private Shared Function AddAssertMessage(ByRef msgBody As String, ByVal msgSubject As String, ByVal fromAsm As Assembly) As Boolean
        ' The duplicate key hashes subject plus body as they are before any diagnostic data is
        ' appended.
        Dim dupKey As String = IO.HashForString(msgSubject & msgBody)

        SyncLock DupMailCheck
            If DupMailCheck.Contains(dupKey) Then
                Trace.WriteLine(Now.ToString(TraceTimeFormat) & ": Assertion email suppressed, equivalent already sent.  Subject=" & msgSubject)
                Return False
            End If
            ' The key is recorded before the 15-second check, so an assertion dropped by that
            ' check also counts as already sent.
            DupMailCheck.Add(dupKey)
        End SyncLock

        Dim thisAsm As Assembly
        ' At most one assertion is accepted per 15 seconds; later ones return False.
        If Now.Subtract(LastAssertSent).TotalSeconds < 15 Then
            Return False
        End If
        thisAsm = Assembly.GetExecutingAssembly()
        msgBody &= "<br><hr><p style='FONT-SIZE: 9pt; FONT-FAMILY: Arial'><b>ASSERTION DATA</b>"
        ' This library's assembly is named only when the caller is a different assembly.
        If thisAsm IsNot fromAsm Then
            msgBody &= "<br>In " & thisAsm.FullName
        End If
        msgBody &= "<br>Called from " & fromAsm.FullName
        ' With an entry assembly the report names it; without one, it lists the loaded assemblies
        ' instead.
        If Assembly.GetEntryAssembly() IsNot Nothing Then
            If Assembly.GetEntryAssembly() IsNot fromAsm Then
                msgBody &= "<br>Running " & Assembly.GetEntryAssembly().FullName
            End If
        Else
            Dim asmCount As Integer = 0
            msgBody &= "<br>Running:<small>"
            For Each asm As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                ' Assemblies with the three excluded name prefixes, and those whose full name
                ' contains "0.0.0" or "1.0.5000", are left out of the list.
                If asm IsNot fromAsm AndAlso asm IsNot thisAsm AndAlso asm.FullName.IndexOf("0.0.0") < 0 AndAlso
                   Not asm.FullName.StartsWith("System.") AndAlso Not asm.FullName.StartsWith("Microsoft.") AndAlso
                   Not asm.FullName.StartsWith("Google.") AndAlso asm.FullName.IndexOf("1.0.5000") < 0 Then
                    asmCount += 1
                    msgBody &= ("<br>&nbsp;&nbsp;&nbsp;(" & asmCount.ToString() & ") " & asm.FullName) + IIf(asm.GlobalAssemblyCache, "(GAC)", "")
                End If
            Next
            msgBody &= "</small>"
        End If
        msgBody &= "<br>on " & Environment.MachineName & "; " & Environment.OSVersion.ToString()
        ' The stack trace shows the call chain that raised the assertion.
        msgBody &= "<br><br>" & Environment.StackTrace
        msgBody &= "<br></p>"
        ' The hash is printed so that reports of the same assertion can be matched up.
        msgBody &= String.Format("<br><p style='FONT-SIZE: 7.5pt; FONT-FAMILY: Arial'><b>Duplicate Assertion Check:</b>{0}</p>", dupKey)
        If AssertionReporting Then
            ' Sending happens on a thread-pool thread. This call returns without waiting, and a
            ' later failure there only changes SWSExceptionCount and AssertionReporting.
            ThreadPool.QueueUserWorkItem(AddressOf ThreadedAssertionReport, New AssertionInfoData(msgSubject, msgBody))
        End If
        ' The throttle clock restarts even when reporting is off and nothing was queued.
        LastAssertSent = Now
        Return True
    End Function

    ''' <summary>
    ''' Runs on a thread-pool thread with an AssertionInfoData and passes its subject and body to
    ''' the error report service.
    ''' </summary>
    Private Shared Sub ThreadedAssertionReport(ByVal info As Object)
        Dim reportService As BradenexErrorReportService = Nothing
        Try
            reportService = New BradenexErrorReportService()
            Dim assertInfo As AssertionInfoData = TryCast(info, AssertionInfoData)
            reportService.AssertionInfo(assertInfo.aSubject, assertInfo.aBody)
            ' Each success cancels out one earlier failure.
            If SWSExceptionCount > 0 Then
                SWSExceptionCount -= 1
            End If
        Catch ex As WebException
            Dim errText As String = ex.Message
            If ex.InnerException IsNot Nothing Then
                errText = errText & " and " & ex.InnerException.Message
            End If
            ' Proxy errors are recognized by the status code in the message text; 407 and 501 get
            ' a short trace line instead of the full exception.
            If errText.IndexOf("407") >= 0 Then
                Trace.WriteLine(String.Format("{0}: <!> {1} - RC 407: Proxy Authentication Required ",
                                Now.ToString(TraceTimeFormat), MethodBase.GetCurrentMethod().Name))
            ElseIf errText.IndexOf("501") >= 0 Then
                Trace.WriteLine(String.Format("{0}: <!> {1} - RC 501: Not implemented - verify your proxy server settings! ",
                                Now.ToString(TraceTimeFormat), MethodBase.GetCurrentMethod().Name))
                If reportService IsNot Nothing Then
                    ' On a 501 the service's proxy setting is cleared, so the next report tries
                    ' without it.
                    BradenexErrorReportService.ClearProxy()
                End If
            Else
                Trace.WriteLine(String.Format("{0}: <!> {1} - {2} ",
                                Now.ToString(TraceTimeFormat), MethodBase.GetCurrentMethod().Name, ex.ToString()))
            End If
            ' Web failures turn reporting off once the failure count, lowered by one for each
            ' success, reaches 6; any other exception turns it off at once.
            SWSExceptionCount += 1
            AssertionReporting = SWSExceptionCount < 6
        Catch ex As Exception
            Trace.WriteLine(String.Format("{0}: <!> {1} - {2} ",
                            Now.ToString(TraceTimeFormat), MethodBase.GetCurrentMethod().Name, ex.ToString()))
            AssertionReporting = False
        End Try
    End Sub
#End Region

#Region "Mail address lists"
    ''' <summary>
    ''' Reads the ";"-separated list "NotifyList.&lt;listName&gt;". An undefined list falls back to
    ''' MAIL.ErrorsTo and adds a note to msgBody, which is ByRef, so the note reaches the sent mail.
    ''' </summary>
    Public Shared Function MailAddressList(ByRef msgBody As String, ByVal listName As String) As String
        Dim addrList As String = GetConfigurationItem("NotifyList." & listName, "")
        If addrList.Length = 0 Then
            If msgBody IsNot Nothing Then
                msgBody &= "<br><hr><p style='FONT-SIZE: 8pt; FONT-FAMILY: Arial'>NOTE: Notification list '" & listName & "' has not been defined </p>"
            End If
            addrList = GetConfigurationItem("MAIL.ErrorsTo", "trouble@vendor.example")
        End If
        Return addrList
    End Function

    ''' <summary>Address the message to the first address and all others of the same domain; the rest is left in theList</summary>
    Public Shared Sub MailToAddressesWithCommonDomains(ByVal theMessage As MailMessage, ByRef theList As String)
        Dim oneAddr, domainPart As String
        Dim remaining As String = String.Empty

        theMessage.To.Clear()
        Do While theList.Length > 0
            oneAddr = Strings.GetToken(theList, ";")
            ' The domain includes the "@", as in "@X.COM", and is upper-cased for the
            ' case-insensitive tests below.
            domainPart = oneAddr.Substring(oneAddr.IndexOf("@")).ToUpper()
            theMessage.To.Add(oneAddr)
            ' The inner loop runs only while the domain still appears later in the list; once it
            ' does not, the rest of the list is appended untested.
            Do While theList.Length > 0 AndAlso theList.ToUpper().IndexOf(domainPart) > 0
                oneAddr = Strings.GetToken(theList, ";")
                ' Compares the address's text from its "@" onward with the domain, ignoring case.
                If String.Compare(oneAddr, oneAddr.IndexOf("@"), domainPart, 0, domainPart.Length, True) = 0 Then
                    theMessage.To.Add(oneAddr)
                Else
                    remaining = remaining & oneAddr & ";"
                End If
            Loop
            remaining &= theList
            ' Handles one domain group per call; the outer loop never repeats.
            Exit Do
        Loop
        theList = remaining
    End Sub

    ''' <summary>
    ''' Puts every ";"-separated address into To; unlike the domain version, the whole list goes
    ''' into one message.
    ''' </summary>
    Public Shared Sub MailToAddresses(ByVal theMessage As MailMessage, ByVal theList As String)
        theMessage.To.Clear()
        Do While theList.Length > 0
            Dim oneAddr As String = Strings.GetToken(theList, ";")
            theMessage.To.Add(oneAddr)
        Loop
    End Sub
#End Region

    ''' <summary>
    ''' Builds the address of a path under the fixed SWS service root; Nothing or "" gives the root
    ''' itself.
    ''' </summary>
    Public Shared Function GetSWSURL(ByVal PathPart As String) As String
        If String.IsNullOrEmpty(PathPart) Then
            PathPart = ""
        End If
        Return String.Format("https://sws.vendor.example/sws/{0}", PathPart)
    End Function

#Region "Runtime license, secrets and refresh tokens"
    ''' <summary>
    ''' Loads the license once and caches it. If loading fails, a fixed fallback is cached instead,
    ''' so the load is not retried. moduleID does not change the result, because every branch
    ''' returns the same text.
    ''' </summary>
    Public Shared Function NSoftwareRuntimeLicense(ByVal moduleID As String) As String
        If String.IsNullOrEmpty(LoadedNSoftwareRuntimeLicense) Then
            Try
                LoadedNSoftwareRuntimeLicense = GetNSoftwareRuntimeLicense()
            Catch ex As Exception
                TraceWrite(String.Format("NSoftwareRuntimeLicense - {0}", ex.Message))
                LoadedNSoftwareRuntimeLicense = "YOUR_NSOFTWARE_RUNTIME_LICENSE"
            End Try
        End If
        If String.Compare(moduleID, "IPW", True) = 0 Then
            Return LoadedNSoftwareRuntimeLicense
        ElseIf String.Compare(moduleID, "OAuth", True) = 0 Then
            Return LoadedNSoftwareRuntimeLicense
        Else
            Return LoadedNSoftwareRuntimeLicense
        End If
    End Function

    Private Shared Function GetNSoftwareRuntimeLicense() As String
        Dim licName As String = "nSoftwareRuntimeLicense.lic"
        ' Finds the single manifest resource whose name ends with the license file name, in the
        ' assembly of DataAccessLayerBase.SaveResult. Single throws when there are none or
        ' several, and NSoftwareRuntimeLicense catches that.
        licName = GetType(DataAccessLayerBase.SaveResult).Assembly.GetManifestResourceNames().Single(Function(Str) Str.EndsWith(licName))
        Return Strings.ByteArrayToString(ExtractResourceToArray(licName), True)
    End Function

    ''' <summary>
    ''' Must run before an oAuth SMTP configuration is created, because the configuration captures
    ''' this value when it is constructed.
    ''' </summary>
    Public Shared Sub SetXTSSecret(ByVal newXTSSecret As String)
        b_XTSClientSecret = newXTSSecret
    End Sub

    Public Shared Sub SetXTSUpdateMethod(ByVal usingMethod As XTSUpdateConfig)
        XTSUpdateConfigMethod = usingMethod
    End Sub

    Public Shared Sub SetDescribeValueMethod(ByVal usingMethod As DescribeValueDelegate)
        DescribeValueMethod = usingMethod
    End Sub

    ''' <summary>
    ''' Uses the key set by SetXTSSecret.
    ''' </summary>
    Public Shared Function StoreRefreshToken(ByVal partnerType As String, ByVal resourceName As String, ByVal bearerToken As String,
                                             ByVal refreshToken As String, ByVal expiry As String) As Boolean
        Return StoreRefreshToken(partnerType, b_XTSClientSecret, resourceName, bearerToken, refreshToken, expiry)
    End Function

    Public Shared Function StoreRefreshToken(ByVal partnerType As String, ByVal xtsClientSecret As String, ByVal resourceName As String,
                                             ByVal bearerToken As String, ByVal refreshToken As String, ByVal expiry As String) As Boolean
        ' The plain layout is "bearer,refresh,expiryZ"; for bearer "0", refresh "r1" and an empty
        ' expiry it is "0,r1,Z".
        Dim authData As String = String.Format("{0},{1},{2}Z", bearerToken, refreshToken, expiry)
        Dim useLocalFile As Boolean = XTSUpdateConfigMethod Is Nothing
        Dim stored As Boolean
        Dim infoMsg As String

        If String.IsNullOrEmpty(xtsClientSecret) Then
            infoMsg = "StoreRefreshToken() requires key"
            TraceWrite(infoMsg)
            Throw New ApplicationException(infoMsg)
        End If
        If String.IsNullOrEmpty(refreshToken) Then
            infoMsg = "StoreRefreshToken requires refreshToken "
            TraceWrite(infoMsg)
            Throw New ArgumentException(infoMsg)
        End If
        ' The "@" prefix marks encrypted data; GetRefreshToken checks for it before decrypting
        ' with the same key.
        authData = String.Format("@{0}", Strings.Encrypt(authData, xtsClientSecret))
        Dim entryName As String = GetAuthDataConfigEntryName(resourceName)
        ' Without an update delegate, the data goes to a file under the local application data
        ' folder.
        If useLocalFile Then
            Dim localFn As String = GetLocalSecretFileSpec(entryName)
            Strings.StrToFile(authData, localFn)
            infoMsg = String.Format("{0} AuthData written to {1}; ", partnerType, resourceName)
        ElseIf XTSUpdateConfigMethod(partnerType, entryName, authData) Then
            infoMsg = String.Format("{0} AuthData stored for {1}; ", partnerType, resourceName)
            stored = True
        Else
            infoMsg = String.Format("Failed to persist AuthData for {0}; ", resourceName)
        End If
        TraceWrite(infoMsg)
        ' Returns True only when the delegate reports success; writing the local file still
        ' returns False.
        Return stored
    End Function

    Public Shared Function GetRefreshToken(ByVal resourceName As String, ByRef bearerToken As String,
                                           ByRef refreshToken As String, ByRef expiry As String) As Boolean
        Return GetRefreshToken(resourceName, b_XTSClientSecret, bearerToken, refreshToken, expiry)
    End Function

    Public Shared Function GetRefreshToken(ByVal resourceName As String, ByVal XTSClientSecret As String, ByRef bearerToken As String,
                                           ByRef refreshToken As String, ByRef expiry As String) As Boolean
        ' Reading depends on DescribeValueMethod while storing depends on XTSUpdateConfigMethod;
        ' each falls back to the local file on its own.
        Dim useLocalFile As Boolean = DescribeValueMethod Is Nothing
        Dim authData As String
        Dim entryName As String = GetAuthDataConfigEntryName(resourceName)

        ' The outputs are cleared first, so a False result never leaves the caller's earlier
        ' values in place.
        bearerToken = ""
        refreshToken = ""
        expiry = ""
        If String.IsNullOrEmpty(XTSClientSecret) Then
            Dim errMsg As String = "StoreRefreshToken() requires key"
            TraceWrite(errMsg)
            Throw New ApplicationException(errMsg)
        End If

        Dim authParts As String()
        Dim haveToken As Boolean
        If useLocalFile Then
            Dim localFn As String = GetLocalSecretFileSpec(entryName)
            If Not File.Exists(localFn) Then
                TraceWrite("GetRefreshToken() could not find local storage")
                Return False
            End If
            authData = Strings.FileToStr(localFn)
        Else
            ' Reads the value named entryName from the "xtsCFG" source, with an empty default.
            authData = DescribeValueMethod("xtsCFG", entryName, Nothing, "")
        End If

        If authData.StartsWith("@") Then
            authData = Strings.Decrypt(authData.Substring(1), XTSClientSecret)
        End If
        authParts = authData.Split(New String() {","}, StringSplitOptions.None)
        If authParts.Length > 0 Then
            bearerToken = authParts(0)
            If authParts.Length > 1 Then
                refreshToken = authParts(1)
                ' An expiry of one character is ignored: "0,r1,Z" gives bearer "0", refresh "r1"
                ' and an empty expiry, because "Z" alone has length 1.
                If authParts.Length > 2 AndAlso Not String.IsNullOrEmpty(authParts(2)) AndAlso authParts(2).Length > 1 Then
                    expiry = authParts(2)
                End If
            End If
        End If
        ' Success means a refresh token was found; a bearer token alone does not count.
        haveToken = Not String.IsNullOrEmpty(refreshToken)
        TraceWrite(String.Format("GetRefreshToken({0}) {1}", resourceName, haveToken))
        Return haveToken
    End Function

    ''' <summary>
    ''' Example: "EML" gives "EML.oAuthData".
    ''' </summary>
    Public Shared Function GetAuthDataConfigEntryName(ByVal resourceName As String) As String
        Return String.Format("{0}.oAuthData", resourceName)
    End Function

    Private Shared Function GetLocalSecretFileSpec(ByVal fnPart As String) As String
        Dim appPath As String = GetLocalApplicationPath()
        ' Dots become dashes, so "EML.oAuthData" is stored as EML-oAuthData.txt.
        fnPart = fnPart.Replace(".", "-") & ".txt"
        Return Path.Combine(appPath, fnPart)
    End Function

    ''' <summary>
    ''' Returns the per-user local application data folder plus a vendor folder and the product
    ''' name, creating each missing level; the assembly name is used when ProductName is empty.
    ''' </summary>
    Public Shared Function GetLocalApplicationPath() As String
        Dim appPath As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        Dim productName As String = Application.ProductName
        If String.IsNullOrEmpty(productName) Then
            productName = Assembly.GetExecutingAssembly().GetName().Name
        End If
        For Each pathPart As String In New String() {"Bradenex", productName}
            appPath = Path.Combine(appPath, pathPart)
            If Not Directory.Exists(appPath) Then
                Directory.CreateDirectory(appPath)
            End If
        Next
        Return appPath
    End Function

    ''' <summary>
    ''' The Object fields are converted with CStr; LoadSMTPConfiguration may have replaced them with
    ''' values from configuration.
    ''' </summary>
    Public Shared Function GetMail365ServerAuthURL() As String
        Return CStr(b_Mail365ServerAuthURL)
    End Function

    Public Shared Function GetMail365ServerTokenURL() As String
        Return CStr(b_Mail365ServerTokenURL)
    End Function

    Public Shared Function GetMail365PopScope() As String
        Return CStr(b_Mail365PopAuthorizationScope)
    End Function
#End Region

#Region "Nested types"
    ''' <summary>
    ''' Event data for MailSent: the time the send started, the message, the trace text, and the
    ''' server and account used.
    ''' </summary>
    Public Class MailSentEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' Time the send began, not the time it finished.
        ''' </summary>
        Public ReadOnly SentAt As DateTime
        Public ReadOnly SentViaServer As String
        Public ReadOnly SentViaUID As String
        Public ReadOnly MsgObject As MailMessage
        Public ReadOnly InfoText As String

        Public Sub New(ByVal _sentAt As DateTime, ByVal mm As MailMessage, ByVal info As String, ByVal serverName As String, ByVal UID As String)
            SentAt = _sentAt
            MsgObject = mm
            InfoText = info
            SentViaServer = serverName
            SentViaUID = UID
        End Sub
    End Class

    ''' <summary>
    ''' Public view of one command's usage; the statistics methods create instances as
    ''' AnyCommandStatsInternal.
    ''' </summary>
    Public Class AnyCommandStats
        Public Command As String
        Public UseCount As Integer
        ''' <summary>
        ''' Excluded from JSON; Tot_Sec and AverageMs carry the same information in serializable
        ''' form.
        ''' </summary>
        <ScriptIgnore>
        Public TotalTime As TimeSpan

        Public Sub New()
            UseCount = 0
        End Sub

        Public ReadOnly Property Tot_Sec() As Double
            Get
                Return TotalTime.TotalSeconds
            End Get
        End Property

        Public ReadOnly Property AverageMs() As Double
            Get
                ' With no uses this is 0/0 in Double arithmetic, which gives NaN instead of
                ' throwing.
                Return TotalTime.TotalMilliseconds / UseCount
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Adds the counting methods and the interest test, with the class visible only inside its
    ''' assembly.
    ''' </summary>
    Friend Class AnyCommandStatsInternal
        Inherits AnyCommandStats

        ''' <summary>
        ''' The thresholds are Shared, so the last GETCommandStatisticSummary call sets them for
        ''' every command set.
        ''' </summary>
        Private Shared InterestingUsageCountThreshold As Integer = 20
        Private Shared InterestingRunTimeThreshold As Integer = 50

        Public Sub AddInstance(ByVal thisTS As TimeSpan)
            AddInstance(1, thisTS)
        End Sub

        ''' <summary>
        ''' Counts and times only ever accumulate; nothing here resets them.
        ''' </summary>
        Public Sub AddInstance(ByVal xCount As Integer, ByVal thisTS As TimeSpan)
            UseCount += xCount
            TotalTime = TotalTime.Add(thisTS)
        End Sub

        Public Sub New(ByVal theCmdText As String)
            Command = theCmdText
        End Sub

        Friend Shared Sub SetThresholds(ByVal xCnt As Integer, ByVal AvgMs As Double)
            ' The usage threshold is capped at 50 and the time threshold at 2000 ms, so averages
            ' above those still leave a fixed bar.
            If xCnt > 50 Then
                xCnt = 50
            End If
            If AvgMs > 2000 Then
                AvgMs = 2000
            End If
            InterestingUsageCountThreshold = xCnt
            InterestingRunTimeThreshold = CInt(AvgMs)
        End Sub

        ''' <summary>
        ''' A command is interesting when any one test passes. With thresholds of 10 and 50 ms, 4
        ''' uses totalling 400 ms fail the count test and the 60-second test but average 100 ms, so
        ''' the command is interesting.
        ''' </summary>
        Public Function IsInteresting() As Boolean
            If UseCount >= InterestingUsageCountThreshold Then
                Return True
            ElseIf TotalTime.TotalSeconds > 60 Then
                Return True
            ElseIf TotalTime.TotalMilliseconds / UseCount >= InterestingRunTimeThreshold Then
                Return True
            Else
                Return False
            End If
        End Function

        Public Overrides Function ToString() As String
            Dim cmdText As String = Command
            ' Long commands are cut to 37 characters plus "...", 40 characters in all.
            If cmdText.Length > 40 Then
                cmdText = cmdText.Substring(0, 37) & "..."
            End If
            ' Placeholder {3} is the per-execution average and {2} the total seconds.
            Return String.Format("{0} - {1} @ {3:F0}ms/ex == {2:F1} tot seconds; ", cmdText, UseCount, TotalTime.TotalSeconds, TotalTime.TotalMilliseconds / UseCount)
        End Function
    End Class

    ''' <summary>
    ''' Carries subject and body to the thread-pool callback, which takes a single Object.
    ''' </summary>
    Private Class AssertionInfoData
        Public aSubject As String
        Public aBody As String

        Public Sub New(ByVal s As String, ByVal b As String)
            aSubject = s
            aBody = b
        End Sub
    End Class

    ''' <summary>
    ''' Describes one sending account. Each instance registers itself when constructed, under its
    ''' lower-cased UID and, if free, its From address, in a shared dictionary that Notify and
    ''' GetSMTPCFGByUID search.
    ''' </summary>
    Public Class SMTPServerCFG
        Private ReadOnly b_mailServer As String = String.Empty
        Private ReadOnly b_mailSMTPUID As String = String.Empty
        ''' <summary>
        ''' Holds either a password or the marker "oAUTH" for token login.
        ''' </summary>
        Private b_mailSMTPPWD As String = String.Empty
        Private b_mailSMTPSSL As Boolean = False
        Private ReadOnly b_MailServerPort As Integer
        Private b_MailFrom As String
        Private b_XTSSecret As String
        ''' <summary>
        ''' Initialized from the shared getters and replaced in the constructor when a client ID or
        ''' secret is passed.
        ''' </summary>
        Private ReadOnly b_Mail365ClientID As String = GetMail365ClientID()
        Private ReadOnly b_Mail365ClientSecret As String = GetMail365ClientSecret()
        ''' <summary>
        ''' Filled ByRef by the refresh-token delegate; an empty value means no token is available
        ''' yet.
        ''' </summary>
        Private b_Mail365RefreshToken As Object = ""
        Private SMTPExceptionCount As Integer = 0
        ''' <summary>
        ''' Set when the server name is empty or after five send exceptions; Notify then refuses to
        ''' use this configuration, and nothing in this class clears it.
        ''' </summary>
        Private SMTPNotAvailable As Boolean = False
        Private SMTPErrorMessage As String = ""
        ''' <summary>
        ''' Last configuration created or looked up; Notify uses it for messages that have no From
        ''' address.
        ''' </summary>
        Private Shared b_LastServer As SMTPServerCFG
        Private ReadOnly GetRefreshTokenMethod As GetRefreshTokenDelegate
        Private ReadOnly StoreNewRefreshToken As StoreNewRefreshTokenDelegate
        ''' <summary>
        ''' Keys are lower-cased account names and From addresses.
        ''' </summary>
        Private Shared ServerCollection As New Dictionary(Of String, SMTPServerCFG)()

        Public ReadOnly Property ServerName() As String
            Get
                Return b_mailServer
            End Get
        End Property

        Public ReadOnly Property UID() As String
            Get
                Return b_mailSMTPUID
            End Get
        End Property

        Friend ReadOnly Property PWD() As String
            Get
                Return b_mailSMTPPWD
            End Get
        End Property

        Public Function IsOAuth() As Boolean
            ' The comparison is case-sensitive, so only the exact marker "oAUTH" selects token
            ' login.
            Return String.Compare(b_mailSMTPPWD, "oAUTH", False) = 0
        End Function

        Public Function HaveRefreshToken() As Boolean
            Return Not String.IsNullOrEmpty(CStr(b_Mail365RefreshToken))
        End Function

        Public Sub SetRefreshToken(ByVal newToken As String)
            b_Mail365RefreshToken = newToken
        End Sub

        ''' <summary>
        ''' Returns True at once when a token is cached; otherwise it asks the delegate once more
        ''' and reports whether a token was obtained.
        ''' </summary>
        Public Function AssureRefreshToken() As Boolean
            If GetRefreshTokenMethod Is Nothing Then
                Throw New ApplicationException(String.Format("SMTPServerCFG({0}) GetRefreshToken() was not provided ", b_mailServer))
            End If
            If Not String.IsNullOrEmpty(CStr(b_Mail365RefreshToken)) Then
                Return True
            End If
            ' The resource name passed is always "EML", so every account shares the stored entry
            ' EML.oAuthData.
            If Not GetRefreshTokenMethod.Invoke("EML", b_XTSSecret, "", b_Mail365RefreshToken, "") Then
                TraceWrite(String.Format("SMTPServerCFG({0}) could not obtain refreshToken, full oAuth required", b_mailServer))
            End If
            Return HaveRefreshToken()
        End Function

        ''' <summary>
        ''' Creates a new helper on each call, carrying the current URLs, the SMTP scope and the
        ''' cached refresh token; WebServerPort 47777 matches Mail365oAuthForPop.
        ''' </summary>
        Public Function GetOAuthHelper() As nsoftware.IPWorks.Oauth
            Return New nsoftware.IPWorks.Oauth() With {
                .GrantType = nsoftware.IPWorks.OauthGrantTypes.ogtAuthorizationCode,
                .ClientId = b_Mail365ClientID,
                .ClientSecret = b_Mail365ClientSecret,
                .ServerAuthURL = GetMail365ServerAuthURL(),
                .ServerTokenURL = GetMail365ServerTokenURL(),
                .AuthorizationScope = CStr(b_Mail365SMTPAuthorizationScope),
                .RuntimeLicense = NSoftwareRuntimeLicense("oAuth"),
                .RefreshToken = CStr(b_Mail365RefreshToken),
                .WebServerPort = 47777}
        End Function

        ''' <summary>
        ''' Gets the authorization string from the helper. If that produced a new refresh token, the
        ''' token is cached and saved through the store delegate with bearer "0" and an empty
        ''' expiry, so the stored text is "0,&lt;token&gt;,Z".
        ''' </summary>
        Public Function Authenticate(ByVal oAuth As nsoftware.IPWorks.Oauth) As String
            Dim priorToken As String = oAuth.RefreshToken
            Dim authString As String = oAuth.GetAuthorization()
            If Not String.IsNullOrEmpty(oAuth.RefreshToken) AndAlso priorToken <> oAuth.RefreshToken Then
                b_Mail365RefreshToken = oAuth.RefreshToken
                StoreNewRefreshToken.Invoke("EML", b_XTSSecret, "EML", "0", CStr(b_Mail365RefreshToken), "")
            End If
            Return authString
        End Function

        Public Function IsSSL() As Boolean
            Return b_mailSMTPSSL
        End Function

        Public Function NotAvailable() As Boolean
            Return SMTPNotAvailable
        End Function

        Public Sub New(ByVal serverName As String, ByVal UID As String, ByVal PWD As String, ByVal port As Integer,
                       ByVal [from] As String, ByVal xtsSecret As String,
                       Optional ByVal getRefreshToken As GetRefreshTokenDelegate = Nothing,
                       Optional ByVal storeNewToken As StoreNewRefreshTokenDelegate = Nothing,
                       Optional ByVal clientID As String = Nothing,
                       Optional ByVal clientSecret As String = Nothing)
            ' Port 995, used for POP3 over TLS, is changed to 587.
            If port = 995 Then
                port = 587
            End If
            ' Lower-casing matches GetSMTPCFGByUID, which lower-cases its lookup key.
            UID = UID.ToLower()
            ' TLS is assumed only on port 587.
            b_mailSMTPSSL = (port = 587)
            b_MailServerPort = port
            b_mailServer = serverName
            b_mailSMTPUID = UID
            b_mailSMTPPWD = PWD
            b_MailFrom = [from].ToLower()
            b_XTSSecret = xtsSecret
            If Not String.IsNullOrEmpty(clientID) Then
                b_Mail365ClientID = clientID
            End If
            If Not String.IsNullOrEmpty(clientSecret) Then
                b_Mail365ClientSecret = clientSecret
            End If
            ' Any construction marks the defaults as loaded, so LoadSMTPConfiguration will not add
            ' a configuration afterwards.
            b_SMTPDefaultsLoaded = True
            ' An empty server name disables the configuration from the start.
            SMTPNotAvailable = String.IsNullOrEmpty(b_mailServer)
            If IsOAuth() Then
                ' For oAuth, the stored refresh token is loaded at once into
                ' b_Mail365RefreshToken. An oAuth configuration therefore needs a getRefreshToken
                ' delegate, and with Sys.GetRefreshToken a non-empty key, or the delegate throws.
                getRefreshToken.Invoke("EML", b_XTSSecret, "", b_Mail365RefreshToken, "")
            End If
            GetRefreshTokenMethod = getRefreshToken
            StoreNewRefreshToken = storeNewToken
            If b_mailSMTPSSL Then
                TraceWrite(String.Format("SMTP{0} to[{1}:{2}] as [{3}] {4} {5}",
                                         IIf(b_mailSMTPSSL, "S", ""),
                                         b_mailServer,
                                         b_MailServerPort,
                                         b_mailSMTPUID,
                                         IIf(IsOAuth(), "oAuth", ""),
                                         IIf(IsOAuth() AndAlso Not String.IsNullOrEmpty(CStr(b_Mail365RefreshToken)), " + RT", "")))
            End If
            b_LastServer = Me
            ' Dictionary.Add throws ArgumentException when the UID is already registered;
            ' SetSMTPConfiguration checks for that first, but direct construction does not.
            ServerCollection.Add(UID, Me)
            ' Notify looks the configuration up by the message's From address, so it is
            ' registered under that address too (unless another account holds it).
            If Not ServerCollection.ContainsKey(b_MailFrom) Then
                ServerCollection.Add(b_MailFrom, Me)
            End If
        End Sub

        ''' <summary>
        ''' After the fifth exception the configuration is disabled for the rest of the process; the
        ''' last message is kept for LastSMTPExceptionMessage.
        ''' </summary>
        Public Sub SMTPExceptionEncountered(ByVal failMsg As String)
            SMTPExceptionCount += 1
            If SMTPExceptionCount >= 5 Then
                SMTPNotAvailable = True
            End If
            SMTPErrorMessage = failMsg
        End Sub

        Public Function LastSMTPExceptionMessage() As String
            Return SMTPErrorMessage
        End Function

        ''' <summary>
        ''' Creates a new client on each call, and Notify disposes it after sending; EnableSsl is
        ''' set only for port 587 configurations.
        ''' </summary>
        Public Function GetClient() As SmtpClient
            Dim client As New SmtpClient(b_mailServer, b_MailServerPort)
            If b_mailSMTPSSL Then
                client.EnableSsl = Not (b_MailServerPort = 25)
            End If
            client.UseDefaultCredentials = False
            ' Always sends explicit credentials built from the stored UID and password.
            client.Credentials = New NetworkCredential(b_mailSMTPUID, b_mailSMTPPWD)
            Return client
        End Function

        Public Function GetFromAddress() As MailAddress
            Return New MailAddress(b_MailFrom)
        End Function

        Friend Function GetCurrentRefreshToken() As String
            Return CStr(b_Mail365RefreshToken)
        End Function

        ''' <summary>
        ''' Looks up an account or From address, ignoring case. The first lookup on an empty
        ''' collection loads the configuration from settings, and a hit also becomes the last-used
        ''' server.
        ''' </summary>
        Public Shared Function GetSMTPCFGByUID(ByVal UID As String) As SMTPServerCFG
            UID = UID.ToLower()
            SyncLock ServerCollection
                If ServerCollection.Count = 0 Then
                    LoadSMTPConfiguration()
                End If
                If ServerCollection.ContainsKey(UID) Then
                    b_LastServer = ServerCollection(UID)
                    Return b_LastServer
                End If
                TraceWrite(String.Format("GetSMTPCFGByUID() could not find {0}, SMTP collection: {1}", UID, ServerCollection.Count))
            End SyncLock
            Return Nothing
        End Function

        ''' <summary>
        ''' Loads the configuration from settings when nothing has been created or looked up yet.
        ''' </summary>
        Public Shared Function GetLastSMTP() As SMTPServerCFG
            If b_LastServer Is Nothing AndAlso ServerCollection.Count = 0 Then
                LoadSMTPConfiguration()
            End If
            Return b_LastServer
        End Function

        Public Shared Function GetMail365ClientID() As String
            Return "YOUR_MAIL365_CLIENT_ID"
        End Function

        Public Shared Function GetMail365ClientSecret() As String
            Return "YOUR_MAIL365_CLIENT_SECRET"
        End Function

        ''' <summary>
        ''' Returns "" when no configuration matches UID or no token can be obtained.
        ''' </summary>
        Public Shared Function GetRefreshTokenFor(ByVal UID As String) As String
            Dim refreshToken As String = ""
            Dim smtpCfg As SMTPServerCFG = GetSMTPCFGByUID(UID)
            If smtpCfg IsNot Nothing AndAlso smtpCfg.AssureRefreshToken() Then
                refreshToken = smtpCfg.GetCurrentRefreshToken()
            End If
            Return refreshToken
        End Function

        ''' <summary>
        ''' Signatures used by SMTPServerCFG to read and store the refresh token; Sys's
        ''' GetRefreshToken and StoreRefreshToken match them.
        ''' </summary>
        Public Delegate Function GetRefreshTokenDelegate(ByVal resourceName As String, ByVal xtsSecret As String, ByRef bearerToken As String, ByRef refreshToken As String, ByRef expiry As String) As Boolean
        Public Delegate Function StoreNewRefreshTokenDelegate(ByVal partnerType As String, ByVal xtsSecret As String, ByVal resourceName As String, ByVal bearerToken As String, ByVal refreshToken As String, ByVal expiry As String) As Boolean
    End Class

    ''' <summary>
    ''' Looks up one raw application setting by name; Nothing means the setting is not there.
    ''' </summary>
    Public Delegate Function AppSettingHandler(ByVal itemName As String) As String
    ''' <summary>
    ''' GetRefreshToken calls it as DescribeValueMethod("xtsCFG", entryName, Nothing, "").
    ''' </summary>
    Public Delegate Function DescribeValueDelegate(ByVal dvName As String, ByVal keyValue As String, ByVal dependsOn As String(), ByVal defValue As String) As String
    ''' <summary>
    ''' StoreRefreshToken calls it with the partner type, an entry name such as EML.oAuthData and
    ''' the encrypted data; it returns whether the data was stored.
    ''' </summary>
    Public Delegate Function XTSUpdateConfig(ByVal partnerType As String, ByVal valueName As String, ByVal newValue As String) As Boolean
#End Region

End Class
