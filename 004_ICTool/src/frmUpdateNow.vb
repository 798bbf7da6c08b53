Imports System.Net
Imports Bradenex.SWSClient

''' <summary>
''' Update Now: pulls the chosen release (registry ManifestID) from the SiteUpdateService into the
''' install path, keeping the release's manifest as pullupdate\manifest.xml.
''' </summary>
Public Class frmUpdateNow

    ''' <summary>
    ''' Holds the running update's client. btnStart_Click sets it and OnExecuteComplete's Finally
    ''' clears it, so it is not Nothing exactly while an update runs. FormClosing refuses to close
    ''' in that state.
    ''' </summary>
    Private swsCl As SWSClient
    ''' <summary>
    ''' Created once with the form, so the day and folder counts chosen in its dialog carry over
    ''' between openings. They are read when Start is pressed even if the dialog was never opened.
    ''' </summary>
    Private ReadOnly rbSettings As New frmRBSettings
    Private _manifestID As String = "$\"

    ''' <summary>The proxy this machine uses for the web ("http://host:port"), or empty for none.</summary>
    Public Shared Function GetWebProxy() As String
        Try
            Dim probe As New Uri("http://www.microsoft.com/")
            Dim sysProxy As IWebProxy = WebRequest.GetSystemWebProxy()
            If sysProxy Is Nothing OrElse sysProxy.IsBypassed(probe) Then Return String.Empty
            Dim proxyUri As Uri = sysProxy.GetProxy(probe)
            If proxyUri Is Nothing OrElse proxyUri.Equals(probe) Then Return String.Empty
            Return proxyUri.GetLeftPart(UriPartial.Authority)
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    Private ReadOnly Property TargetPath As String
        Get
            Return cfgLogic.GetInstallCDPath()
        End Get
    End Property

    Private Sub frmUpdateNow_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' A registry failure is only listed, and loading goes on with the ManifestID held so far.
        ' That starting value also stays when the key cannot be opened.
        Try
            Using oReg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Bradenex\sfPMSiConfig")
                If oReg IsNot Nothing Then _manifestID = cfgLogic.GetRegValue(oReg, "ManifestID", _manifestID)
            End Using
        Catch ex As Exception
            AddStatus("Registry: " & ex.Message)
        End Try
        ' Proxy, GetManifestInfo and the four events are reached through the class name, so they
        ' are shared. The proxy must be set before the lookup, and the handlers attached below
        ' hear events from every SWSClient instance.
        SWSClient.Proxy = cfgLogic.GetCfgItemValue("Proxy")
        Dim info As SWS.SUData.ManifestInfoRow = SWSClient.GetManifestInfo(_manifestID)
        ' With no manifest info the label falls back to the raw ID.
        If info Is Nothing Then
            lblRelease.Text = "Release: " & _manifestID
        Else
            lblRelease.Text = String.Format("Release: {0} {1}", info.ManifestName, info.PrimaryVersion)
        End If
        lblTarget.Text = "Install path: " & TargetPath
        AddHandler SWSClient.SetStatus, AddressOf OnSetStatus
        AddHandler SWSClient.SetProgress, AddressOf OnSetProgress
        AddHandler SWSClient.ManifestFetched, AddressOf OnManifestFetched
        AddHandler SWSClient.ExecuteThreadComplete, AddressOf OnExecuteComplete
    End Sub

    ''' <summary>
    ''' Closing is refused while swsCl is set. Only once closing goes ahead are the shared handlers
    ''' detached, so SWSClient's events no longer hold or call the closed form.
    ''' </summary>
    Private Sub frmUpdateNow_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If swsCl IsNot Nothing Then
            e.Cancel = True
            AddStatus("Wait for the update to finish")
            Return
        End If
        RemoveHandler SWSClient.SetStatus, AddressOf OnSetStatus
        RemoveHandler SWSClient.SetProgress, AddressOf OnSetProgress
        RemoveHandler SWSClient.ManifestFetched, AddressOf OnManifestFetched
        RemoveHandler SWSClient.ExecuteThreadComplete, AddressOf OnExecuteComplete
    End Sub

    Private Sub btnRBSettings_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRBSettings.Click
        ' Only OK ticks the rollback box; cancelling leaves it as it was.
        If rbSettings.ShowDialog(Me) = DialogResult.OK Then chkRollback.Checked = True
    End Sub

    Private Sub btnStart_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStart.Click
        ' Backslashes are trimmed before the length test, so an empty path, "\" or "\\" all count
        ' as not set.
        If TargetPath.Trim("\"c).Length = 0 Then
            AddStatus("The install path is not set")
            Return
        End If
        ' Start stays disabled until OnExecuteComplete re-enables it, so this form starts one
        ' client at a time.
        btnStart.Enabled = False
        ' Every setting is copied onto the client before BeginExecute; the rollback box and dialog
        ' values are read at this moment.
        swsCl = New SWSClient(cfgLogic.GetCfgItemValue("SiteID"), Environment.UserName)
        swsCl.TargetPath = TargetPath
        swsCl.ManifestID = _manifestID
        swsCl.CreateRollbackFolder = chkRollback.Checked
        swsCl.RBDays = rbSettings.NoOfDays
        swsCl.RBFolders = rbSettings.NoOfFolders
        AddStatus("Updating " & TargetPath)
        swsCl.BeginExecute()
    End Sub

    Private Sub OnSetStatus(ByVal sender As Object, ByVal eventType As SWSClient.StatusEventType, ByVal message As String)
        ' Alert messages get an "ALERT: " prefix; AddStatus moves the work onto the form's thread.
        AddStatus(If(eventType = SWSClient.StatusEventType.Alert, "ALERT: ", String.Empty) & message)
    End Sub

    Private Sub OnSetProgress(ByVal sender As Object, ByVal eventType As SWSClient.ProgressEventType, ByVal value As Integer)
        OnUI(Sub()
                 ' Each case clamps so the ProgressBar never gets a Value outside 0..Maximum,
                 ' which it rejects with an exception. Maximum resets Value to 0 and keeps Maximum
                 ' at least 1 (a reported 0 becomes 1). Increment stops at Maximum (Maximum 10,
                 ' Value 9, increment 3 gives 10). Any other type sets the value directly,
                 ' clamped.
                 Select Case eventType
                     Case SWSClient.ProgressEventType.Maximum
                         pbProgress.Value = 0
                         pbProgress.Maximum = Math.Max(1, value)
                     Case SWSClient.ProgressEventType.Increment
                         pbProgress.Value = Math.Min(pbProgress.Maximum, pbProgress.Value + value)
                     Case Else
                         pbProgress.Value = Math.Max(0, Math.Min(pbProgress.Maximum, value))
                 End Select
             End Sub)
    End Sub

    ''' <summary>Keeps the release's manifest; the install-base clean-up reads it.</summary>
    Private Sub OnManifestFetched(ByVal sender As Object, ByVal ds As SWS.SUData)
        ' The file name is appended to TargetPath with no separator added, so the install path's
        ' trailing backslash supplies it.
        Dim fn As String = TargetPath & "pullupdate\manifest.xml"
        ' CreateDirectory does nothing when pullupdate already exists. A failure to store the
        ' manifest is caught and listed here rather than passed back to the event's raiser.
        Try
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(fn))
            ds.WriteXml(fn)
        Catch ex As Exception
            AddStatus("Could not store " & fn & ": " & ex.Message)
        End Try
    End Sub

    Private Sub OnExecuteComplete(ByVal sender As Object, ByVal e As EventArgs)
        OnUI(Sub()
                 ' The shared event also fires for other clients, so only the completion of the
                 ' client this form started is handled. Doing it inside OnUI keeps every change to
                 ' swsCl on the form's thread, as in btnStart_Click.
                 If swsCl Is Nothing OrElse sender IsNot swsCl Then Return
                 Try
                     ' Any exception coming out of EndExecute is shown and logged as a failed
                     ' update.
                     swsCl.EndExecute(swsCl.ExecuteResult)
                     AddStatus("Update complete")
                     cfgLogic.HandleLogMsg("Update Now: release " & _manifestID & " pulled into " & TargetPath)
                 Catch ex As Exception
                     AddStatus("Update failed: " & ex.Message)
                     cfgLogic.HandleLogMsg("Update Now failed: " & ex.ToString)
                 Finally
                     ' Runs on success and failure alike, so the form can be closed and Start
                     ' pressed again.
                     swsCl = Nothing
                     btnStart.Enabled = True
                 End Try
             End Sub)
    End Sub

    Private Sub AddStatus(ByVal msg As String)
        OnUI(Sub()
                 lbStatus.Items.Add(msg)
                 ' Scrolls so the newest line is visible.
                 lbStatus.TopIndex = lbStatus.Items.Count - 1
             End Sub)
    End Sub

    Private Sub OnUI(ByVal action As Action)
        ' Work arriving after the form is disposed is dropped. From another thread the action is
        ' queued with BeginInvoke and not waited for; on the form's thread it runs at once.
        If IsDisposed Then Return
        If InvokeRequired Then
            BeginInvoke(action)
        Else
            action()
        End If
    End Sub

End Class
