' Drives a Windows Forms batch loader. It recognizes text in scanned files with the MODI OCR
' component, splits their pages into documents by separator sheets or by fixed page counts, and
' uploads each document as TIFF images plus compressed OCR text through a web service proxy. On
' load it connects, through a running dashboard link when one answers or else through the saved
' service URL, and it may hand off to an updater. The process menu runs ProcessFiles, which takes
' the root folder and then each active subfolder through ProcessFilesInFolder, ProcessBatch and
' OCRFile. ProcessBatch passes each finished page group to EndDoc, which adds a FileImage row to
' the shared dsPMData dataset and stores the page text in FileContentTextData by DocKey.
' SendBradenexDocument later saves the master and images, then the text, and clears the dataset;
' CleanupList must exist before any document is sent, because sending queues work files into it.
Option Explicit On

Public Class frmMain

#Region "Declarations"

#Region "Data Access Layer declarations"

    ''' <summary>
    ''' Web service proxy used for every lookup, save and upload. LoadConfig rebuilds it on each
    ''' call; if building the proxy throws, the field keeps its previous value, which is Nothing on
    ''' the first load.
    ''' </summary>
    Protected oDAL As Bradenex.DashboardRemoteInterface.WebDataPortal.sfData

#Region "ODI (Office Document Imageing) declarations"

#End Region

    ''' <summary>
    ''' One OCR document object reused for every batch file: OCRFile and ProcessPDF call Create on
    ''' it and ProcessBatch reads its pages, so only one file is open in it at a time. WithEvents is
    ''' what lets OcrProgress receive its progress events.
    ''' </summary>
    Public WithEvents ODIDoc As MODI.Document
    ''' <summary>
    ''' Cleared at the start of each OCRFile attempt and set by OcrProgress once reported progress
    ''' reaches 99.
    ''' </summary>
    Public OcrDone As Boolean
    ''' <summary>
    ''' Time and value of the latest OCR progress event; the stored value lets OcrProgress skip
    ''' progress bar writes when the percentage has not changed.
    ''' </summary>
    Protected LastProgress As Date
    Protected LastProgressValue As Integer

    ''' <summary>
    ''' Process-wide count of TIFF files written by EndDoc across all batches and folders. It names
    ''' each work file and feeds the Files status line.
    ''' </summary>
    Private Shared ImgFileCount As Integer = 0
    ''' <summary>
    ''' Shared caches for DescribeValue and CatalogFolderKey answers, kept for the life of the
    ''' process; no code here removes entries.
    ''' </summary>
    Private Shared DVCache As New System.Collections.Specialized.StringDictionary
    Private Shared CFKeyCache As New Generic.Dictionary(Of String, Guid)
    ''' <summary>
    ''' Log file path. frmMain_Load inserts the terminal server session ID before the dot, so each
    ''' session writes its own file; for example, session 3 gives sfBatchLoad3.log.
    ''' </summary>
    Private Shared LocalLoggingFN As String = "c:\bradenex\sfBatchLoad.log"
    ''' <summary>
    ''' Local logging is on only while this marker file exists. UpdateNeeded also builds its update
    ''' flag file names from this path by swapping the extension.
    ''' </summary>
    Private ReadOnly LocalLoggingFlagFile As String = "c:\bradenex\sfBatchLoad.dev"
    ''' <summary>
    ''' Makes the permit check in ProcessFiles run once per form instance.
    ''' </summary>
    Private CheckedForOCRSavePermit As Boolean = False
    Private UserCanSaveOCRText As Boolean = True

#End Region

#Region "StartupShutdown"

    Private Sub frmMain_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' A session is disconnected only when this tool opened it without a dashboard link; when
        ' RemoteDashboard exists, the session is left alone.
        If (Me.oDAL IsNot Nothing) AndAlso (Me.RemoteDashboard Is Nothing) Then
            frmConfig.DisconnectWS(Me.oDAL)
            Me.LogMsg("Closed web service session")
        End If
    End Sub

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Remoting channel shared by all instances and passed to GetDashboardRemote. RemoteDashboard
    ''' stays Nothing when no dashboard answers, and that selects the standalone paths in
    ''' LoadConfig, FormClosed and UpdateProgramNow.
    ''' </summary>
    Protected Shared RemoteChannel As System.Runtime.Remoting.Channels.IChannel
    Protected RemoteDashboard As Bradenex.DashboardRemoteInterface.IDashboardRemoteInterface

#End Region

#End Region

#Region "Lookups and Progress"

    ''' <summary>
    ''' Returns the service's description of keyValue under resultName, cached in DVCache under a
    ''' key built from those two values only, so dependsOn does not tell cached answers apart. An
    ''' empty or Nothing answer is not cached: defaultValue is returned and the service is asked
    ''' again on the next call. A cache hit is checked before the lock and never waits, while misses
    ''' are serialized because the service call runs inside the lock.
    ''' </summary>
    Friend Function DescribeValue(ByVal resultName As String, ByVal keyValue As String, ByVal dependsOn As String(), ByVal defaultValue As String) As String
        Dim CacheKey As String = String.Format("DV={0};KV={1}", resultName, keyValue)
        If DVCache.ContainsKey(CacheKey) Then
            Return DVCache(CacheKey)
        Else
            SyncLock DVCache
                Dim Result As String = Me.oDAL.DescribeValue(resultName, keyValue, dependsOn)
                If (Result Is Nothing) OrElse (Result.Length = 0) Then
                    Result = defaultValue
                Else
                    DVCache.Add(CacheKey, Result)
                End If
                Return Result
            End SyncLock
        End If
    End Function

    ''' <summary>
    ''' Maps a catalog path to its folder key through the service and caches every answer by exact
    ''' path text, Guid.Empty included. This passes True where ProcessFiles passes False when it
    ''' only checks that a folder exists.
    ''' </summary>
    Friend Function CatalogFolderKey(ByVal path As String) As Guid
        Dim CacheKey As String = path
        If CFKeyCache.ContainsKey(CacheKey) Then
            Return CFKeyCache(CacheKey)
        Else
            SyncLock CFKeyCache
                Dim FolderKey As Guid = Me.oDAL.CatalogFolderKey(path, True)
                CFKeyCache.Add(CacheKey, FolderKey)
                Return FolderKey
            End SyncLock
        End If
    End Function

    ''' <summary>
    ''' Handles progress events from the OCR document. Cancel is never set here, so recognition runs
    ''' to the end, and any progress of 99 or above sets OcrDone.
    ''' </summary>
    Protected Sub OcrProgress(ByVal Progress As Integer, ByRef Cancel As Boolean) Handles ODIDoc.OnOCRProgress
        If LastProgressValue <> Progress Then pbFileWork.Value = Progress
        If Progress >= 99 Then OcrDone = True
        LastProgressValue = Progress
        LastProgress = Now
    End Sub

    ''' <summary>
    ''' Progress callback from the file uploader, where pct is a fraction. Calls from other threads
    ''' are re-sent to the UI thread through Invoke. The fraction is scaled and capped at the bar
    ''' maximum; for example, 0.425 gives CInt(42.5) = 42 under banker's rounding. The bar is
    ''' repainted only when its value changes.
    ''' </summary>
    Protected Sub UploadProgress(ByVal pct As Double)
        If Me.InvokeRequired Then
            Me.Invoke(New Bradenex.DashboardRemoteInterface.FileLoader.ProgressHandler(AddressOf UploadProgress), New Object() {pct})
        Else
            Dim PctValue As Integer = CInt(100 * pct)
            If PctValue > pbFileWork.Maximum Then PctValue = pbFileWork.Maximum
            If pbFileWork.Value <> PctValue Then
                pbFileWork.Value = PctValue
                pbFileWork.Refresh()
            End If
        End If
    End Sub

#End Region

#Region "Events"

#Region "Init Form"

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The OCR component must load first. Without it the form exits before any
            ' configuration is read or any service is contacted.
            Me.ODIDoc = New MODI.DocumentClass()
        Catch ex As Exception
            MsgBox("This utility requires the Office 2007 Microsoft Office Document Imaging tool.  This feature is no longer included with Microsoft Office 2010 (on).  See  http://support.microsoft.com/kb/982760", MsgBoxStyle.OkOnly, "OCR Component Needed")
            Application.Exit()
            Me.Close()
            Exit Sub
        End Try

        Try

#Region "Launching"

            ' Every '.' in the path gets the session ID in front of it, and the default path
            ' contains just one dot.
            LocalLoggingFN = LocalLoggingFN.Replace(".", UtilityToolkit.Sys.TerminalServerSessionID.ToString & ".")
            ' Registered before LoadConfig first touches the dashboard interface library, so
            ' binding problems with that library are routed to AssemblyResolver.
            AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf AssemblyResolver

            Me.grdStatus.Visible = False
            Me.LogMsg(String.Format("{0} loading on {1}", frmAbout.VersionNow, Now.ToLongDateString))

            ' With no saved configuration, the settings dialog is shown and LoadConfig runs again
            ' to read what the dialog saved; Cancel in the dialog requests exit.
            Me.LoadConfig()
            If Me.dsConfig.Config.Count = 0 Then
                Dim CfgFrm As New frmConfig(Me.dsConfig)
                If (CfgFrm.ShowDialog(Me) = Windows.Forms.DialogResult.Cancel) Then
                    Application.Exit()
                End If
                Me.LoadConfig()
            End If

            ' Just after an update launch, signalled by the -UP2DATE flag or a recent marker file,
            ' the current service version is recorded instead of checking again. Otherwise an
            ' available update replaces this run through UpdateProgramNow.
            If HaveUp2DateFlag() Then
                frmConfig.SaveServiceVersion(Me.dsConfig, Me.oDAL.Version())
            ElseIf UpdateNeeded() Then
                UpdateProgramNow()
            End If

            StatusMsg("Ready...")
            ' Starts an empty working dataset: ProcessFiles merges catalog data into it, EndDoc
            ' adds documents and images, and SendBradenexDocument clears them again.
            Me.dsPMData = New Bradenex.DashboardRemoteInterface.WebDataPortal.PMData

