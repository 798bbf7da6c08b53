' Deploys application file sets from the install source tree named by the INSTALLCDPATH setting:
' the web application, the Dashboard agent, the ATC service files and the Solomon extension files.
' Each Update routine checks that its source exists, sets the progress meter from a file count,
' copies through cfgSupport, and returns False once any copy fails. UpdatesfPMSFiles first runs a
' scan-only pass with event handlers that cancel every copy and collect obsolete files into
' DeployFileCleanupList, then copies for real and compares the deployed version before and after.
' When the version thresholds are met it re-signs the ClickOnce manifests with MAGE. All progress
' and errors are reported through the shared events rather than return values.
Imports System.Collections.Specialized
Imports Bradenex.Configuration
Imports Bradenex.SWSClient
Imports Bradenex.CodeSign
Imports Bradenex.Licensing
Imports System.DirectoryServices
Imports System.Security.Cryptography
Imports System.Web
Imports System.Text.RegularExpressions
Imports System.Drawing.Printing
Imports System.Security.Principal
Imports UtilityToolkit
Imports Bradenex.ApplyPackageSupport


Partial Public Class cfgLogic

  ''' <summary>
  ''' Callers learn about progress and problems only through these shared events, so a host that
  ''' does not subscribe sees nothing; SetRangeMeter is raised with the expected file count before
  ''' each bulk copy.
  ''' </summary>
  Public Shared Event Status As StatusEventHandler
  Public Shared Event Assert As AssertEventHandler
  Public Shared Event Fatal As FatalEventHandler
  Public Shared Event LogMsg As LogMsgEventHandler
  Public Shared Event SetRangeMeter As SetRangeMeterEventHandler


  ''' <summary>
  ''' Set before the SWS call is tried, so at most one deployment notice is attempted per process,
  ''' even when that attempt fails.
  ''' </summary>
  Private Shared SentSiteDeployedInfo As Boolean

  ''' <summary>
  ''' When True, obsolete files found during deployment are only counted in a log warning instead of
  ''' being shown in the removal dialog.
  ''' </summary>
  Public Shared ExcludeWindowsUI As Boolean


  ''' <summary>
  ''' Matched as case-insensitive substrings anywhere in the path, so a name such as "x.logger" also
  ''' matches ".log".
  ''' </summary>
  Private Shared ReadOnly IgnoreDeployedFileOrphans() As String = {"_config", "_licenses", "App_Data", "aspnet_client", "Application Files", "web.config", "app_offline.htm", ".log"}

  ''' <summary>
  ''' A path that matches an ignore entry is still treated as an orphan if it also contains one of
  ''' these, e.g. "App_Data\old.bak".
  ''' </summary>
  Private Shared ReadOnly ProcessDeployedFileOrphans() As String = {".tmp", ".bak"}

  ''' <summary>
  ''' Forces UpdateSFATCFiles to stop and restart the ATC service even when the service was not
  ''' running.
  ''' </summary>
  Public Shared RestartsfATCService As Boolean

  ''' <summary>
  ''' Holds the version last deployed by UpdatesfPMSFiles; it is updated only when the read-back
  ''' looks like a dotted version number.
  ''' </summary>
  Public Shared LocalVersionNow As String

  ''' <summary>
  ''' Created fresh on each UpdatesfPMSFiles run, filled by DeployedFileOrphaned during the scan
  ''' pass, then handed to frmRemoveFile.
  ''' </summary>
  Private Shared DeployFileCleanupList As System.Collections.Specialized.StringCollection
  ''' <summary>
  ''' Used as the certificate file in the MAGE sign step of SignAppManifest.
  ''' </summary>
  Private Shared ManifestCertificateFN As String


  Public Shared Property ConfigSupport As cfgSupport

  ''' <summary>
  ''' Supplies the FileCleanupGroup table that CleanupFiles looks up by group ID.
  ''' </summary>
  Public Shared Property controlData As ConfigControl

  ''' <summary>
  ''' Exactly one sfDash* folder must exist under the published Application Files folder, and it
  ''' must contain sfDash.exe.deploy. Every *.deploy file is then copied with the suffix stripped,
  ''' e.g. sfDash.exe.deploy becomes targetPath\sfDash.exe.
  ''' </summary>
  Public Shared Function UpdatesLocalDashboardFiles(targetPath As String) As Boolean
    Dim chkPath, fn, targetFN As String
    Dim copyErrorCount As Integer
    Dim result As Boolean
    Dim fileCnt As Integer

    chkPath = GetCfgItemValue("INSTALLCDPATH")
    chkPath = Strings.AddBS(chkPath) & "sfPMS\dashboard\app.publish\Application Files\"

    Dim allPaths() As String
    allPaths = System.IO.Directory.GetDirectories(chkPath, "sfDash*", System.IO.SearchOption.TopDirectoryOnly)
    If allPaths.Count = 0 Then
      RaiseEvent Assert("Could not find source Dashboard Agent deployment folder in " & chkPath)
      Return False
    ElseIf allPaths.Count > 1 Then
      RaiseEvent Assert("Too many Dashboard Agent deployment folders in " & chkPath)
      Return False
    End If

    chkPath = Strings.AddBS(allPaths(0))  ' should be only one in the array
    If Not System.IO.File.Exists(chkPath & "sfDash.exe.deploy") Then
      RaiseEvent Status("Source Dashboard agent files not found in " & chkPath)
      Return False
    End If

    result = True
      RaiseEvent Status("Preparing to copy Dashboard Agent files")

      Dim allFiles() As String = System.IO.Directory.GetFiles(chkPath, "*.deploy")
      fileCnt = allFiles.Count
      ' Refreshes the shared CopyPDBFiles flag from configuration, defaulting to True, before any
      ' copy happens.
      CopyPDBFiles = ConfigSupport.GetCfgItemValue("CopyPDBFiles", True)

      RaiseEvent SetRangeMeter(fileCnt)
      copyErrorCount = 0
      targetPath = Strings.AddBS(targetPath)
      For Each fn In allFiles
        ' Replace strips ".deploy" wherever it appears in the file name, not only at the end.
        targetFN = targetPath & Strings.JustFName(fn).Replace(".deploy", "")
        Try
          cfgSupport.CopyIfNewer(fn, targetFN)
        Catch ex As Exception
          copyErrorCount = copyErrorCount + 1
          ' Only the first failure raises an Assert, so a run of failures does not flood the user;
          ' the total is reported after the loop.
          If copyErrorCount = 1 Then RaiseEvent Assert("Problem copying " & targetFN)
          cfgSupport.CopyIfNewer(fn, targetFN & ".deploy")  ' not a fan of making the error state the expected conditon, so we try again with the .deploy suffix
        End Try
      Next

      If copyErrorCount > 0 Then
        RaiseEvent Assert("Failed to copy " & copyErrorCount.ToString & " files, see log")
        result = False
      End If

    RaiseEvent Status("Dashboard Agent files copied")
    Return result


  End Function

  ''' <summary>
  ''' The order matters: check the marker file and .NET 4.5, record the running version, scan for
  ''' orphans, pre-clean, copy, read the version again, notify SWS, copy config and licence
  ''' resources, sign manifests, then run the cleanup group a second time. It returns False on scan
  ''' or copy errors, but later steps still run.
  ''' </summary>
  Public Shared Function UpdatesfPMSFiles() As Boolean
    Dim chkPath As String
    Dim ctr As Integer
    Dim copyErrorCount As Integer
    Dim result As Boolean

    chkPath = GetCfgItemValue("INSTALLCDPATH")
    chkPath = Strings.AddBS(chkPath) & "sfpms\"

    If Not System.IO.File.Exists(chkPath & "folderPop.aspx") Then
      RaiseEvent Status("Source files not found at " & chkPath)
      Return False
    End If

    result = True
    RaiseEvent Status("Preparing to copy application files")

    Dim targetPath As String = GetAppRoot()

    If Not CheckDotNetVersions.HasDotNetVersion(CheckDotNetVersions.NETFW.FW45) Then
      RaiseEvent Status("Microsoft .NET v4.5 is required!")
      RaiseEvent Assert("The version of SFPMS you are about to publish requires Microsoft .NET v4.5 -- cannot continue!")
      Return False
    End If

    Dim targetVersion As String
    ' Read before copying so it can be compared with the version after the copy to decide whether
    ' to notify SWS.
    targetVersion = GetDeployedSFPMSVersion()

    DeployFileCleanupList = New System.Collections.Specialized.StringCollection()
    ' The scan pass walks from the app root towards the source with CheckForObsolete. The handlers
    ' cancel every file copy and skip folders whose path does not exist, so this pass only gathers
    ' files that have no counterpart in the source.
    AddHandler Bradenex.Configuration.cfgSupport.BeforeCopyFile, AddressOf DeployedFileOrphaned
    AddHandler Bradenex.Configuration.cfgSupport.BeforeDirProcess, AddressOf DeployedFileOrphanedFolder
    copyErrorCount = cfgSupport.NestedFileCopy(GetAppRoot(), chkPath, cfgSupport.FileCopyOptions.CheckForObsolete)
    If copyErrorCount > 0 Then
      RaiseEvent Assert("Failed to scan " & copyErrorCount.ToString & " files, see log")
      result = False
    End If
        RemoveHandler Bradenex.Configuration.cfgSupport.BeforeDirProcess, AddressOf DeployedFileOrphanedFolder
    RemoveHandler Bradenex.Configuration.cfgSupport.BeforeCopyFile, AddressOf DeployedFileOrphaned

        If DeployFileCleanupList.Count > 0 Then
            If Not ExcludeWindowsUI Then
                Dim fRemoveFile As New frmRemoveFile(DeployFileCleanupList)
                fRemoveFile.ShowDialog()
            Else
                RaiseEvent LogMsg(String.Format("WARNING: {0} obsolete files found; publish with ICTool soon!", DeployFileCleanupList.Count))
            End If
        End If

    ' Clearing these ClickOnce folders first means only the newly copied version folders remain,
    ' which GetDeployedVersion needs later when it looks for exactly one folder.
    RemoveAllFilesBelow(GetAppRoot() & "dashboard\app.publish\Application Files", False)  ' pre-cleanse before copying live data
    RemoveAllFilesBelow(GetAppRoot() & "cabs\sfLink\Application Files", False)  ' pre-cleanse before copying live data

    If ConfigSupport.GetCfgItemValue("CleanIISTempFiles", False) Then CleanupASPNetTempFiles()

    ' Since this file may presently be locked by the CreateSymbolFiles.exe file, we remove it prior to copy.
    ' We could be tricky about under the covers and recreate it, and thus "replace" it in actual fact during
    ' the ensuing copy, however we are choosing to have the Deploy script re-run CreateSymbolFiles.exe on
    ' our behalf upon completion.
    CleanupFiles("sfPMSRoot", chkPath)

    CopyPDBFiles = ConfigSupport.GetCfgItemValue("CopyPDBFiles", True)

    ctr = cfgSupport.NestedFileCount(chkPath)

    RaiseEvent SetRangeMeter(ctr)

    ' BeforeSFPMSCopy is attached only for the real copy, and the handler is removed right after
    ' it.
    AddHandler Bradenex.Configuration.cfgSupport.BeforeCopyFile, AddressOf BeforeSFPMSCopy
    copyErrorCount = cfgSupport.NestedFileCopy(chkPath, GetAppRoot())
    RemoveHandler Bradenex.Configuration.cfgSupport.BeforeCopyFile, AddressOf BeforeSFPMSCopy

    If copyErrorCount > 0 Then
      RaiseEvent Assert("Failed to copy " & copyErrorCount.ToString & " files, see log")
      result = False
    End If

    RaiseEvent Status("Application files copied")


    Dim previousVersion As String
    previousVersion = targetVersion
    targetVersion = GetDeployedSFPMSVersion()

    RaiseEvent LogMsg(String.Format("Just deployed version {0} to replace currently running version {1}", targetVersion, previousVersion))

    ' A version read back as "n/a" contains no dot, so it falls through to the warning branch and
    ' LocalVersionNow is left unchanged.
    If targetVersion.IndexOf(".") > 0 Then  ' make sure it looks like a version # at all (may be "n/a" for error)
      If LocalVersionNow Is Nothing OrElse Not LocalVersionNow = targetVersion Then
        LocalVersionNow = targetVersion
      End If

      ' Notification is sent only when the version changed and no notice has yet been attempted in
      ' this process; otherwise the skip and its reason are logged.
      If targetVersion <> previousVersion AndAlso Not SentSiteDeployedInfo Then

        ' Notify SWS that we just updated this site to a new version
        Try
          SentSiteDeployedInfo = True
          ' The proxy is taken from configuration only if none is set yet, so a proxy assigned
          ' earlier is kept.
          If SWSClient.Proxy Is Nothing Then SWSClient.Proxy = GetCfgItemValue("Proxy")
          SWSClient.SiteDeployed(GetCfgItemValue("SiteID"), GetCfgItemValue("HOSTNAME") & "/" & GetCfgItemValue("sfPMSAppRoot"), targetVersion)
          RaiseEvent LogMsg(String.Format("SWS Notification: deployed version {0} ", targetVersion))
        Catch ex As Exception
          UtilityToolkit.Sys.AssertionReport("SWS Notification of deployed version failed", ex.ToString)
          RaiseEvent LogMsg("<!> SWS Notification of deployed version failed, " & ex.Message)
        End Try
      Else
        RaiseEvent LogMsg(String.Format("SWS Notification skipped: published {0}, running {1}, already sent: {2}", targetVersion, previousVersion, SentSiteDeployedInfo))
      End If
    Else
      RaiseEvent LogMsg("* Warning: GetDeployedSFPMSVersion() failed to return a version " & targetVersion)

    End If


    Dim srcFN, targetFN As String

    ' A machine-specific SiteConfig.xml (one found under data\<machine name>\) overwrites the
    ' deployed copy when newer. The generic copy is only installed when none exists, so local
    ' edits survive.
    srcFN = GetInstallCDResource("SiteConfig.xml")
    targetFN = GetAppRoot() & "_config\SiteConfig.XML"
    If IsResourceCustom(srcFN) Then
      CopyIfNewer(srcFN, targetFN)
    Else
      CopyIfMissing(srcFN, targetFN) 'update only if not there
    End If


    CopyIfNewer(GetInstallCDResource("dictionary.txt"), GetAppRoot() & "_config\dictionary.txt")

    CopyIfMissing(GetInstallCDResourcePath() & "sfPMS.lic", GetAppRoot() & "_licenses\sfPMS.lic")

    ' A licence named after this machine, e.g. sfPMS_HOST01.lic, is deployed only when the install
    ' source provides one.
    Dim licFileName As String = "sfPMS_" & Environment.MachineName & ".lic"
    Dim deployLicFileName = GetInstallCDResource(licFileName)

    If System.IO.File.Exists(deployLicFileName) Then
      CopyIfNewer(deployLicFileName, GetAppRoot() & "_licenses\" & licFileName)
    End If

    ' sfDash is always signed as x86. sfLink switches to msil only when the 2021.0.0.0 comparison
    ' also reports BaseIsNewer.
    Dim signingPlatform As String = "x86"


        ' Signing happens only when CompareFileVersionStrings reports BaseIsNewer for the deployed
        ' version against 3.0.0.0. Inside that, the 2021.0.0.0 test controls sfDash signing and
        ' the 2019.0.0.0 test controls sfLink signing.
        If UtilityToolkit.Sys.CompareFileVersionStrings(targetVersion, "3.0.0.0") = Sys.CompareFileVersionResult.BaseIsNewer Then

            If UtilityToolkit.Sys.CompareFileVersionStrings(targetVersion, "2021.0.0.0") = Sys.CompareFileVersionResult.BaseIsNewer Then
                ' sign the existing Dashboard deployment files
                SignAppManifest(GetAppRoot() & "dashboard\app.publish\sfDash.application", "sfDash", signingPlatform)
            End If

            If UtilityToolkit.Sys.CompareFileVersionStrings(targetVersion, "2019.0.0.0") = Sys.CompareFileVersionResult.BaseIsNewer Then
                If UtilityToolkit.Sys.CompareFileVersionStrings(targetVersion, "2021.0.0.0") = Sys.CompareFileVersionResult.BaseIsNewer Then
                    signingPlatform = "msil"
                End If
                SignAppManifest(GetAppRoot() & "cabs\sflink\sfLink.application", "sfLink", signingPlatform)
            End If

        End If

        ' The same cleanup group is applied to the deployed root, this time after the copy.
        CleanupFiles("sfPMSRoot", GetAppRoot)

    Return result

  End Function

  ''' <summary>
  ''' Runs the cleanup for both the 64-bit and 32-bit framework folders, whichever one the process
  ''' runs under, and returns a summary string instead of raising a status event.
  ''' </summary>
  Public Shared Function CleanupASPNetTempFiles() As String

    Dim aspNetTempPath As String
    Dim fileCnt As Integer = 0

    aspNetTempPath = System.Runtime.InteropServices.RuntimeEnvironment.GetRuntimeDirectory & "Temporary ASP.NET Files\"
    ' Turns the runtime path into a template. Framework64 is replaced before Framework so that
    ' "...\Framework64\<ver>\" becomes "...\$FW$\<ver>\" and not "...\$FW$64\<ver>\".
    aspNetTempPath = aspNetTempPath.Replace("Framework64", "$FW$").Replace("Framework", "$FW$")

    For Each td In {"Framework64", "Framework"}
      RaiseEvent LogMsg("Cleaning: " & aspNetTempPath.Replace("$FW$", td))
      fileCnt += RemoveAllFilesBelow(aspNetTempPath.Replace("$FW$", td), True)
    Next

    ' The message shows "Framework*" because the count combines both folders.
    Return (String.Format("Removed {0} files under {1}", fileCnt, aspNetTempPath.Replace("$FW$", "Framework*")))
  End Function

  ''' <summary>
  ''' Wraps cfgSupport.CopyIfMissing so that each outcome is written to the log.
  ''' </summary>
  Public Shared Sub CopyIfMissing(ByVal fromFn As String, ByVal toFN As String)
    If cfgSupport.CopyIfMissing(fromFn, toFN) Then
      RaiseEvent LogMsg("Added " & toFN)
    Else
      RaiseEvent LogMsg("Already exists: " & toFN)
    End If
  End Sub

  ''' <summary>
  ''' Wraps cfgSupport.CopyIfNewer and logs whether the target was replaced or left alone.
  ''' </summary>
  Public Shared Sub CopyIfNewer(fromFn As String, toFN As String)
    If cfgSupport.CopyIfNewer(fromFn, toFN) Then
      RaiseEvent LogMsg("Updated " & toFN)
    Else
      RaiseEvent LogMsg(String.Format("FYI: No need to update {0} from {1}", toFN, fromFn))
    End If
  End Sub

  ''' <summary>
  ''' True when the path contains \data\&lt;machine name&gt;\ in any case, past the first two
  ''' characters. For example, "D:\data\HOST01\SiteConfig.xml" on HOST01 matches at index 2.
  ''' </summary>
  Public Shared Function IsResourceCustom(resourceFN As String) As Boolean
    Return resourceFN.IndexOf("\data\" & Environment.MachineName & "\", StringComparison.CurrentCultureIgnoreCase) > 1
  End Function

  ''' <summary>
  ''' Any failure, including a missing DLL or absent version info, yields "n/a". Callers detect this
  ''' through the missing dot and do not catch an exception.
  ''' </summary>
  Public Shared Function GetDeployedSFPMSVersion() As String
    Dim result As String = String.Empty
    Try
      Dim FN As String
      FN = "bin\sfpms.dll"

      ' Pending finalizers, UI messages and a gen-0 collection are processed before the file's
      ' version info is read.
      System.GC.WaitForPendingFinalizers()
      System.Windows.Forms.Application.DoEvents()
      System.GC.Collect(0, GCCollectionMode.Forced)
      Dim myFileVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(GetAppRoot() & FN)
      result = myFileVersionInfo.FileVersion.ToString
    Catch ex As Exception
      result = "n/a"
    End Try
    Return result
  End Function

  ''' <summary>
  ''' Works the same way as GetDeployedSFPMSVersion but reads UtilityToolkit.dll, and returns "n/a"
  ''' on any failure.
  ''' </summary>
  Public Shared Function GetDeployedUtilityToolkitVersion() As String
    Dim result As String = String.Empty
    Try
      Dim FN As String
      FN = "bin\UtilityToolkit.dll"

      System.GC.WaitForPendingFinalizers()
      System.Windows.Forms.Application.DoEvents()
      System.GC.Collect(0, GCCollectionMode.Forced)
      Dim myFileVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(GetAppRoot() & FN)
      result = myFileVersionInfo.FileVersion.ToString
    Catch ex As Exception
      result = "n/a"
    End Try
    Return result
  End Function


  ''' <summary>
  ''' BeforeDirProcess handler for the orphan scan: it cancels processing of any folder whose path,
  ''' with a separator added, does not exist as a directory.
  ''' </summary>
  Private Shared Sub DeployedFileOrphanedFolder(sender As System.Object, e As Bradenex.Configuration.ProcessDirectoryEventArgs)
    Dim fN As String

    fN = Strings.AddBS(e.FileName)
    e.Cancel = Not System.IO.Directory.Exists(fN)

  End Sub

  ''' <summary>
  ''' Returns True when the path contains an ignore pattern and none of the process patterns. For
  ''' example, "web.config" is skipped, but "web.config.bak" is not.
  ''' </summary>
  Private Shared Function SkipThisFile(fileName As String) As Boolean

    For Each E In IgnoreDeployedFileOrphans
      If fileName.IndexOf(E, StringComparison.CurrentCultureIgnoreCase) >= 0 Then
        For Each NE In ProcessDeployedFileOrphans
          If fileName.IndexOf(NE, StringComparison.CurrentCultureIgnoreCase) >= 0 Then Return False
        Next
        Return True
      End If
    Next
    Return False
  End Function

  ''' <summary>
  ''' BeforeCopyFile handler for the scan pass. It always cancels the copy, so the scan never copies
  ''' anything. Each path is then skipped, deleted at once if it ends in "gz", or queued for the
  ''' removal dialog.
  ''' </summary>
  Private Shared Sub DeployedFileOrphaned(sender As System.Object, e As Bradenex.Configuration.CopyFileEventArgs)
    e.Cancel = True


    Try
      If SkipThisFile(e.FileName) Then
        Return
      End If

      RaiseEvent LogMsg("Removing " & e.FileName)
      ' won't cascade for long-name gz files - handle those in this exception manner
      If e.FileName.EndsWith("gz") Then
        ' Read-only is cleared first because the delete would otherwise fail for such files.
        If Sys.BitsSet(System.IO.File.GetAttributes(e.FileName), System.IO.FileAttributes.ReadOnly) Then System.IO.File.SetAttributes(e.FileName, System.IO.FileAttributes.Normal)
        System.IO.File.Delete(e.FileName)
      Else
        DeployFileCleanupList.Add(e.FileName)
      End If

    Catch ex As Exception
      RaiseEvent LogMsg(ex.ToString)
    End Try
  End Sub

  ''' <summary>
  ''' ByRef: an empty targetPath is replaced with the Solomon root, and the caller sees the change.
  ''' It returns False only when EnableDynamicsSL is turned off (it defaults to True). A failure to
  ''' create the folder is reported but still returns True.
  ''' </summary>
  Private Shared Function AssureSFTargetFolder(ByRef targetPath As String) As Boolean

    If targetPath.Length = 0 Then targetPath = GetSolomonRoot()

    If Not ConfigSupport.GetCfgItemValue("EnableDynamicsSL", True) Then Return False

    If Not System.IO.Directory.Exists(targetPath & "SF") Then
      Try
        System.IO.Directory.CreateDirectory(targetPath & "SF")
      Catch ex As Exception
        RaiseEvent LogMsg("Verifying " & targetPath & "SF - " & ex.Message)
        RaiseEvent Assert("ABORTED: Unable to create SF target folder for Dynamics SL extensions - review the location and access rights")
      End Try
    End If

    Return True

  End Function

  ''' <summary>
  ''' The source folder must exist and be non-empty. Files are copied into the root chosen by
  ''' AssureSFTargetFolder, and the meter is set before that check.
  ''' </summary>
  Public Shared Function UpdateSolomonFiles() As Boolean
    Dim SolomonPath As String
    Dim fileCnt As Integer
    Dim copyErrorCount As Integer
    Dim result As Boolean
    Dim targetPath As String

    SolomonPath = GetCfgItemValue("INSTALLCDPATH")
    SolomonPath = Strings.AddBS(SolomonPath) & "Solomon\"

    If Not System.IO.Directory.Exists(SolomonPath) Then
      RaiseEvent Status("Source files not found at " & SolomonPath)
      Return False
    End If

    If System.IO.Directory.GetFileSystemEntries(SolomonPath).Length = 0 Then
      RaiseEvent Status("Source files not found at " & SolomonPath)
      Return False
    End If

    result = True
    targetPath = String.Empty
    RaiseEvent Status("Preparing to copy application files")

    fileCnt = cfgSupport.NestedFileCount(SolomonPath)

    RaiseEvent SetRangeMeter(fileCnt)

    ' targetPath starts empty, so this call fills it with the Solomon root before the copy.
    If Not AssureSFTargetFolder(targetPath) Then Return False

    copyErrorCount = cfgSupport.NestedFileCopy(SolomonPath, targetPath)

    If copyErrorCount > 0 Then
      RaiseEvent Assert("Microsoft Dynamics SL: Failed to copy " & copyErrorCount.ToString & " files, see log")
      result = False
    Else
      RaiseEvent Status("Microsoft Dynamics SL Application files copied")
    End If
    Return result

  End Function

  ''' <summary>
  ''' Adds a trailing separator so callers can append folder names such as "SF" directly.
  ''' </summary>
  Public Shared Function GetSolomonRoot() As String
    Return Strings.AddBS(ConfigSupport.GetCfgItemValue("SOLBASEPATH"))
  End Function


  ''' <summary>
  ''' The ATCHOST setting must be non-empty. The service is stopped only if it is running or
  ''' RestartsfATCService is set. StopProcess must succeed before any file is copied. The service is
  ''' restarted only when it was stopped here and suppressRestart is False.
  ''' </summary>
  Public Shared Function UpdateSFATCFiles(suppressRestart As Boolean) As Boolean
    Dim srcPath As String
    Dim fileCnt As Integer
    Dim copyErrorCount As Integer
    Dim result As Boolean
    Dim targetPath, ac_Name As String
    Dim loadTasks As Boolean = False
    Dim sResult As Boolean

    If GetCfgItemValue("ATCHOST") = "" Then
      RaiseEvent Status("The ATC server name has not been specified")
      Return False
    End If

    result = True
    ac_Name = GetCfgItemValue("ATCServiceName")

    loadTasks = ((GetServiceStatus(ac_Name, GetCfgItemValue("ATCHOST")) = ServiceProcess.ServiceControllerStatus.Running)) OrElse RestartsfATCService
    ' ATCCONFIGPATH may contain configuration placeholders, so it is expanded with
    ' SubstituteCfgVals before being used as the copy target.
    targetPath = Strings.AddBS(ConfigSupport.SubstituteCfgVals(ConfigSupport.GetCfgItemValue("ATCCONFIGPATH")))

    If loadTasks Then
      sResult = StopService(ac_Name, GetCfgItemValue("ATCHOST"))
    End If

    System.Windows.Forms.Application.DoEvents()

    If Not StopProcess(ac_Name, GetCfgItemValue("ATCHOST"), targetPath) Then Return False


    srcPath = GetCfgItemValue("INSTALLCDPATH")
    srcPath = Strings.AddBS(srcPath) & "sfATC\"

    If Not System.IO.Directory.Exists(srcPath) Then
      RaiseEvent Status("Source files not found at " & srcPath)
      Return False
    End If

    If System.IO.Directory.GetFileSystemEntries(srcPath).Length = 0 Then
      RaiseEvent Status("Source files not found at " & srcPath)
      Return False
    End If

    RaiseEvent Status("Preparing to copy application files")

    fileCnt = cfgSupport.NestedFileCount(srcPath)

    RaiseEvent SetRangeMeter(fileCnt)

    copyErrorCount = cfgSupport.NestedFileCopy(srcPath, targetPath)

    If copyErrorCount > 0 Then
      RaiseEvent Assert("Failed to copy " & copyErrorCount.ToString & " files, see log")
      result = False
    End If
    RaiseEvent Status("sfATC Application files copied")

    If loadTasks AndAlso Not suppressRestart Then
      StartService(ac_Name, GetCfgItemValue("ATCHOST"))
    End If

    Return result

  End Function

    ''' <summary>
    ''' Each FileSpec is appended directly to basePath, so basePath must end with a separator. An
    ''' unknown or empty group throws ArgumentException. Errors on single files are logged and the
    ''' loop moves on.
    ''' </summary>
    Public Shared Sub CleanupFiles(groupID As String, basePath As String)
        Dim FN As String = String.Empty

        Dim fcg As ConfigControl.FileCleanupGroupRow
        fcg = controlData.FileCleanupGroup.FindByGroupID(groupID)

        If fcg Is Nothing Then Throw New ArgumentException("File cleanup group is not defined - " & groupID)
        If fcg.GetChildRows("FileCleanupList").Length = 0 Then Throw New ArgumentException("File cleanup group is empty  - " & groupID)

        For Each fRow As ConfigControl.FileCleanupRow In fcg.GetChildRows("FileCleanupList")
            Try
                FN = basePath & fRow.FileSpec
                If System.IO.File.Exists(FN) Then
                    ' Attributes are reset to Normal so that read-only files can be deleted.
                    System.IO.File.SetAttributes(FN, System.IO.FileAttributes.Normal)
                    System.IO.File.Delete(FN)
                    RaiseEvent LogMsg("Removed " & FN)

                End If
            Catch ex As Exception
                RaiseEvent LogMsg("*** Error trying to remove " & FN & " - " & ex.Message)
            End Try
        Next

    End Sub

  ''' <summary>
  ''' A previously signed manifest cached for this app is reused if present. Otherwise MAGE updates
  ''' the deployment manifest, then signs it, and the signed result is cached for later runs.
  ''' </summary>
  Private Shared Sub SignAppManifest(mFN As String, appName As String, platform As String)
    Dim mage, pfx, arguments, deployName, deployVersion, manifestToCopyFN, manifestLaunchURL, cachedMFN As String

        cachedMFN = SignedDeploymentApplicationCacheFN(appName)
        If System.IO.File.Exists(cachedMFN) Then
            System.IO.File.Copy(cachedMFN, mFN, True)
            Return
        End If
        ' see if we can shortcut this
        mage = GetInstallCDPath() & "cfgTool\MAGE.EXE"
        If Not System.IO.File.Exists(mage) Then
            MsgBox("MAGE Tool is missing, expected at " & mage, vbOKOnly, "Axillary Tool Missing")
            Return
        End If

        deployName = String.Format("sfPMS Dashboard {0}", GetCfgItemValue("DeploymentName"))
        ' The version comes from the newest versioned folder under the manifest's folder, and
        ' older ones are deleted along the way.
        deployVersion = GetDeployedVersion(mFN)

        If String.Compare(appName, "sfDash", True) = 0 Then
            ' The version's dots become underscores to match the folder name, e.g. 2021.1.0.5
            ' gives sfDash_2021_1_0_5.
            manifestToCopyFN = String.Format("application files\sfDash_{0}\sfdash.exe.manifest", deployVersion.Replace(".", "_"))
            manifestLaunchURL = LaunchURL() & "/dashboard/app.publish/sfdash.application"
        Else
            manifestToCopyFN = String.Format("application files\sfLink_{0}\sflink.exe.manifest", deployVersion.Replace(".", "_"))
            manifestLaunchURL = LaunchURL() & "/cabs/sflink/sflink.application"
        End If

        arguments = String.Format("-u {5}.Application -N ""{1}"" -p {6} -um t -Version {2} -AppManifest ""{3}"" -pu ""{4}"" ", mFN, deployName, deployVersion, manifestToCopyFN, manifestLaunchURL, appName, platform)
        RunTaskAndWait(mage, arguments, System.IO.Path.GetDirectoryName(mFN))

        pfx = ManifestCertificateFN

        arguments = String.Format("-sign ""{0}.Application"" -CertFile ""{1}"" -ti http://timestamp.digicert.com?alg=sha1", appName, pfx)
        ' A password argument is added only when the certificate file name differs from the one
        ' named here, compared without regard to case.
        If String.Compare(System.IO.Path.GetFileName(pfx), "Bradenex_DeployKey.pfx", True) <> 0 Then arguments = arguments & " -password YOUR_CERT_PASSWORD"

        RunTaskAndWait(mage, arguments, System.IO.Path.GetDirectoryName(mFN))

        System.IO.File.Copy(mFN, cachedMFN, True)

    End Sub

    ''' <summary>
    ''' Expects the manifest's folder to hold exactly one subfolder, which in turn holds the
    ''' versioned folders. Wrong counts are reported, and a fixed default version is returned when a
    ''' level is empty.
    ''' </summary>
    Private Shared Function GetDeployedVersion(fn As String) As String
        Dim zipContents As New DataSet
        Dim target As String
        Dim subFolders() As String = System.IO.Directory.GetDirectories(System.IO.Path.GetDirectoryName(fn))
        If subFolders.Length <> 1 Then
            RaiseEvent Fatal("Wrong number of directories found at " & System.IO.Path.GetDirectoryName(fn) & vbCrLf & vbCrLf & "You must clean up these folders and republish!")
            If subFolders.Length = 0 Then Return "2023.0.0.0"
        End If

        target = subFolders(0)
        subFolders = System.IO.Directory.GetDirectories(target)
        If subFolders.Length <> 1 Then
            RaiseEvent Assert("Wrong number of directories found at " & target)
            If subFolders.Length = 0 Then Return "2023.0.0.0"
        End If

        target = subFolders(0)
        For Each subFolder In subFolders
            ' Folders are compared as strings. Each time a greater name is found, the previous
            ' candidate is deleted, so only the greatest folder remains.
            If subFolder > target Then
                Try
                    RaiseEvent LogMsg(String.Format("Removing {0}", target))
                    System.IO.Directory.Delete(target, True)
                Catch ex As Exception
                    RaiseEvent LogMsg(String.Format("Attempt to remove {0} failed - {1}", target, ex.Message))
                End Try
                target = subFolder
            End If

        Next

        target = System.IO.Path.GetFileName(target)
        ' Drops the 7-character app prefix, e.g. "sfLink_2019_3_0_1" becomes "2019_3_0_1" and then
        ' "2019.3.0.1".
        target = target.Substring(7)
        Return target.Replace("_", ".")
    End Function

    Public Shared Function LaunchURL() As String
    Return String.Format("http{0}://{1}/{2}", IIf(ConfigSupport.GetCfgItemValue("sfPMSUsesSSL", False), "s", String.Empty), GetCfgItemValue("HOSTNAME"), GetCfgItemValue("sfPMSAppRoot"))
  End Function

  Public Shared Function WarmupURL() As String
    Dim result As String
    Dim outputPort As String
    Dim isMemberSite As Boolean = False
    Dim smType As String = GetCfgItemValue("MemberServerType")

    If smType = "FM" Then
      outputPort = GetCfgItemValue("APPPort")
      isMemberSite = True
      result = String.Format("http{0}://{1}{3}/{2}", IIf(outputPort Like "4*", "s", String.Empty), GetCfgItemValue("HostServerName"), GetCfgItemValue("sfPMSAppRoot"), IIf(outputPort <> "443" AndAlso outputPort <> "80", ":" & outputPort, String.Empty))
    Else
      result = LaunchURL()
    End If

    RaiseEvent LogMsg(String.Format("{0}[{1}] Warmup URL - {2}", IIf(isMemberSite, "Member ", "IIS "), smType, result))

    Return result
  End Function


End Class