#End Region

        Catch ex As Exception
            ' Any startup failure ends the program, but an update check still runs first, and any
            ' error from that check is ignored.
            If MsgBox("Batch loader startup error: " & ex.Message & vbCrLf & "Details?", MsgBoxStyle.YesNo, "Batch Upload Tool") = MsgBoxResult.Yes Then
                MsgBox(ex.ToString)
            End If

            Try
                If UpdateNeeded() Then
                    UpdateProgramNow()
                End If
            Catch ex2 As Exception
            End Try

            Me.Close()
            Application.Exit()
            Exit Sub
        End Try

    End Sub


    Private Sub LoadConfig()
        ' Loads settings from isolated storage, falls back to restoreCfg's files, fills in
        ' defaults and then connects. The service URL comes from the running dashboard when one is
        ' reachable, otherwise from the saved ServiceUrl. The proxy is rebuilt on every call,
        ' including after the settings dialog closes with OK.
        Dim Store As IO.IsolatedStorage.IsolatedStorageFile = IO.IsolatedStorage.IsolatedStorageFile.GetUserStoreForAssembly()

        Dim fs As IO.IsolatedStorage.IsolatedStorageFileStream = Nothing

        ' A new dataset on every call, so rows from an earlier load never mix with the ones read
        ' here.
        Me.dsConfig = New dsBatchLoadConfig()

        Try
            ' A missing file is ignored; other read errors are reported, and execution still goes
            ' on to restoreCfg.
            fs = New IO.IsolatedStorage.IsolatedStorageFileStream(frmConfig.sConfigFn, IO.FileMode.Open, Store)
            dsConfig.ReadXml(fs)
            fs.Close()
            StatusMsg("Configuration loaded ...")
        Catch fnf As IO.FileNotFoundException
            ' ignore
        Catch ex As Exception
            If MsgBox(ex.Message & vbCrLf & "Details?", MsgBoxStyle.YesNo, "Loading Configuration") = MsgBoxResult.Yes Then
                MsgBox(ex.ToString)
            End If
        Finally
            ' On success fs was already closed; closing a FileStream a second time has no effect.
            If fs IsNot Nothing Then
                fs.Close()
            End If
        End Try

        Try
            If dsConfig.Config.Count = 0 Then
                restoreCfg()
            End If
            If dsConfig.Config.Count > 0 Then
                With dsConfig.Config(0)
                    ' Defaults are no local copy and WithoutSep 0, and WithoutSep 0 makes
                    ' SeparatorsRequired demand separator sheets in the root folder.
                    If .IsCopyLocalNull Then .CopyLocal = False
                    If .IsWithoutSepNull Then .WithoutSep = 0
                End With
            End If
        Catch ex2 As Exception
            If MsgBox(ex2.Message & vbCrLf & "Details?", MsgBoxStyle.YesNo, "Restoring Configuration") = MsgBoxResult.Yes Then
                MsgBox(ex2.ToString)
            End If
        End Try

        ' initialize the remote Automation object
        Try
            Me.RemoteDashboard = Bradenex.DashboardRemoteInterface.RemoteChannelLink.GetDashboardRemote(RemoteChannel)
        Catch ex As Exception
            Me.LogMsg("Unable to find dashboard - " & ex.Message)
        End Try

        Dim DAL_URL As String = ""
        If (Me.RemoteDashboard IsNot Nothing) Then
            ' try to get the webservice URL
            Try
                DAL_URL = DirectCast(Me.RemoteDashboard.GetDAL(), System.Web.Services.Protocols.WebClientProtocol).Url()
                DAL_URL = DAL_URL.Substring(DAL_URL.IndexOf("://") + 3)
                DAL_URL = DAL_URL.Substring(0, DAL_URL.LastIndexOf("/"))
            Catch ex As Exception
                Me.LogMsg("Unable to get WSDAL from dashboard - " & ex.Message)
                DAL_URL = ""
            End Try
        End If

        ' Without a URL from the dashboard, the saved config's URL is used, when there is a config.
        If ((DAL_URL.Length = 0) OrElse (Me.RemoteDashboard Is Nothing)) AndAlso (Me.dsConfig.Config.Count > 0) Then
            DAL_URL = Me.dsConfig.Config(0).ServiceUrl
        End If
        ' initialize the direct web services file loader
        Try
            Me.oDAL = Bradenex.DashboardRemoteInterface.RemoteChannelLink.NewDirectWebServiceProxy(DAL_URL)
        Catch ex As Exception
            Me.LogMsg("Unable to connect to WS - " & ex.Message)
        End Try
        ' The title shows the URL that was used, which is empty if neither source provided one.
        Me.Text = "Batch Upload Tool - " & DAL_URL
    End Sub

    ''' <summary>
    ''' Fallback when isolated storage gave no settings. It reads the config file from the local
    ''' application data folder, or from the program folder when that file is absent, and reports
    ''' failures only through Trace.
    ''' </summary>
    Private Sub restoreCfg()
        Try
            Dim AppFolder As String = Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData)
            Dim ConfigFilePath As String = System.IO.Path.Combine(AppFolder, frmConfig.sConfigFn)
            If (IO.File.Exists(ConfigFilePath) = False) Then
                ConfigFilePath = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(Application.ExecutablePath), frmConfig.sConfigFn)
            End If

            dsConfig.ReadXml(ConfigFilePath)
            StatusMsg("Configuration restored ...")
        Catch ex As Exception
            Trace.WriteLine(String.Format("{0}: <!> {1} - {2} ", Now.ToLongTimeString, System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString))
        End Try
    End Sub


    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
        Application.Exit()
    End Sub

    ''' <summary>
    ''' OK reloads settings and reconnects through LoadConfig; Cancel keeps the current proxy and
    ''' settings.
    ''' </summary>
    Private Sub mnuConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConfig.Click
        Dim oFrm As New frmConfig(Me.dsConfig)
        If (oFrm.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then
            LoadConfig()
        Else
            StatusMsg("Ready")
        End If
    End Sub

#End Region

#End Region

#Region "Interactions with users"

    ''' <summary>
    ''' Every status message is also logged. The bars are repainted at once because processing runs
    ''' synchronously on the UI thread from the menu handler.
    ''' </summary>
    Public Sub StatusMsg(ByVal msg As String)
        Me.StatusBar1.Text = msg
        Me.StatusBar1.Refresh()
        Me.ProgressBar1.Refresh()
        Me.pbFileWork.Refresh()
        LogMsg(msg)
    End Sub

    ''' <summary>
    ''' Always writes to Trace. Appending to the per-session log file depends on
    ''' IsLocalLoggingEnabled, which decides once and then caches its answer.
    ''' </summary>
    Public Sub LogMsg(ByVal msg As String)

        Trace.WriteLine(String.Format("{0}: {1} ", Now.ToLongTimeString, msg))
        If IsLocalLoggingEnabled Then
            System.IO.File.AppendAllText(LocalLoggingFN, String.Format("{0}: {1} {2}", Now.ToLongTimeString, msg, vbCrLf))
        End If

    End Sub

#Region "Update Checking and Support"

    ''' <summary>
    ''' With create set, writes the current time to a marker file in local application data and
    ''' returns True. Otherwise it returns True only if that marker was last written less than 3
    ''' minutes ago. Errors are logged and give False. UpdateProgramNow creates the marker and
    ''' HaveUp2DateFlag reads it, so a restart within 3 minutes of launching an update skips the
    ''' update check.
    ''' </summary>
    Private Function UpdateCheckFile(create As Boolean) As Boolean
        Dim AppFolder As String = Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData)
        Dim UpdateLockFn As String = System.IO.Path.Combine(AppFolder, "sfBatchLoaderUpdating.txt")

        If create Then
            Try
                UtilityToolkit.Strings.StrToFile(Now.ToLongTimeString, UpdateLockFn)
                Return True
            Catch ex As Exception
                Me.LogMsg(ex.Message)
            End Try
        ElseIf (System.IO.File.Exists(UpdateLockFn)) Then
            Try
                Dim fi As New System.IO.FileInfo(UpdateLockFn)
                Return (Now.Subtract(fi.LastWriteTime).TotalMinutes < 3)
            Catch ex As Exception
                Me.LogMsg(ex.Message)
            End Try
        End If

        Return False

    End Function

    ''' <summary>
    ''' Queues the full path of each file in the folder that matches the mask, in the order GetFiles
    ''' returns them. A missing or unreadable folder gives an empty queue instead of an error.
    ''' </summary>
    Public Function UpdateFileList(ByVal UpdateSourcePath As String, ByVal fMask As String) As Generic.Queue(Of String)
        Dim fsList As New IO.DirectoryInfo(UpdateSourcePath)
        Dim fiList As IO.FileInfo()
        Try
            fiList = fsList.GetFiles(fMask)
        Catch ex As Exception
            Return New Generic.Queue(Of String)(1)
        End Try

        Dim FileList As New Generic.Queue(Of String)(fiList.Length)
        For Each fi As IO.FileInfo In fiList
            FileList.Enqueue(fi.FullName)
        Next

        Return FileList

    End Function

    ''' <summary>
    ''' Counts the files UpdateFileList would queue, or returns 0 on error; ProcessFiles uses the
    ''' count to size the overall progress bar.
    ''' </summary>
    Public Function CheckFileList(ByVal UpdateSourcePath As String, ByVal fMask As String) As Integer
        Dim fsList As New IO.DirectoryInfo(UpdateSourcePath)
        Dim fiList As IO.FileInfo()
        Try
            fiList = fsList.GetFiles(fMask)
        Catch ex As Exception
            Return 0
        End Try

        Return fiList.Length

    End Function

#End Region

#End Region

#Region "Internals"


    ''' <summary>
    ''' A page counts as having text when its layout reports more than one character; no layout, or
    ''' a COM error while reading it, means no text.
    ''' </summary>
    Private Function TextFoundOnPage(ByVal ODILayout As MODI.Layout, ByVal onPage As Integer) As Boolean
        Try
            If (ODILayout Is Nothing) Then Return False
            Return (ODILayout.NumChars > 1)
        Catch ex As System.Runtime.InteropServices.COMException

        End Try
        Return False
    End Function
    ''' <summary>
    ''' Scans ODIDoc from the last image backwards and returns the 1-based number of the last page
    ''' that has text, or 0 when no page has any. OCRFile uses it to see how far earlier recognition
    ''' got.
    ''' </summary>
    Private Function LastPageWithText(ByVal OCRDoc As MODI.Document) As Integer
        Dim ODILayout As MODI.Layout
        Dim ODIimg As MODI.Image
        For n As Integer = Me.ODIDoc.Images.Count - 1 To 0 Step -1
            ODIimg = Me.ODIDoc.Images(n)
            ODILayout = ODIimg.Layout

            If TextFoundOnPage(ODILayout, n + 1) Then Return n + 1
        Next
        Return 0
    End Function
    ''' <summary>
    ''' Opens fn in ODIDoc and runs OCR on it, retrying by recursion: each failed attempt saves what
    ''' was recognized, closes the file, and calls itself with attempt + 1 and pagesDone set to the
    ''' last page found with text. pagesPer decides whether a failure matters; for 1, 2, or 99 and
    ''' above, the failure is only reported, as the status message says text is not needed for
    ''' separating those files.
    ''' </summary>
    Private Sub OCRFile(ByVal OCRDoc As MODI.Document, ByVal fn As String, ByVal attempt As Integer, ByVal pagesDone As Integer, ByVal pagesPer As Integer)
        Dim lastTextPage As Integer = 0

        Me.ODIDoc.Create(fn)
        OcrDone = False
        Try
            Dim ODIimg As MODI.Image
            If Me.ODIDoc.Images.Count > 0 Then

                ' preflight the file
                lastTextPage = LastPageWithText(OCRDoc)
                ' When the last page already has text, recognition has been done on this file, so
                ' OCR is skipped and the open document returns to ProcessBatch as it is.
                If (lastTextPage >= Me.ODIDoc.Images.Count) Then
                    ' This document already had OCR done on it
                    Exit Sub
                ElseIf (attempt = 1) Then
                    ' flag BPP issue ahead of time
                    Dim LastPage As Integer = Me.ODIDoc.Images.Count - 1
                    ' Only the first 12 pages (indexes 0 to 11) are checked for more than 8 bits
                    ' per pixel, and only on the first attempt. Once the user chooses OK,
                    ' BPPWarningGiven suppresses the question for later files too.
                    If (LastPage > 11) Then LastPage = 11
                    StatusMsg("Prescanning batch for BPP ")
                    For i As Integer = 0 To LastPage
                        ODIimg = Me.ODIDoc.Images(i)
                        If (ODIimg.BitsPerPixel > 8) AndAlso (Not Me.BPPWarningGiven) Then
                            If MsgBox(String.Format("SIZE WARNING: Page {1} in {0} has higher than standard BPP resolution!{2}{2}Recommendation: You should CANCEL and rescan the batch.", fn, i + 1, vbCrLf), MsgBoxStyle.OkCancel, "Batch Image Resolution Warning") = MsgBoxResult.Cancel Then
                                Throw New System.ApplicationException(String.Format("OCR canceled because of BPP > 8 on page {0}", i + 1))
                            Else
                                Me.BPPWarningGiven = True
                            End If
                        End If
                    Next
                End If

                pbFileWork.Maximum = 100
                pbFileWork.Value = 0
                If (attempt > 1) Then
                    ' From the second attempt on, the user is asked on attempts 3, 6, 9 and so on,
                    ' and on any attempt whose preflight finds fewer pages with text than the
                    ' previous attempt reached. Cancel throws an ApplicationException, which the
                    ' handler below deals with.
                    If ((attempt Mod 3) = 0) OrElse (lastTextPage < pagesDone) Then
                        If (MsgBox(String.Format("Microsoft has encountered errors performing OCR around page {1} or {2} of this batch.  A retry is recommended if progress is being made through the pages.", fn, pagesDone, lastTextPage), MsgBoxStyle.RetryCancel, "OCR Problems") = MsgBoxResult.Cancel) Then
                            Throw New System.ApplicationException(String.Format("OCR Failed/canceled after {0} pages and {1} attempts", lastTextPage, attempt))
                        End If
                    End If
                    StatusMsg(String.Format("Recognizing text data, attempt {0}; completed {1} pages", attempt, lastTextPage))
                Else
                    StatusMsg("Recognizing text data")
                End If

                ' Recognition runs in the system default language, with the image orientation and
                ' straightening options turned on.
                Me.ODIDoc.OCR(MODI.MiLANGUAGES.miLANG_SYSDEFAULT, True, True)

            End If
        Catch ex As System.ApplicationException
            ' ApplicationException here comes from a Cancel on one of the prompts above. It is
            ' rethrown to ProcessBatch, which drops the file, unless the page count per document
            ' is 1, 2 or at least 99.
            If UtilityToolkit.General.InList(pagesPer, 1, 2) OrElse (pagesPer >= 99) Then
                StatusMsg(String.Format("OCR did not complete, but is not required for file separation - {0}", fn))
            Else
                Throw ex
            End If
        Catch ex As Exception
            ' Any other error leads to a retry. Once attempt exceeds the page count the error
            ' propagates: a 5-page file gets up to 6 passes, and a failure on the 6th is thrown.
            If (pagesPer >= 99) Then
                StatusMsg(String.Format("OCR did not complete, but is not required for file separation - {0}", fn))
                Exit Sub
            ElseIf (attempt > Me.ODIDoc.Images.Count) Then
                Throw ex
            End If


            ' Saving keeps the pages recognized so far in the file, so LastPageWithText in the
            ' next attempt counts them as progress.
            If (Me.ODIDoc.Dirty) Then
                Me.ODIDoc.Save()
            End If
            Me.ODIDoc.Close(False)

            ' A full collection before the retry lets the wrappers of the closed COM document be
            ' finalized.
            System.GC.Collect()
            OCRFile(OCRDoc, fn, attempt + 1, lastTextPage, pagesPer)
        End Try
    End Sub

    ''' <summary>
    ''' Turns one scanned file into upload documents. After OCR it walks the pages in order,
    ''' recognizes separator sheets and their settings, collects the other pages into a temporary
    ''' OCR document, and hands each finished group with its page text to EndDoc. defaultFolder is
    ''' the subfolder's settings row, or Nothing for the root folder, where Config.WithoutSep
    ''' supplies the page count.
    ''' </summary>
    Private Sub ProcessBatch(ByVal fn As String, ByVal defaultFolder As dsBatchLoadConfig.FolderRow)
        If Not System.IO.File.Exists(fn) Then
            Return
        End If
        Dim OCRDoc As MODI.Document = Nothing
        Dim ODILayout As MODI.Layout, ODIimg As MODI.Image

        Dim ActiveDoc As dsBatchLoadConfig.FolderRow = Nothing
        Dim NewFolder As dsBatchLoadConfig.FolderRow = Nothing

        Dim oMaster As Bradenex.DashboardRemoteInterface.WebDataPortal.PMData.DocMasterDetailRow = Nothing
        Dim DocCount As Integer = 0
        Dim perBatch As Integer = 0, nPage As Integer

        ' perBatch only tells OCRFile whether recognition failures can be ignored; the page
        ' grouping further down uses ActiveDoc.PagesPer.
        If (defaultFolder Is Nothing) Then
            perBatch = Me.dsConfig.Config(0).WithoutSep
        Else
            perBatch = defaultFolder.PagesPer
        End If


        Try
            OCRFile(Me.ODIDoc, fn, 1, 0, perBatch)
        Catch ex As Exception
            If MsgBox(ex.Message & vbCrLf & "Details?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, Nothing) = MsgBoxResult.Yes Then
                MsgBox(ex.ToString)
            End If
            StatusMsg(String.Format("OCR aborted - batch not processed - {0}", fn))
            Exit Sub
        End Try

        ' The work bar is reused: it first completes the OCR display, then counts one step per
        ' page plus one at the end.
        pbFileWork.Value = pbFileWork.Maximum
        pbFileWork.Value = 0
        pbFileWork.Maximum = Me.ODIDoc.Images.Count
        ' This step, together with the increment in ProcessFilesInFolder, gives the two steps per
        ' file that ProcessFiles budgets for.
        ProgressBar1.Increment(1)

        StatusMsg("Processing pages in " & fn)
        Dim WorkStr As String = String.Empty
        For n As Integer = 0 To Me.ODIDoc.Images.Count - 1
            ODIimg = Me.ODIDoc.Images(n)

            ODILayout = ODIimg.Layout

            ' The old thumbnail is disposed only after the picture box holds the new one, so the
            ' box is never left showing a disposed image.
            Dim ThumbImg As stdole.IPictureDisp = ODIimg.Thumbnail(MODI.MiTHUMBNAIL_SIZE.miTHUMB_SIZE_MEDIUM)
            Dim OldThumb As Drawing.Image = Me.pbThumb.Image
            Me.pbThumb.Image = Drawing.Image.FromHbitmap(New IntPtr(ThumbImg.Handle))
            If OldThumb IsNot Nothing Then OldThumb.Dispose()
            Me.pbThumb.Refresh()
            ThumbImg = Nothing

            Dim IsSeparatorSheet As Boolean = False
            If TextFoundOnPage(ODILayout, n + 1) Then
                ' WorkStr collects the text of every page in the current document, each page
                ' followed by CRLF and a form feed. PageStart marks where this page begins so that
                ' a separator page can be cut back out.
                Dim PageStart As Integer = WorkStr.Length
                WorkStr &= ODILayout.Text & vbCrLf & vbFormFeed
                For i As Integer = 0 To ODILayout.Words.Count - 1
                    Dim oWord As MODI.Word = ODILayout.Words(i)
                    Dim Theme As String
                    ' A separator sheet is recognized by three consecutive words, "bradenex scan
                    ' separator", compared without case.
                    If (oWord.Text.ToLower = "bradenex") AndAlso (ODILayout.Words.Count > (i + 2)) AndAlso (ODILayout.Words(i + 1).Text.ToLower = "scan") AndAlso (ODILayout.Words(i + 2).Text.ToLower = "separator") Then
                        IsSeparatorSheet = True
                        ' The new settings row starts from the current folder's settings and is
                        ' then given separator defaults: 999 pages per document, so only the next
                        ' separator or the end of the file closes a document, vendor Varies, and
                        ' the scanned AP type. The words checked below can override these.
                        NewFolder = Me.dsConfig.Folder.NewFolderRow()
                        If defaultFolder IsNot Nothing Then
                            UtilityToolkit.DataAccessLayerBase.CopyMatchingColumns(defaultFolder, NewFolder)
                        End If
                        NewFolder.PagesPer = 999
                        NewFolder.Vendor = "Varies"
                        NewFolder.DocType = "Scanned AP Doc"
                        NewFolder.DocTypeKey = New Guid(frmConfig.APSCAN_DOCTYPE)
                        ' Dropping this page's text from WorkStr keeps the separator sheet's own
                        ' text out of the uploaded text.
                        WorkStr = WorkStr.Substring(0, PageStart)

                    ElseIf (IsSeparatorSheet) AndAlso (oWord.Text.ToLower = "vendor:") Then
                        ' ---- following words give the vendor name
                        NewFolder.Vendor = ODILayout.Words(i + 1).Text
                        ' The first word after 'vendor:' and each following word that begins with
                        ' '#' are passed through ForceRecognizedTextToNumeric and joined without
                        ' spaces; the first following word that does not start with '#' ends the
                        ' vendor name.
                        NewFolder.Vendor = Me.ForceRecognizedTextToNumeric(NewFolder.Vendor)
                        For j As Integer = i + 2 To ODILayout.Words.Count - 1
                            Theme = ODILayout.Words(j).Text
                            If Theme.StartsWith("#") Then
                                NewFolder.Vendor &= ForceRecognizedTextToNumeric(Theme)
                            Else
                                Exit For
                            End If
                        Next

                    ElseIf (IsSeparatorSheet) AndAlso (oWord.Text.ToLower = "content:") Then
                        ' ---- following word gives the content type
                        Theme = ODILayout.Words(i + 1).Text.ToLower()
                        ' Without a folder row the type first falls back to a generic scanned
                        ' type. 'invoice' then sets the AP type, 'timecard' changes only the key,
                        ' and any other word throws out of ProcessBatch.
                        If (defaultFolder Is Nothing) Then
                            NewFolder.DocType = "Scanned Doc"
                            NewFolder.DocTypeKey = New Guid(frmConfig.APSCAN_DOCTYPE)
                        End If
                        If (Theme = "invoice") Then
                            NewFolder.DocType = "Scanned AP Doc"
                            NewFolder.DocTypeKey = New Guid(frmConfig.APSCAN_DOCTYPE)
                        ElseIf (Theme = "timecard") Then
                            NewFolder.DocTypeKey = New Guid("AC1D9DC8-E726-48B7-815C-5321DED2A7C3")
                        Else
                            Throw New System.ApplicationException("Unsupported content: " & Theme)
                        End If

                    ElseIf (IsSeparatorSheet) AndAlso (oWord.Text.ToLower.StartsWith("page")) AndAlso (ODILayout.Words.Count > i + 2) Then
                        ' ---- following word describes pages per document
                        Theme = ODILayout.Words(i + 2).Text.ToLower()
                        ' The count word is the one two places after the word starting with
                        ' 'page'. 'one' to 'five' give 1 to 5, and any other word throws out of
                        ' ProcessBatch.
                        NewFolder.PagesPer = 999
                        If (Theme = "one") Then
                            NewFolder.PagesPer = 1
                        ElseIf (Theme = "two") Then
                            NewFolder.PagesPer = 2
                        ElseIf (Theme = "three") Then
                            NewFolder.PagesPer = 3
                        ElseIf (Theme = "four") Then
                            NewFolder.PagesPer = 4
                        ElseIf (Theme = "five") Then
                            NewFolder.PagesPer = 5
                        Else
                            Throw New System.ApplicationException("Unsupported pages per: " & Theme)
                        End If

                    ElseIf (Not IsSeparatorSheet) AndAlso (oWord.LineId > 10) Then ' corner of page
                        ' we have header info, but not a separator...rest of the work happens outside this loop
                        Exit For
                    End If
                Next
            End If
            ' CancelDueToError is checked once per page, and when it is set the whole program
            ' closes.
            If CancelDueToError Then
                Me.Close()
                Application.Exit()
                Exit Sub
            End If

            ' Reached only while no document is active, which means on the file's first page when
            ' that page is not a separator. Either a settings row is built from the folder
            ' settings, or, when separators are required, the file is rejected and counted as an
            ' image format error.
            If (ActiveDoc Is Nothing) AndAlso (Not IsSeparatorSheet) Then
                If Not SeparatorsRequired(defaultFolder) Then
                    NewFolder = Me.dsConfig.Folder.NewFolderRow()
                    If defaultFolder IsNot Nothing Then
                        UtilityToolkit.DataAccessLayerBase.CopyMatchingColumns(defaultFolder, NewFolder)
                    Else
                        ' PagesPer -1 is replaced just below by Config.WithoutSep, as is any
                        ' negative count copied from a folder row.
                        NewFolder.PagesPer = -1
                        NewFolder.DocType = "Scanned Invoices"
                        NewFolder.DocTypeKey = New Guid(frmConfig.APSCAN_DOCTYPE)
                    End If
                    If (NewFolder.PagesPer < 0) Then
                        NewFolder.PagesPer = Me.dsConfig.Config(0).WithoutSep
                    End If
                    If (NewFolder.IsVendorNull) OrElse (NewFolder.Vendor.Length = 0) Then NewFolder.Vendor = "Varies"
                    ActiveDoc = NewFolder
                    NewFolder = Nothing
                Else
                    LogMsg("A seperator sheet was expected, but not found - rejecting this file")
                    SetStatusCount("E", 1)
                    Me.ODIDoc.Close(False)
                    Exit Sub
                End If
            End If

            ' Separator sheets are never uploaded. Every other page is appended to OCRDoc, which
            ' is created empty on first use and again after each EndDoc.
            If Not IsSeparatorSheet Then
                If (OCRDoc Is Nothing) Then
                    OCRDoc = New MODI.DocumentClass
                    OCRDoc.Create("")
                End If
                OCRDoc.Images.Add(ODIimg, Nothing)
            End If

            ' Closes the current document when it reaches PagesPer pages, when a separator starts
            ' a new one, or on the file's last page. With PagesPer 2 and five plain pages,
            ' documents close at pages 2, 4 and 5. With 999 and a separator on page 4, pages 1 to
            ' 3 close at the separator and pages 5 onward close at the end.
            If (OCRDoc IsNot Nothing) AndAlso (ActiveDoc IsNot Nothing) AndAlso _
                (OCRDoc.Images.Count >= ActiveDoc.PagesPer OrElse IsSeparatorSheet OrElse n = (Me.ODIDoc.Images.Count - 1)) Then

                ' capture and strip export text
                nPage = EndDoc(OCRDoc, DocCount, fn, ActiveDoc, oMaster, WorkStr)
                WorkStr = String.Empty
                ' After a 0 result the collected pages are dropped, and the next page starts a new
                ' document.
                If (nPage = 0) AndAlso (OCRDoc IsNot Nothing) Then
                    OCRDoc.Close(False)
                    OCRDoc = Nothing
                End If
                If nPage < 0 Then
                    SetStatusCount("P", 1)
                    StatusMsg("Skipping " & fn & " -- first image key alread in catalog ")
                    Exit Sub
                End If
            End If

            ' The separator's settings apply to the pages that follow it, replacing the previous
            ' document settings.
            If IsSeparatorSheet Then
                ActiveDoc = NewFolder
                NewFolder = Nothing
            End If
            pbFileWork.Increment(1)

        Next n
        ODILayout = Nothing
        ODIimg = Nothing
        ' Saving writes the recognized text back into the source file before it is closed;
        ' ProcessFilesInFolder has already been set up to delete that file during cleanup.
        If Me.ODIDoc.Dirty Then Me.ODIDoc.Save()
        pbFileWork.Increment(1)
        Me.ODIDoc.Close(False)
        System.GC.Collect()

    End Sub

    ''' <summary>
    ''' Separators are required when the page count per document is 0: WithoutSep for the root
    ''' folder, or PagesPer for a folder row.
    ''' </summary>
    Private Function SeparatorsRequired(ByVal workFolder As dsBatchLoadConfig.FolderRow) As Boolean
        If workFolder Is Nothing Then
            Return (Me.dsConfig.Config(0).WithoutSep = 0)
        Else
            Return (workFolder.PagesPer = 0)
        End If
    End Function

    Private Function ForceRecognizedTextToNumeric(ByVal theText As String) As String
        Dim lead As String = UtilityToolkit.Strings.GetToken(theText, "#")
        theText = theText.ToUpper.Replace("O", "0")
        theText = theText.ToUpper.Replace("L", "1")
        theText = theText.ToUpper.Replace("I", "1")
        theText = theText.ToUpper.Replace("Z", "2")
        theText = theText.ToUpper.Replace("S", "5")
        Return lead & theText
    End Function

    ''' <summary>
    ''' Returns a work subfolder under the TEMP variable's path, or under the system temp path. If
    ''' that path does not exist, a message is shown and the program's startup folder is used
    ''' instead; the subfolder is created when missing.
    ''' </summary>
    Private Function WorkFilePath(Optional ByVal addFolderName As String = "sfBatchloadWork") As String
        Dim tmp As String = If(Environment.GetEnvironmentVariable("temp"), IO.Path.GetTempPath())
        If Not System.IO.Directory.Exists(tmp) Then
            MsgBox("NOTE: Your system's temporary/work path is improperly configured: " & tmp)
            tmp = ""
        End If
        If tmp = "" Then
            tmp = Application.StartupPath
        End If
        tmp = UtilityToolkit.Strings.AddBS(tmp) & addFolderName
        If Not System.IO.Directory.Exists(tmp) Then
            System.IO.Directory.CreateDirectory(tmp)
        End If
        Return tmp
    End Function

    ''' <summary>
    ''' Saves theDoc as a highly compressed TIFF in the work folder, makes sure the web service
    ''' session is live, finds or creates the single document master for this type in dsPMData, and
    ''' adds a FileImage row with the TIFF bytes, catalog folder, vendor and keywords. Returns 1 on
    ''' success and 0 when the session, master or type check fails; in that case theDoc is left open
    ''' for the caller to close.
    ''' </summary>
    Private Function EndDoc(ByRef theDoc As MODI.Document, ByRef DocCount As Integer, ByVal fn As String, _
                    ByVal ofolder As dsBatchLoadConfig.FolderRow, _
                    ByVal oMaster As Bradenex.DashboardRemoteInterface.WebDataPortal.PMData.DocMasterDetailRow, ByVal pageText As String) As Integer
        DocCount = Me.dsPMData.FileImage.Count + 1
        ' The process-wide counter names the TIFF, so the 7th becomes Doc007.tif and the 1234th
        ' Doc1234.tif, and names never repeat within the shared work folder during a run.
        ImgFileCount += 1
        Dim workfn As String = WorkFilePath()
        Dim TIFFn As String = String.Format("{0}\Doc{1:D3}.tif", workfn, ImgFileCount)
        theDoc.SaveAs(TIFFn, MODI.MiFILE_FORMAT.miFILE_FORMAT_TIFF, MODI.MiCOMP_LEVEL.miCOMP_LEVEL_HIGH)
        ' Reauthentication is tried once; if it fails, the document is skipped and counted as a
        ' connectivity error.
        If Bradenex.DashboardRemoteInterface.RemoteChannelLink.VerifyDirectWebService(Me.oDAL) <> Bradenex.DashboardRemoteInterface.RemoteChannelLink.RemoteState.OK Then
            StatusMsg("Reauthenticating to web service")
            If Not frmConfig.ReAuthenticateWS(Me.oDAL) Then
                MsgBox("Unable to reconnect with your site -- upload will be canceled")
                SetStatusCount("Z", 1)
                StatusMsg("Skipping " & fn & " -- lost connection ")
                Return 0
            Else
                StatusMsg("Reconnected...")
            End If
        End If
        ' All images in one send share one master. If a master of a different type is already in
        ' dsPMData, this image is skipped and counted under Other Document Types until that master
        ' is sent and cleared.
        Dim rowCount As Integer = UtilityToolkit.DataAccessLayerBase.LookupIndexByValue(Me.dsPMData, "DocMasterDetail", "DocTypeKey", ofolder.DocTypeKey)
        If rowCount < 0 Then
            ' make new document (guaranteed for the first folder; only if not already uploaded)
            If (Me.dsPMData.DocMasterDetail.Count > 0) Then
                SetStatusCount("T", 1)
                StatusMsg("Skipping " & fn & " -- does not match current document type ")
                Return 0
            End If

            ' An empty DocType is filled from the service's description of the type key, and stays
            ' empty if the lookup returns nothing.
            If ofolder.IsDocTypeNull OrElse ofolder.DocType.Length = 0 Then ofolder.DocType = Me.DescribeValue("DocType", ofolder.DocTypeKey.ToString, Nothing, String.Empty)
            StatusMsg("Creating document for " & ofolder.DocType)
            Me.grdStatus.CaptionText = ofolder.DocType
            Try
                Me.oDAL.NewDocMaster(Me.dsPMData, ofolder.DocTypeKey.ToString)
                If Me.dsPMData.DocMasterDetail.Count() = 0 Then
                    MsgBox("Unable to create the Bradenex Document - verify you have adequate access")
                    SetStatusCount("C", 1)
                    StatusMsg("Unable to create Bradenex Document")
                    Return 0
                End If
            Catch ex As Exception
                Me.LogMsg("Unable to create the Bradenex Document - " & ex.Message)
                Me.LogMsg(Me.oDAL.Url.ToString())
                Me.LogMsg(ex.ToString)
                MsgBox(String.Format("Unable to create the Bradenex Document on {0} - {1}", Me.oDAL.Url.ToString(), ex.Message))
                Return 0
            End Try
            With Me.dsPMData.DocMasterDetail(0)
                .Title = ofolder.DocType
            End With
            ' Routing is applied for a named route, or for AUTO only when exactly one route row
            ' exists after the master is created. The first route row is then marked with status
            ' A, so at least one route row is expected to exist here.
            If (Not ofolder.IsRouteNameNull) AndAlso (ofolder.RouteName.Length > 0) AndAlso ((ofolder.RouteName <> "AUTO") OrElse (Me.dsPMData.DocRoute.Count = 1)) Then
                Me.oDAL.DocRouting(Me.dsPMData, ofolder.RouteName)
            End If
            Me.dsPMData.DocRoute(0).Status = "A"
            rowCount = 0
        End If
        oMaster = Me.dsPMData.DocMasterDetail(rowCount)
        Dim biImage As Byte() = FileToByteArray(TIFFn)

        Dim oFileVerRow As Bradenex.DashboardRemoteInterface.WebDataPortal.PMData.FileImageRow = Me.dsPMData.FileImage.NewFileImageRow
        UtilityToolkit.DataAccessLayerBase.DefaultColumnValues(oFileVerRow, Me.dsPMData.FileImage)
        With oFileVerRow
            .binData = biImage
            ' A catalog path shorter than two characters leaves ContainerKey at its default.
            If (Not ofolder.IsCatalogPathNull) AndAlso (ofolder.CatalogPath.Length > 1) Then
                .ContainerKey = CatalogFolderKey(ofolder.CatalogPath)
            End If
            .DocKey = Guid.NewGuid
            ' Page text is kept apart from the row, keyed by DocKey. It is uploaded only after
            ' SaveDocMaster succeeds, in SendBradenexDocument.
            FileContentTextData.Add(.DocKey, pageText)
            .Cataloged = Now
            .CatType = oMaster.DocTypeKey
            .FileType = "TIF"
            ' FileName holds the full work path for now; SendBradenexDocument queues that path for
            ' deletion and shortens the name to its stem before saving.
            .FileName = TIFFn
            .RevID = 1
            .FromUser = Me.dsPMData.CurrentUser(0).UserKey
            .keyword = String.Format("scan; vendor={0}", ofolder.Vendor)
            ' A non-empty vendor lookup result must be a Guid string, because it is parsed into
            ' SourceContact.
            Dim VendorKey As String = Me.DescribeValue("VendorContact", ofolder.Vendor, Nothing, String.Empty)
            If (VendorKey IsNot Nothing) AndAlso (VendorKey <> "") Then
                .SourceContact = New Guid(VendorKey)
            End If
            .DocMasterKey = oMaster.DocMasterKey
            If (theDoc.Images.Count > 1) Then
                .AttachNote = "pages=" & theDoc.Images.Count.ToString
            End If
        End With
        StatusMsg("Processing... ")
        LogMsg(String.Format("EndDoc: TIF {0} added, size={1:F1}K", ImgFileCount, biImage.Length / 1024))

        ' The row is added only after every column is set. With RouteEach, each scanned document
        ' is sent as soon as it is built instead of with the rest at the end of the folder.
        Me.dsPMData.FileImage.AddFileImageRow(oFileVerRow)
        theDoc.Close(False)
        theDoc = Nothing
        If Not ofolder.IsRouteEachNull AndAlso ofolder.RouteEach Then
            SendBradenexDocument()
        End If

        Return 1
    End Function
    ''' <summary>
    ''' Reads the whole file into a new array sized from its length, with ReadWrite sharing so
    ''' another open handle on the file does not block the read; the size must fit in an Integer.
    ''' </summary>
    Public Shared Function FileToByteArray(ByVal fn As String) As Byte()
        Dim fs As New IO.FileStream(fn, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
        Dim byteArray(CInt(fs.Length) - 1) As Byte
        fs.Read(byteArray, 0, CInt(fs.Length))
        fs.Close()
        Return byteArray
    End Function

    ''' <summary>
    ''' Asks the service to load files matching the content hash into dsPMData.FileList and reports
    ''' whether any rows came back.
    ''' </summary>
    Private Function IsFileAlreadyCataloged(ByVal sHash As String) As Boolean
        oDAL.GetFileListByHash(Me.dsPMData, sHash)
        If Me.dsPMData.FileList.Count > 0 Then Return True
        Return False
    End Function


    ''' <summary>
    ''' Copies values from XML table cells into the keyword text of a FileImage row. Cells are
    ''' numbered from 0 within each group that shares the same node before their grandparent.
    ''' Positions 0 to 3 become InvoiceNum, InvoiceRef, InvoiceAmount and InvoiceDate entries, each
    ''' kept or replaced through BestValue, and later positions are appended with a space.
    ''' </summary>
    Private Sub GetDataElements(ByVal oDataList As System.Xml.XmlNodeList, ByVal oFileVersionRow As Bradenex.DashboardRemoteInterface.WebDataPortal.PMData.FileImageRow)
        Dim AnchorRow As System.Xml.XmlNode = Nothing, idxItem As Integer = 0
        With oFileVersionRow
            If .IskeywordNull Then .keyword = ""
            If .IsSourceDocNoNull Then .SourceDocNo = ""
            If .IsProjectNull Then .Project = ""
        End With
        For idxX As Integer = 0 To oDataList.Count - 1

            Dim cellOfInterest As System.Xml.XmlNode = oDataList.Item(idxX)
            ' A new anchor node restarts the numbering. Blank cells still use up a position
            ' because the increment is outside the length check; for example, cells 'A12', '' and
            ' '99.50' under one anchor set InvoiceNum and InvoiceAmount and leave InvoiceRef
            ' unchanged.
            If (AnchorRow Is Nothing) OrElse (cellOfInterest.ParentNode.ParentNode.PreviousSibling IsNot AnchorRow) Then
                AnchorRow = cellOfInterest.ParentNode.ParentNode.PreviousSibling
                idxItem = 0
            End If

            Dim CellValue As String = cellOfInterest.InnerText.Trim()
            If CellValue.Length > 0 Then
                Dim CurValue As String
                Select Case idxItem
                    Case 0
                        CurValue = GetValueItem(oFileVersionRow.keyword, "InvoiceNum=")
                        CellValue = BestValue(CurValue, CellValue)
                        oFileVersionRow.keyword = SetValueItem(oFileVersionRow.keyword, "InvoiceNum=", CellValue)
                    Case 1
                        CurValue = GetValueItem(oFileVersionRow.keyword, "InvoiceRef=")
                        CellValue = BestValue(CurValue, CellValue)
                        oFileVersionRow.keyword = SetValueItem(oFileVersionRow.keyword, "InvoiceRef=", CellValue)
                    Case 2
                        CurValue = GetValueItem(oFileVersionRow.keyword, "InvoiceAmount=")
                        CellValue = BestValue(CurValue, CellValue, "N")
                        oFileVersionRow.keyword = SetValueItem(oFileVersionRow.keyword, "InvoiceAmount=", CellValue)
                    Case 3
                        CurValue = GetValueItem(oFileVersionRow.keyword, "InvoiceDate=")
                        CellValue = BestValue(CurValue, CellValue, "D")
                        oFileVersionRow.keyword = SetValueItem(oFileVersionRow.keyword, "InvoiceDate=", CellValue)
                    Case Else
                        oFileVersionRow.keyword &= " " & CellValue
                End Select
            End If
            idxItem += 1
        Next
    End Sub

    ''' <summary>
    ''' Chooses between the stored value and a new candidate. The candidate wins when the stored
    ''' value is blank, one character long, or has more '~' parts. When both are longer than one
    ''' character, it also wins when the stored value fails the N or D type check and the candidate
    ''' passes, or when the stored value has more commas, dots, quotes or allowed-excess slashes.
    ''' For type C, stored '12,345' against '12345' returns '12345'.
    ''' </summary>
    Private Function BestValue(ByVal sCurrent As String, ByVal sPossible As String, Optional ByVal sType As String = "C") As String
        If sCurrent.Trim = "" Then Return sPossible
        If sCurrent.Length = 1 OrElse sCurrent.Split("~"c).Length > sPossible.Split("~"c).Length Then
            Return sPossible
        End If
        If sCurrent.Length > 1 AndAlso sPossible.Length > 1 Then
            If sType = "N" AndAlso Not IsNumeric(sCurrent) AndAlso IsNumeric(sPossible) Then Return sPossible
            If sType = "D" AndAlso Not IsDate(sCurrent) AndAlso IsDate(sPossible) Then Return sPossible
            If sCurrent.Split(","c).Length > sPossible.Split(","c).Length Then Return sPossible
            If sCurrent.Split("."c).Length > sPossible.Split("."c).Length Then Return sPossible
            ' For dates the stored value may have up to two slashes (three parts) and for other
            ' types none; beyond that the candidate wins if it has fewer slashes. For type C,
            ' 'A/B' against 'AB' gives 'AB'.
            If sCurrent.Split("/"c).Length > IIf(sType = "D", 3, 1) AndAlso sCurrent.Split("/"c).Length > sPossible.Split("/"c).Length Then Return sPossible
            If sCurrent.Split("'"c).Length > sPossible.Split("'"c).Length Then Return sPossible
            If sCurrent.Split(""""c).Length > sPossible.Split(""""c).Length Then Return sPossible
        End If
        Return sCurrent
    End Function

    ''' <summary>
    ''' Decides whether a newer build should be installed. Flag files can turn the check off or make
    ''' it ask first, and having no settings counts as needing an update. Otherwise the service
    ''' compares the saved ServiceVersion with this executable. Errors are shown and count as no
    ''' update, and a command line containing vshost also turns a found update into no update.
    ''' </summary>
    Private Function UpdateNeeded() As Boolean
        Dim Found As Boolean = False, NowVer As String = String.Empty
        StatusMsg("Checking for updates...")
        ' Flag files share the logging flag file's path with a new extension, e.g.
        ' c:\bradenex\sfBatchLoad.DoNotUpdate.
        If IO.File.Exists(IO.Path.ChangeExtension(Me.LocalLoggingFlagFile, "DoNotUpdate")) Then
            LogMsg("Updating is disabled by .DoNotUpdate flag file")
            Return False
        ElseIf IO.File.Exists(IO.Path.ChangeExtension(Me.LocalLoggingFlagFile, "UpdateChecking")) Then
            If (MsgBox("Self updating is in manual mode: Check version of files now?", MsgBoxStyle.YesNo, "File Version Check") = MsgBoxResult.No) Then
                LogMsg("Manual update mode flag, user chose NOT to check file versions")
                Return False
            End If
        End If
        Try
            ' Returning True here lets startup hand over to the updater without contacting the
            ' service.
            If Me.dsConfig.Config.Count = 0 Then Return True ' just go ahead and shut down without fuss
            If Me.dsConfig.Config(0).IsServiceVersionNull = False Then NowVer = Me.dsConfig.Config(0).ServiceVersion
            Found = Bradenex.DashboardRemoteInterface.ClientUpdater.sfCheckIfUpdateNeeded(Me.oDAL.Url, NowVer, Guid.Empty.ToString, Guid.Empty.ToString, "sfBatchLoad", Application.ExecutablePath)
        Catch ex As Exception
            If MsgBox(ex.Message & vbCrLf & "Details?", MsgBoxStyle.YesNo, "Checking for update") = MsgBoxResult.Yes Then
                MsgBox(ex.ToString)
            End If
            Return False
        End Try

        If Found Then
            StatusMsg("Update is available...")
            If Environment.CommandLine.ToLower().IndexOf("vshost") > 0 Then
                StatusMsg("Update is available...but you are a developer")
                Found = False
            End If
        Else
            StatusMsg("Loading...")
        End If

        Return Found
    End Function

#Region "Upload special file types"
    Private AsposeLicenseLoaded As Boolean = False
    ''' <summary>
    ''' Converts one unencrypted PDF into a multi-page TIFF beside it with the same stem. The first
    ''' extracted image creates ODIDoc from the .tif file, each later image is written to a reused
    ''' _page.tif file whose pages are appended, and saving ODIDoc writes all pages into the .tif.
    ''' The PDF and the _page file are queued in EnqueFileDelete, while the .tif stays where the
    ''' folder's file mask can pick it up.
    ''' </summary>
    Private Sub ProcessPDF(ByVal WorkFn As String, ByVal EnqueFileDelete As Generic.Queue(Of String))
        Dim asPDF As New Aspose.Pdf.Facades.PdfExtractor(), fi As New Aspose.Pdf.Facades.PdfFileInfo(WorkFn)

        Dim PDFLicense As New Aspose.Pdf.License()
        PDFLicense.Embedded = True
        ' License errors are only traced, and conversion goes ahead either way.
        Try
            PDFLicense.Embedded = True
            PDFLicense.SetLicense("Aspose.Total.lic")
        Catch ex As Exception
            Trace.WriteLine(String.Format("{0}: {1} - {2} ", Now.ToLongTimeString, System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString))
        End Try
        AsposeLicenseLoaded = True


        If (fi.IsPdfFile = True) AndAlso (fi.IsEncrypted = False) Then

            EnqueFileDelete.Enqueue(WorkFn)
            fi.ClearInfo()
            fi = Nothing

            asPDF.BindPdf(WorkFn)
            Me.StatusMsg("Converting " & WorkFn)
            asPDF.ExtractImage()
            Dim WorkTIF As String = IO.Path.ChangeExtension(WorkFn, ".tif")
            ' For example, scan.pdf gives scan.tif and scan_page.tif; Replace changes every '.tif'
            ' in the path, not just the extension.
            Dim PageTIF As String = WorkTIF.Replace(".tif", "_page.tif")

            Dim isFirstImage As Boolean = True
            While asPDF.HasNextImage()
                If (isFirstImage) Then
                    asPDF.GetNextImage(WorkTIF, Drawing.Imaging.ImageFormat.Tiff)
                    Me.ODIDoc.Create(WorkTIF)
                    isFirstImage = False
                Else
                    asPDF.GetNextImage(PageTIF, Drawing.Imaging.ImageFormat.Tiff)
                    Dim pageTiff As MODI.Document = New MODI.DocumentClass()
                    pageTiff.Create(PageTIF)
                    For t As Integer = 0 To pageTiff.Images.Count - 1
                        Me.ODIDoc.Images.Add(pageTiff.Images(t), Nothing)
                    Next
                    pageTiff.Close(False)
                    pageTiff = Nothing
                    GC.Collect(0)
                End If
            End While
            EnqueFileDelete.Enqueue(PageTIF)
            Me.ODIDoc.Save()
            WorkFn = WorkTIF
            asPDF = Nothing

            System.GC.Collect()
        Else
            MsgBox(String.Format("Sorry:  PDF is invalid or is encrypted '{0}' - no OCR done", WorkFn))
        End If

    End Sub

#End Region

    Private Sub ProcessFilesInFolder(ByVal fullFolderName As String, ByVal defaultFolder As dsBatchLoadConfig.FolderRow)
        Dim oFileList As Generic.Queue(Of String), WorkFn As String, SourceFn As String

        ' ok, deal with the actual batch scans
        If (defaultFolder IsNot Nothing) Then
            ' Only folder rows get PDF conversion; the root folder call, with defaultFolder
            ' Nothing, skips it.
            Dim PdfCleanupList As New Generic.Queue(Of String)
            oFileList = Me.UpdateFileList(fullFolderName, "*.PDF")
            While oFileList.Count > 0
                SourceFn = oFileList.Dequeue()
                WorkFn = SourceFn
                ProcessPDF(SourceFn, PdfCleanupList)
            End While
            CleanupFiles(PdfCleanupList)
        End If

        oFileList = UpdateFileList(fullFolderName, dsConfig.Config(0).Mask)
        ' CleanupList must be set before ProcessBatch, since EndDoc with RouteEach calls
        ' SendBradenexDocument, which adds to it.
        Me.CleanupList = New System.Collections.Generic.Queue(Of String)(oFileList.Count)
        While oFileList.Count > 0
            SourceFn = oFileList.Dequeue()
            WorkFn = SourceFn

            ' The local copy overwrites any earlier file with the same name; if copying fails, the
            ' original file is processed in place.
            If dsConfig.Config(0).CopyLocal Then
                Dim MyLocalFn As String = UtilityToolkit.Strings.AddBS(Me.WorkFilePath("sfBatchLoadSource")) & UtilityToolkit.Strings.JustFName(SourceFn)
                Try
                    StatusMsg("Copying " & SourceFn)
                    IO.File.Copy(SourceFn, MyLocalFn, True)
                    SourceFn = MyLocalFn
                Catch ex As Exception
                    MsgBox("Unable to make a local copy of source document " & SourceFn & " at " & MyLocalFn & " - " & ex.Message)
                End Try
            End If
            StatusMsg("Starting " & SourceFn)
            ProcessBatch(SourceFn, defaultFolder)
            ProgressBar1.Increment(1)

            ' Both the processed file and, when a local copy was used, the original are queued for
            ' deletion at the end of the folder.
            CleanupList.Enqueue(SourceFn)
            If (SourceFn <> WorkFn) Then CleanupList.Enqueue(WorkFn)
            SetStatusCount("A", 0, ImgFileCount) ' Files processed so far...
            Me.Update()
        End While
        If (Me.dsPMData.FileImage.Count > 0) Then
            SendBradenexDocument()
        End If
        CleanupFiles(CleanupList)
        CleanupList = Nothing

    End Sub

    ''' <summary>
    ''' Deletes each queued path, clearing the read-only attribute first. A failed delete goes back
    ''' to the end of the queue after pumping messages, a 50 ms pause and a full garbage collection
    ''' that can release handles still held. The failure counter covers all files together, so after
    ''' 100 failures in total each further failure is reported and dropped.
    ''' </summary>
    Private Sub CleanupFiles(ByVal CleanupList As Generic.Queue(Of String))
        Dim i As Integer = 0
        Dim Chunk As Integer = 100 + CleanupList.Count * 2
        Dim CurFn As String
        StatusMsg("Cleanup ...")
        While CleanupList.Count > 0
            CurFn = CleanupList.Dequeue()
            Try
                StatusMsg("Cleanup: " & CurFn)
                If System.IO.File.Exists(CurFn) Then
                    If (System.IO.File.GetAttributes(CurFn) And IO.FileAttributes.ReadOnly) = IO.FileAttributes.ReadOnly Then
                        System.IO.File.SetAttributes(CurFn, IO.FileAttributes.Normal)
                    End If
                    System.IO.File.Delete(CurFn)
                End If
            Catch ex As Exception
                i += 1
                If i < 100 Then
                    CleanupList.Enqueue(CurFn)
                    Application.DoEvents()
                    Threading.Thread.Sleep(50)
                    GC.WaitForPendingFinalizers()
                    GC.Collect()
                Else
                    StatusMsg("Cleanup failed - " & CurFn)
                End If
            End Try
            Threading.Thread.Sleep(0)
        End While
    End Sub

#Region "Utility / Supporting"

    ''' <summary>
    ''' Saves the pending master and its FileImage rows in dsPMData to the service, then uploads any
    ''' split-off large images and stores each image's compressed OCR text. It retitles the master
    ''' with the image count and queues the TIFF work files through CleanupList. At the end it
    ''' clears the master's dependent tables and FileImage so the next EndDoc starts a new master.
    ''' CleanupList must be set and a master row must exist; errors are caught and shown.
    ''' </summary>
    Private Sub SendBradenexDocument()
        Try
            If Me.dsPMData.FileImage.Count > 0 Then
                Dim dsSaveData As New Bradenex.DashboardRemoteInterface.WebDataPortal.PMData, QUE As New Generic.Queue(Of Bradenex.DashboardRemoteInterface.WebDataPortal.PMData.FileImageRow)
                With Me.dsPMData.DocMasterDetail(0)
                    If (Me.dsPMData.FileImage.Count > 1) Then
                        ' Three images titled Scanned AP Doc become 3 Scanned AP Docs; a title
                        ' that already ends in s gets no extra s.
                        .Title = Me.dsPMData.FileImage.Count.ToString & " " & .Title
                        If Not .Title.EndsWith("s") Then
                            .Title &= "s"
                        End If
                    End If
                End With
                Dim FileSizes As Integer = 0
                For i As Integer = 0 To Me.dsPMData.FileImage.Count - 1
                    Me.CleanupList.Enqueue(Me.dsPMData.FileImage(i).FileName)
                    Me.dsPMData.FileImage(i).FileName = UtilityToolkit.Strings.JustStem(Me.dsPMData.FileImage(i).FileName)
                    FileSizes += Me.dsPMData.FileImage(i).binData.Length
                Next
                LogMsg(String.Format("Preparing to save batch document with {0} image(s), size={1:F1}K", Me.dsPMData.FileImage.Count, FileSizes / 1024))

                ' The split threshold is 4 * 1024 * 1000 = 4,096,000 bytes. Images are summed in
                ' order, and every image from the point the running total passes the threshold
                ' moves to dsSaveData. With 1.5, 2.0, 1.0 and 0.8 MB the totals are 1.5, 3.5, 4.5
                ' and 5.3, so the last two are uploaded one by one after the master is saved.
                If FileSizes > 4 * 1024 * 1000 Then
                    FileSizes = 0
                    For i As Integer = 0 To Me.dsPMData.FileImage.Count - 1
                        FileSizes += Me.dsPMData.FileImage(i).binData.Length
                        If (FileSizes > (4 * 1024 * 1000)) Then
                            ' ItemArray copies the column values into the other dataset. The
                            ' original rows are removed afterwards from a queue instead of during
                            ' this loop, which would shift the indexes being walked.
                            dsSaveData.FileImage.Rows.Add(Me.dsPMData.FileImage(i).ItemArray)
                            QUE.Enqueue(Me.dsPMData.FileImage(i))
                        End If
                    Next
                    For Each Img As Bradenex.DashboardRemoteInterface.WebDataPortal.PMData.FileImageRow In QUE
                        Me.dsPMData.FileImage.RemoveFileImageRow(Img)
                    Next
                    LogMsg(String.Format("Initial save for batch document with {0} image(s) ", Me.dsPMData.FileImage.Count))
                End If

                StatusMsg("Saving ...")
                ' Timeouts are in milliseconds: 99 s for the first save. After a first failure,
                ' 300 s is set and then replaced, so the retry runs with 179 s.
                Me.oDAL.Timeout = 99000

                ' At most two save attempts; setting AttemptCounter to 2 inside the loop makes the
                ' current attempt the last one.
                For AttemptCounter As Integer = 1 To 2

                    If Bradenex.DashboardRemoteInterface.RemoteChannelLink.VerifyDirectWebService(Me.oDAL) <> Bradenex.DashboardRemoteInterface.RemoteChannelLink.RemoteState.OK Then
                        StatusMsg("Reauthenticating to web service")
                        If Not frmConfig.ReAuthenticateWS(Me.oDAL) Then
                            MsgBox("Unable to reconnect with your site -- upload will be canceled")
                            AttemptCounter = 2
                        End If
                        StatusMsg("Reconnected...")
                    End If


                    ' On success, each split-off image is sent on its own through the file loader
                    ' in a one-row dataset with constraints off. Its bytes move into a stream and
                    ' its size and hash are recorded, and it is then re-added to dsPMData so the
                    ' text step below covers it too.
                    If Me.oDAL.SaveDocMaster(Me.dsPMData) Then
                        Dim FilesLeft As Integer = Me.dsPMData.FileImage.Count + 1, filesSaved As Integer = 2096000

                        Dim smallDsPMData As New Bradenex.DashboardRemoteInterface.WebDataPortal.PMData()

                        smallDsPMData.EnforceConstraints = False
                        If dsSaveData.FileImage.Count > 0 Then
                            Dim OldVal As Integer = Me.pbFileWork.Value, OldMax As Integer = Me.pbFileWork.Maximum
                            Dim UploadControl As Bradenex.DashboardRemoteInterface.FileLoader.UploadControlSettingsBlock = Bradenex.DashboardRemoteInterface.FileLoader.UploadControlFactory(Me.oDAL, String.Empty)
                            UploadControl.SetTraceMsgHandler(AddressOf Me.LogMsg)
                            UploadControl.SetProgressHandler(AddressOf Me.UploadProgress)
                            Bradenex.DashboardRemoteInterface.FileLoader.SetupEngine(UploadControl)
                            Try
                                For Each FileImage As Bradenex.DashboardRemoteInterface.WebDataPortal.PMData.FileImageRow In dsSaveData.FileImage
                                    ' The one-row dataset is cleared each time round, so each
                                    ' upload carries exactly one image.
                                    smallDsPMData.Clear()
                                    smallDsPMData.FileImage.Rows.Add(FileImage.ItemArray)
                                    Dim fsImage As IO.MemoryStream
                                    With smallDsPMData.FileImage(0)
                                        .DataMethod = "BIN"
                                        .binSize = .binData.Length
                                        .DataHash = Bradenex.DashboardRemoteInterface.DirectFileLoader.HashForFileData(.binData)
                                        fsImage = New IO.MemoryStream(.binData)
                                        ' binData is nulled in the row being sent, so the bytes
                                        ' travel only through the stream argument.
                                        .SetbinDataNull()
                                    End With
                                    filesSaved += FileImage.binData.Length
                                    StatusMsg(String.Format("Adding images  ... {0:P}", filesSaved / FileSizes))
                                    ' A failed upload throws: the remaining images and the text
                                    ' step are skipped, the outer handler shows the error, and the
                                    ' tables are not cleared.
                                    If Not Bradenex.DashboardRemoteInterface.FileLoader.StoreFileImage(smallDsPMData, fsImage, smallDsPMData.FileImage(0).binSize) Then
                                        Throw New ApplicationException("Unable to attach additional images to batch")
                                    End If
                                    Me.LogMsg(String.Format("  {0}, {1:F1}K", FileImage.FileName, FileImage.binData.Length / 1024))
                                    Me.dsPMData.FileImage.Rows.Add(FileImage.ItemArray)
                                Next
                                Me.dsPMData.FileImage.AcceptChanges()
                            Finally
                                Bradenex.DashboardRemoteInterface.FileLoader.ResetUploadEngine()
                                Me.pbFileWork.Maximum = OldMax
                                Me.pbFileWork.Value = OldVal
                            End Try
                        End If
                        filesSaved = 0
                        FilesLeft = Me.dsPMData.FileImage.Count + 1
                        ' Text is sent only for rows with a non-empty entry in
                        ' FileContentTextData, and each entry is removed once tried. The text is
                        ' gzip-compressed and Base64-encoded before SaveFileRecognizeInfo; a
                        ' failed or throwing text save is counted as OCR data not saved, and the
                        ' loop continues.
                        For Each FileImage As Bradenex.DashboardRemoteInterface.WebDataPortal.PMData.FileImageRow In Me.dsPMData.FileImage
                            If Me.FileContentTextData.ContainsKey(FileImage.DocKey) AndAlso Me.FileContentTextData(FileImage.DocKey).Length > 0 Then
                                filesSaved += 1
                                StatusMsg(String.Format("Saving ... {0:P}", filesSaved / FilesLeft))
                                Dim FileText As String = Me.FileContentTextData(FileImage.DocKey)
                                Me.FileContentTextData.Remove(FileImage.DocKey)
                                Dim TextArray As Byte() = UtilityToolkit.Strings.StringToByteArray(FileText)
                                FileText = Convert.ToBase64String(UtilityToolkit.IO.CompressGZ(TextArray))
                                Dim R As Boolean
                                Try
                                    R = Me.oDAL.SaveFileRecognizeInfo(FileImage.DocKey.ToString, 1, "Z"c, FileText, "OCR by Batch loader")
                                    LogMsg(String.Format("Stored text for {0}", FileImage.FileName))
                                Catch ex As Exception
                                    R = False
                                End Try
                                If (Not R) Then
                                    SetStatusCount("R", 1)
                                End If

                            End If
                        Next
                        System.Threading.Thread.Sleep(100)
                        System.GC.Collect()

                        System.Windows.Forms.Application.DoEvents()
                        SetStatusCount("A", 0, ImgFileCount) ' Files processed so far...
                        SetStatusCount("D", 1) ' Bradenex Documents updated so far...
                        System.Threading.Thread.Sleep(100)
                        System.GC.Collect()
                        StatusMsg("Saved ... ")
                        Exit For
                    Else
                        ' On the first failure, Cancel jumps to the failure report and Retry loops
                        ' once more.
                        Dim sSaveError As String = Me.oDAL.LastSqlResult()
                        If sSaveError Is Nothing OrElse sSaveError.Length = 0 Then
                            sSaveError = "Specific cause unspecified"
                        End If
                        If (AttemptCounter = 1) Then
                            If (MsgBox("Error saving: " & sSaveError, MsgBoxStyle.RetryCancel, "Unable to Save") = MsgBoxResult.Cancel) Then
                                AttemptCounter = 2
                            End If
                            Me.oDAL.Timeout = 300000
                        Else
                            MsgBox("Error saving: " & sSaveError, MsgBoxStyle.OkOnly, "Unable to Save")
                        End If
                        ' The failure report lists the master, each image's size and the length of
                        ' its pending text. It goes to the local log when logging is on, and to
                        ' AssertionReport with line breaks turned into <br>.
                        If AttemptCounter = 2 Then
                            Dim sText As String = "Batch Upload Failed - " & sSaveError
                            Try
                                sText &= vbCrLf & "Document " & Me.dsPMData.DocMasterDetail(0).DocNo & " - " & Me.dsPMData.DocMasterDetail(0).Title
                                sText &= vbCrLf & "has " & Me.dsPMData.FileImage.Count.ToString & " files: "
                                For Each FileImage As Bradenex.DashboardRemoteInterface.WebDataPortal.PMData.FileImageRow In Me.dsPMData.FileImage
                                    sText &= vbCrLf & FileImage.FileName & "; size is " & FileImage.binData.Length.ToString & " bytes; text found "
                                    If Me.FileContentTextData.ContainsKey(FileImage.DocKey) AndAlso Me.FileContentTextData(FileImage.DocKey).Length > 0 Then
                                        sText &= FileContentTextData(FileImage.DocKey).Length.ToString & " characters"
                                    Else
                                        sText &= " (none) "
                                    End If
                                Next
                            Catch ex As Exception
                                sText &= vbCrLf & ex.Message
                            End Try
                            If Me.IsLocalLoggingEnabled Then
                                System.IO.File.AppendAllText(LocalLoggingFN, "--< " & Now.ToLongDateString & " at " & Now.ToLongTimeString & vbCrLf)
                                System.IO.File.AppendAllText(LocalLoggingFN, sText & vbCrLf)
                            End If
                            UtilityToolkit.Sys.AssertionReport("Batch Upload save failed", sText.Replace(vbCrLf, "<br>" & vbCrLf))
                            SetStatusCount("W", 1)
                            Exit For
                        Else
                            StatusMsg("Saving (retry) ...")
                            Me.oDAL.Timeout = 179000
                        End If
                    End If
                Next
            Else
                StatusMsg("Nothing to Save ...")
                MsgBox("Nothing to save!")
            End If
            ' Reached after success, after a final failure, or when there was nothing to save, and
            ' leaves dsPMData ready for a new master of any type.
            UtilityToolkit.DataAccessLayerBase.ClearDependantTables(Me.dsPMData.DocMasterDetail, True)
            Me.dsPMData.FileImage.Clear()

        Catch ex As Exception
            Me.LogMsg(String.Format("{0}: <!> {1} - {2} ", Now.ToLongTimeString, System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString))
            MsgBox("Failed saving - " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Three states: -9 means not yet checked; after the first check it holds CInt(True) = -1 or 0.
    ''' </summary>
    Private b_IsLocalLoggingEnabled As Integer = -9
    Private ReadOnly Property IsLocalLoggingEnabled As Boolean
        Get
            ' On the first check with logging on, a log over 512 KB (524,288 bytes) replaces any
            ' older .bak copy and is deleted, so the log starts again. Rotation happens only at
            ' this first check.
            If Me.b_IsLocalLoggingEnabled = -9 Then
                Me.b_IsLocalLoggingEnabled = CInt(IO.File.Exists(Me.LocalLoggingFlagFile))
                If (Me.b_IsLocalLoggingEnabled <> 0) Then
                    If IO.File.Exists(LocalLoggingFN) Then
                        Dim fi As New IO.FileInfo(LocalLoggingFN)
                        If fi.Length > (1024 * 512) Then
                            Dim bakFn As String = IO.Path.ChangeExtension(LocalLoggingFN, ".bak")
                            Try
                                If IO.File.Exists(bakFn) Then
                                    IO.File.SetAttributes(bakFn, IO.FileAttributes.Normal)
                                    IO.File.Delete(bakFn)
                                End If
                                IO.File.Copy(LocalLoggingFN, bakFn, True)
                                IO.File.Delete(LocalLoggingFN)
                            Catch ex As Exception
                                UtilityToolkit.Sys.AssertionReport("Batchupload tool log file management", ex.ToString)
                            End Try
                        End If
                    End If
                End If
            End If
            Return CBool(Me.b_IsLocalLoggingEnabled)
        End Get
    End Property

#End Region

#End Region

#Region "class management"

#Region "File Processing Support"

#Region "Toolbar, menu functions"

    ''' <summary>
    ''' Paths queued for deletion. ProcessFilesInFolder creates the queue for each folder, and
    ''' SendBradenexDocument also adds TIFF work paths to it.
    ''' </summary>
    Private CleanupList As System.Collections.Generic.Queue(Of String)
    Private CancelDueToError As Boolean = False
    ''' <summary>
    ''' Set when the user chooses OK on the BPP warning; after that OCRFile no longer asks.
    ''' </summary>
    Private BPPWarningGiven As Boolean
    Private CompressionWarningGiven As Boolean
    ''' <summary>
    ''' OCR text for each FileImage DocKey, filled by EndDoc and emptied entry by entry as
    ''' SendBradenexDocument stores the text.
    ''' </summary>
    Private FileContentTextData As New System.Collections.Generic.Dictionary(Of Guid, String)

    ''' <summary>
    ''' Runs a full upload pass. It makes sure a user name exists, authenticates, loads catalog
    ''' data, and checks that each active folder's catalog path exists and accepts uploads. It then
    ''' sizes the overall bar and processes the root folder followed by each active subfolder. A
    ''' failed check either ends the pass or exits the program.
    ''' </summary>
    Private Sub ProcessFiles()
        StatusMsg("Preparing...")
        If Me.dsConfig.Config(0).IsUserNameNull Then
            Dim PromptUserName As New frmPromptFor
            PromptUserName.Prompt = "User Name:"
            If PromptUserName.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                Exit Sub ' no value
            Else
                Me.dsConfig.Config(0).UserName = PromptUserName.Value
            End If

            If Me.dsConfig.Config(0).IsUserNameNull OrElse Me.dsConfig.Config(0).UserName.Length = 0 Then
                MsgBox("User name required")
                Exit Sub
            End If
        End If
        Try
            StatusMsg("Checking data service ...")
            ' -1 removes the proxy's timeout for authentication and data loading.
            Me.oDAL.Timeout = -1
            Dim AuthResult As String = frmConfig.AuthenticateWS(Me.oDAL, Me.dsConfig)
            ' AuthenticateWS returns a message, and anything longer than two characters is treated
            ' as an error and shown.
            If (AuthResult.Length > 2) Then
                StatusMsg(AuthResult)
                Exit Sub
            End If
            Dim CurHello As String = Me.oDAL.Hello
            StatusMsg(CurHello & ", Loading data ...")

            ' get datas we absolutely need for cataloging
            Dim NewData As Data.DataSet = Me.oDAL.GetDataSet("%%", "catinfo")
            If Not Me.dsPMData Is Nothing Then
                Me.dsPMData.Merge(NewData)
            End If
            ' cleanup if needed
            If dsPMData.Tables.Contains("DocReferenceList") Then
                dsPMData.Tables.Remove("DocReferenceList")
            End If

            ' AcceptChanges marks the merged catalog rows as unchanged, so they are not pending
            ' changes in the dataset.
            Me.dsPMData.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        If (Me.CheckedForOCRSavePermit = False) Then
            Me.CheckedForOCRSavePermit = True
            Try
                If ((Me.oDAL.GetPermits("SYS", "BatchScanUpload") And 0) <> 0) Then
                    MsgBox("You do have permission to upload images.  Contact your system administrator so that this permission can be added to your profile.\n\nThis utility will close when you click ok.".Replace("\n", vbCrLf), MsgBoxStyle.OkOnly, "Permission Required")
                    UserCanSaveOCRText = False
                    Application.Exit()
                End If
            Catch ex As Exception
            End Try
        End If

        ' EndDoc fills FromUser from CurrentUser(0), so a user row must exist.
        If (Me.dsPMData.CurrentUser.Count() = 0) Then
            MsgBox("Unable to obtain your user key - contact support")
            Application.Exit()
            Exit Sub
        End If

        ' verify permissions
        Dim RequestedFolders As New System.Collections.Specialized.StringCollection, CheckRow As dsBatchLoadConfig.FolderRow
        ' Each distinct catalog path is checked once. Passing False only looks the folder up, and
        ' Guid.Empty means it does not exist; the CanAddFileHere description must be exactly "1".
        For Each CheckRow In Me.dsConfig.Folder.Select("Active")
            If (CheckRow IsNot Nothing) AndAlso (CheckRow.IsCatalogPathNull = False) AndAlso (CheckRow.CatalogPath.Length > 1) AndAlso (RequestedFolders.Contains(CheckRow.CatalogPath) = False) Then
                Dim FolderKey As Guid = Me.oDAL.CatalogFolderKey(CheckRow.CatalogPath, False)
                If (FolderKey.Equals(Guid.Empty)) Then
                    MsgBox("Folder does not exist in catalog: " & CheckRow.CatalogPath)
                    Application.Exit()
                    Exit Sub
                End If
                If (Me.DescribeValue("CanAddFileHere", FolderKey.ToString, New String() {Me.dsPMData.CurrentUser(0).UserKey.ToString, String.Empty}, String.Empty) <> "1") Then
                    MsgBox("You do not have permission to upload files into " & CheckRow.CatalogPath)
                    Application.Exit()
                    Exit Sub
                Else
                    RequestedFolders.Add(CheckRow.CatalogPath)
                End If
            End If
        Next
        StatusMsg("Preparing batch file list...")

        Me.grdStatus.Visible = True
        Me.grdStatus.Refresh()
        Dim CurrentFolder As String = String.Empty
        Dim workPath As String = UtilityToolkit.Strings.AddBS(Me.dsConfig.Config(0).Path)
        Dim fMask As String = Me.dsConfig.Config(0).Mask
        Dim Progress As Integer = Me.dsConfig.Folder.Select("Active").Length + 1

        ' compute the maximum value for the progress
        Me.ProgressBar1.Maximum = 2
        ' The budget is 2 plus 2 per matching file, since each file moves the bar once in
        ' ProcessBatch and once in ProcessFilesInFolder. With 3 files in the root and 2 in one
        ' active subfolder the maximum is 2 + 6 + 4 = 12. Subfolders missing on disk are
        ' deactivated here and skipped below.
        Me.ProgressBar1.Maximum += CheckFileList(workPath, fMask) * 2
        Dim oFolder As dsBatchLoadConfig.FolderRow
        For Each oFolder In Me.dsConfig.Folder.Select("Active")
            CurrentFolder = oFolder.Name()
            If System.IO.Directory.Exists(workPath & CurrentFolder) Then
                Me.ProgressBar1.Maximum += (CheckFileList(workPath & CurrentFolder, fMask)) * 2
            Else
                oFolder.Active = False
            End If
        Next

        ' this call handles the "without separator" mode
        ProcessFilesInFolder(workPath, Nothing)

        For Each oFolder In Me.dsConfig.Folder.Select("Active")
            CurrentFolder = oFolder.Name()
            If System.IO.Directory.Exists(workPath & CurrentFolder) Then
                ' An empty route becomes AUTO. PROMPT asks the user, and Cancel leaves the route
                ' empty, so that folder is skipped in this pass.
                If (oFolder.IsRouteNameNull OrElse oFolder.RouteName.Length = 0) Then oFolder.RouteName = "AUTO"
                If (oFolder.RouteName.ToUpper = "PROMPT") Then
                    Dim PromptRouteName As New frmPromptFor
                    PromptRouteName.Prompt = oFolder.Name & " route name:"
                    If PromptRouteName.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        oFolder.RouteName = String.Empty ' no value, so reset and go on
                    Else
                        oFolder.RouteName = PromptRouteName.Value
                    End If
                End If

                If oFolder.RouteName.Length > 0 Then
                    ProcessFilesInFolder(workPath & CurrentFolder, oFolder)
                End If
            End If
        Next
        Me.ProgressBar1.Value = Me.ProgressBar1.Maximum
        StatusMsg("Processing complete!")

    End Sub

    Private Sub mnuProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProcess.Click
        ProcessFiles()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim AboutBox As New frmAbout()
        AboutBox.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sets the counter row for SeqKey to nVal when nVal is not -1, then adds nInc, creating all
    ''' counter rows on first use. SeqKey must be one of the codes created below. Only counters that
    ''' have been touched are copied into the display dataset, and the grid height is set to the
    ''' number of displayed rows plus two.
    ''' </summary>
    Private Sub SetStatusCount(ByVal SeqKey As String, ByVal nInc As Integer, Optional ByVal nVal As Integer = -1)
        If Me.dsStatusData.StatusLine.Count() = 0 Then
            'seq_id, _label, _value, _active
            Me.dsStatusData.StatusLine.AddStatusLineRow("A", "Files", 0, False)
            Me.dsStatusData.StatusLine.AddStatusLineRow("D", "Bradenex Routing Documents", 0, False)
            Me.dsStatusData.StatusLine.AddStatusLineRow("C", "Not properly Configured", 0, False)
            Me.dsStatusData.StatusLine.AddStatusLineRow("E", "Image Format Error", 0, False)
            Me.dsStatusData.StatusLine.AddStatusLineRow("F", "Error Accessing File", 0, False)
            Me.dsStatusData.StatusLine.AddStatusLineRow("P", "Previsouly Loaded", 0, False)
            Me.dsStatusData.StatusLine.AddStatusLineRow("R", "OCR Data not saved", 0, False)
            Me.dsStatusData.StatusLine.AddStatusLineRow("W", "Problem saving document", 0, False)
            Me.dsStatusData.StatusLine.AddStatusLineRow("T", "Other Document Types", 0, False)
            Me.dsStatusData.StatusLine.AddStatusLineRow("Z", "Web Service Connectivity Error", 0, False)
        End If
        Dim StatusRow As dsStatus.StatusLineRow = Me.dsStatusData.StatusLine.FindBySeqID(SeqKey)
        With StatusRow
            .active = True
            If nVal <> -1 Then .Value = nVal
            .Value += nInc
        End With
        Try
            Me.BindingContext(Me.DsStatusDisplay, "StatusLine").CancelCurrentEdit()
        Catch ex As IndexOutOfRangeException
            ' Mono's DataGrid fails here while it has not yet laid out the rows; the grid is read-only, so there is no edit to drop.
        End Try
        Dim DisplayRow As dsStatus.StatusLineRow = DsStatusDisplay.StatusLine.FindBySeqID(SeqKey)
        If DisplayRow Is Nothing Then
            DsStatusDisplay.StatusLine.AddStatusLineRow(StatusRow.SeqID, StatusRow.Label, StatusRow.Value, True)
        Else
            DisplayRow.Value = StatusRow.Value
        End If

        Me.grdStatus.Height = (DsStatusDisplay.StatusLine.Count + 2) * grdStatus.PreferredRowHeight
        Me.grdStatus.Refresh()
    End Sub

#End Region

#End Region

#Region "Toolbar, menu functions"

    Private Sub tbMain_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbMain.ButtonClick
        ' The clicked button's Tag is passed to ToolBar2Menu together with the main menu items.
        UtilityToolkit.Sys.ToolBar2Menu(Me.MainMenu1.MenuItems, CStr(e.Button.Tag))
    End Sub

#End Region

    ''' <summary>
    ''' Wrappers for reading and writing key=value entries in keyword strings, as GetDataElements
    ''' does.
    ''' </summary>
    Public Shared Function GetValueItem(ByVal sSource As String, ByVal sKey As String) As String
        Return UtilityToolkit.Strings.GetValueItem(sSource, sKey)
    End Function

    Public Shared Function SetValueItem(ByVal sSource As String, ByVal sKey As String, ByVal sValue As String) As String
        Return UtilityToolkit.Strings.SetValueItem(sSource, sKey, sValue)
    End Function

#Region "AutoUpdate"
    ''' <summary>
    ''' The user decides in both cases; Yes starts UpdateProgramNow, which ends the program.
    ''' </summary>
    Private Sub mnuUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUpdate.Click
        Dim isNeeded As Boolean = UpdateNeeded()
        If (isNeeded) Then
            isNeeded = (MsgBox("An update is available.  Do you want to update now?", MsgBoxStyle.YesNo, "Update Available") = MsgBoxResult.Yes)
        Else
            isNeeded = (MsgBox("This application seems up-to-date.  Do you want to run the updater anyway?", MsgBoxStyle.YesNo, "Update Available") = MsgBoxResult.Yes)
        End If
        If (isNeeded) Then
            UpdateProgramNow()
        End If
    End Sub

    ''' <summary>
    ''' Writes the update marker first, so a start within 3 minutes skips the update check. It then
    ''' asks a logged-in dashboard to run the updater, or launches the standalone updater when there
    ''' is no dashboard or no session; both paths exit the program.
    ''' </summary>
    Private Sub UpdateProgramNow()
        Me.UpdateCheckFile(True)

        If (Me.RemoteDashboard Is Nothing) Then
            Me.LogMsg("Bradenex Dashboard is not open: updating using legacy tool")
        Else
            ' check for legacy direct access
            Dim SessionID As String = Me.RemoteDashboard.GetSessionID()
            If (SessionID Is Nothing) OrElse (SessionID.Length = 0) Then
                Me.LogMsg("Bradenex dashboard is not logged in: updating using legacy tool")
            Else
                Me.LogMsg("Tool update requested from Bradenex dashboard... ")
                Me.RemoteDashboard.PopNav("UpdateTool.exe?Tool=BatchUpload;AutoRun", "dashboard", String.Empty)
                Application.Exit()
                Exit Sub
            End If

        End If

        Bradenex.DashboardRemoteInterface.ClientUpdater.sfUpdaterLaunch(oDAL.Url, Guid.Empty.ToString, Guid.Empty.ToString, "sfBatchLoad", Application.ExecutablePath, String.Empty, "sfBatchLoad", True, String.Empty)
        Application.Exit()

    End Sub

    Private Function HaveUp2DateFlag() As Boolean
        ' True for a command line containing -UP2DATE in any letter case, or for a marker file
        ' from an update launched less than 3 minutes ago.
        Dim mightNotNeedUpdate As Boolean = (System.Environment.CommandLine.ToUpper.IndexOf("-UP2DATE") >= 0)
        If Not mightNotNeedUpdate Then
            mightNotNeedUpdate = Me.UpdateCheckFile(False)
        End If
        Return mightNotNeedUpdate
    End Function

#End Region

#End Region

#Region "Static Main Method"

    ''' <summary>
    ''' Entry point. CatchException mode sends UI-thread exceptions to Form1_UIThreadException, and
    ''' exceptions on other threads go to CurrentDomain_UnhandledException; both handlers are
    ''' attached before the form is constructed.
    ''' </summary>
    <STAThread()> _
    <System.Security.Permissions.SecurityPermission(System.Security.Permissions.SecurityAction.Demand, Flags:=System.Security.Permissions.SecurityPermissionFlag.ControlAppDomain)> _
    Public Shared Sub Main()

        AddHandler Application.ThreadException, AddressOf Form1_UIThreadException
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)

        ' Add the event handler for handling non-UI thread exceptions to the event.
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf CurrentDomain_UnhandledException

        Application.Run(New frmMain())
    End Sub

    ''' <summary>
    ''' Abort ends the program, while Retry and Ignore return to the message loop. If the dialog
    ''' itself fails, a fallback box is shown and the program exits.
    ''' </summary>
    Private Shared Sub Form1_UIThreadException(ByVal sender As Object, ByVal t As System.Threading.ThreadExceptionEventArgs)
        Dim result As DialogResult = DialogResult.Cancel
        Try
            result = ShowThreadExceptionDialog("Windows Forms Error", t.Exception)
        Catch
            Try
                MessageBox.Show("Fatal Windows Forms Error", "Fatal Windows Forms Error", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.[Error])
            Finally
                Application.[Exit]()
            End Try
        End Try

        ' Exits the program when the user clicks Abort.
        If result = DialogResult.Abort Then
            Application.[Exit]()
        End If
    End Sub

    ''' <summary>
    ''' Shows the exception text, then writes it to the Application event log under the
    ''' ThreadException source, creating the source when missing. Creating a source normally
    ''' requires administrative rights; any failure here shows a second message and exits.
    ''' </summary>
    Private Shared Sub CurrentDomain_UnhandledException(ByVal sender As Object, _
                                                        ByVal e As UnhandledExceptionEventArgs)
        Dim errorMsg As String = "An application error occurred. Please contact the adminstrator with the following information:" & vbLf & vbLf

        ' Since we can't prevent the app from terminating, log this error to the event log.
        Try
            Dim ex As Exception = DirectCast(e.ExceptionObject, Exception)
            errorMsg = errorMsg & ex.ToString()
            MessageBox.Show(errorMsg, "Fatal Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

            If (Not EventLog.SourceExists("ThreadException")) Then
                EventLog.CreateEventSource("ThreadException", "Application")
            End If

            ' Create an EventLog instance and assign its source.
            Dim myLog As New EventLog()
            myLog.Source = "ThreadException"
            myLog.WriteEntry(errorMsg)
        Catch exc As Exception
            Try
                MessageBox.Show("Fatal Non-UI Error. Could not write the error to the event log. Reason: " & exc.Message, "Event Logging Error", MessageBoxButtons.OK, MessageBoxIcon.[Error])
            Finally
                Application.[Exit]()
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' The message includes the exception text and stack trace, and the button the user picks
    ''' decides whether the UI handler exits.
    ''' </summary>
    Private Shared Function ShowThreadExceptionDialog(ByVal title As String, ByVal e As Exception) As DialogResult
        Dim errorMsg As String = "An application error occurred. Please contact the adminstrator with the following information:" & vbLf & vbLf
        errorMsg = errorMsg & e.Message & vbLf & vbLf & "Stack Trace:" & vbLf & e.StackTrace
        Return MessageBox.Show(errorMsg, title, MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.[Error])
    End Function

    ''' <summary>
    ''' Runs when an assembly cannot be bound, and handles only the dashboard interface library.
    ''' That library is loaded by simple name, whatever version was requested. It is accepted with a
    ''' status warning when the first three characters of both version strings match, such as 2.4
    ''' against 2.4; otherwise the user is told and Nothing is returned, so binding fails.
    ''' </summary>
    Public Function AssemblyResolver(ByVal sender As Object, ByVal args As System.ResolveEventArgs) As Reflection.Assembly
        Dim oAssy As Reflection.Assembly = Nothing
        Try
            Dim sName As String = args.Name ' Requested Assembly version must match Assembly Version of thing we are loading
            If sName.StartsWith("Bradenex.DashboardRemoteInterface,", System.StringComparison.CurrentCultureIgnoreCase) Then
                sName = "Bradenex.DashboardRemoteInterface"
                oAssy = Reflection.Assembly.Load(New Reflection.AssemblyName(sName))
                ' The full names are rewritten as ';'-separated key=value text so GetValueItem can
                ' read their Version entries.
                Dim sRequest As String = UtilityToolkit.Strings.GetValueItem(args.Name.Replace(",", ";"), "Version")
                Dim sRuntime As String = UtilityToolkit.Strings.GetValueItem(oAssy.FullName.Replace(",", ";"), "Version")

                sName = "DRI mismatch: server requested " & sRequest
                sName &= " but runtime is using " & sRuntime
                If String.Compare(sRequest, 0, sRuntime, 0, 3) = 0 Then
                    StatusMsg("Warning: " & sName)
                Else
                    MsgBox("Version Problem: " & sName, MsgBoxStyle.Critical, "Incompatible Versions")
                    oAssy = Nothing
                End If
            End If
        Catch ex As Exception
            MsgBox(String.Format("Problem with resolution of {0} : {1} {2}", args.Name, ex.Message, ex.StackTrace))
        End Try
        Return oAssy
    End Function

#End Region

End Class
