Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Windows.Forms

' The dialogs frmMain opens, run as it opens them.
Public Class DialogsTests

    ''' <summary>
    ''' Pumps the message loop every 20 ms until done returns True or the given seconds pass. It
    ''' returns either way, so the caller must check the outcome itself.
    ''' </summary>
    Private Shared Sub WaitFor(ByVal done As Func(Of Boolean), ByVal seconds As Integer)
        Dim until = Now.AddSeconds(seconds)
        While Not done() AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>
    ''' Searches child controls at every depth and takes the first match. Indexing the empty result
    ''' throws when no control has that name.
    ''' </summary>
    Private Shared Function Ctl(Of T As Control)(ByVal frm As Form, ByVal name As String) As T
        Return CType(frm.Controls.Find(name, True)(0), T)
    End Function

    ' Finish tab warm-up: the site's pages are requested and their answers listed.
    <Fact>
    Public Sub WarmupListsWhatTheSiteAnswered()
        ' The upper bound is exclusive, so the port falls between 20000 and 39999.
        Dim port As Integer = New Random().Next(20000, 40000)
        Dim listener As New HttpListener
        listener.Prefixes.Add(String.Format("http://127.0.0.1:{0}/", port))
        listener.Start()
        Dim served As New List(Of String)
        ' The listener thread answers exactly two requests: 200 for /sfPMS/ and 404 for any other
        ' path. Each answer has the 4-byte body "warm", which is why the first result reports 4
        ' chars.
        Dim server As New Threading.Thread(Sub()
                                               For i = 1 To 2
                                                   Dim ctx = listener.GetContext()
                                                   served.Add(ctx.Request.Url.AbsolutePath)
                                                   ctx.Response.StatusCode = If(ctx.Request.Url.AbsolutePath = "/sfPMS/", 200, 404)
                                                   Dim body = System.Text.Encoding.UTF8.GetBytes("warm")
                                                   ctx.Response.OutputStream.Write(body, 0, body.Length)
                                                   ctx.Response.Close()
                                               Next
                                           End Sub)
        server.Start()
        Try
            Using wu As New frmWarmup
                ' The base URL has no trailing slash. The two requests it leads to are checked
                ' through the served list at the end.
                wu.WarmupServer(String.Format("http://127.0.0.1:{0}/sfPMS", port), "BradenexSetup", "", Guid.Empty.ToString, True)
                Dim results = wu.Results
                Assert.StartsWith(String.Format("http://127.0.0.1:{0}/sfPMS/: 200 OK, 4 chars", port), results(0))
                Assert.Contains(": 404 ", results(1))
                Assert.Equal("Warm-up finished", results(2))
            End Using
        Finally
            ' Stopping the listener in Finally frees the port even when an assertion fails.
            listener.Stop()
        End Try
        ' served is filled in the order the requests arrived, so this also checks their order.
        Assert.Equal({"/sfPMS/", "/sfPMS/util/dv.ashx/ci/json"}, served)
    End Sub

    ' Page trace offer: Yes means disable, and the offer's date is stored so it does not return.
    <Fact>
    Public Sub PageTraceOfferAnswersYesAndIsDated()
        ' The date is blanked first, so the check at the end can only pass if the dialog stores
        ' today's date.
        cfgLogic.SetCfgItemValue("TraceOfferDate", "")
        Using dlg As New frmPageTraceSettings
            dlg.Show()
            Ctl(Of Button)(dlg, "btnDisable").PerformClick()
            Assert.Equal(DialogResult.Yes, dlg.DialogResult)
            dlg.Close()
        End Using
        Assert.Equal(Today, cfgLogic.GetCfgItemDateValue("TraceOfferDate"))
    End Sub

    ' CST selection: the screens come from the external database package; without the system
    ' database the choice cannot be stored, so OK stays off.
    <Fact>
    Public Sub SelectCstListsThePackageScreens()
        ' A fresh install CD folder under temp holds the package. Its CSTData lists 0301000 twice
        ' and 0101000 once.
        Dim cd = Path.Combine(Path.GetTempPath(), "ictool-cd-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(cd, "PackageData"))
        File.WriteAllText(Path.Combine(cd, "PackageData", "sf4c_package_2.xml"),
            "<RawSchema><CSTData><ScreenID>0301000</ScreenID></CSTData><CSTData><ScreenID>0101000</ScreenID></CSTData><CSTData><ScreenID>0301000</ScreenID></CSTData></RawSchema>")
        cfgLogic.SetCfgItemValue("INSTALLCDPATH", cd)
        cfgLogic.SetCfgItemValue("SQLSERVER", "127.0.0.1,1")
        Using dlg As New frmSelectCST
            dlg.Show()
            ' The three entries must come out sorted and without duplicates: 0101000, then
            ' 0301000.
            Assert.Equal({"0101000", "0301000"}, Ctl(Of CheckedListBox)(dlg, "clbScreens").Items.Cast(Of String))
            ' The first listed screen starts checked.
            Assert.True(Ctl(Of CheckedListBox)(dlg, "clbScreens").GetItemChecked(0))
            Assert.False(Ctl(Of Button)(dlg, "btnOK").Enabled)
            dlg.Close()
        End Using
    End Sub

    ' XTS actions editor: a new row's defaults land in their own columns (TDGroup is column 1).
    <Fact>
    Public Sub XtsActionNewRowDefaultsFollowTheColumns()
        ' The handler is called on a separate grid built from clones of dgConfig's columns, so the
        ' form's own grid is left untouched.
        Using frm As New frmXtsActions
            Dim dgConfig = Ctl(Of DataGridView)(frm, "dgConfig")
            Dim grid As New DataGridView
            For Each col As DataGridViewColumn In dgConfig.Columns
                grid.Columns.Add(CType(col.Clone, DataGridViewColumn))
            Next
            grid.Rows.Add()
            ' NewRow_DefaultValuesNeeded is private, so it is found by reflection and invoked with
            ' the new grid as sender.
            Dim handler = GetType(frmXtsActions).GetMethod("NewRow_DefaultValuesNeeded", BindingFlags.NonPublic Or BindingFlags.Instance)
            handler.Invoke(frm, {grid, New DataGridViewRowEventArgs(grid.Rows(0))})
            ' Cells are looked up by DataPropertyName, so these checks hold whatever order the
            ' columns are in.
            Dim cellOf = Function(prop As String) grid.Rows(0).Cells(dgConfig.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = prop).Index).Value
            Assert.Equal(Guid.Empty, cellOf("TDKeyMapKey"))
            Assert.Equal("(new)", cellOf("TDActionType"))
            Assert.Equal("H", cellOf("TDStatus"))
            Assert.Equal(0, cellOf("FailCount"))
            Assert.IsType(Of Date)(cellOf("Scheduled"))
        End Using
    End Sub

    ' Update Now: the release named in the registry is pulled from the SiteUpdateService
    ' replacement into the install path, with its manifest kept in pullupdate.
    <Fact>
    Public Sub UpdateNowPullsTheReleaseIntoTheInstallPath()
        Dim root = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up parent folders from the test output until it reaches the folder holding
        ' Backend.sln.
        While Not File.Exists(Path.Combine(root, "Backend.sln"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        End While
        ' Runs the stub server script through sh and waits for it to exit before the service is
        ' used.
        Dim starter = Process.Start(New ProcessStartInfo("sh", Path.Combine(root, "stubs", "start-servers.sh")) With {.UseShellExecute = False})
        starter.WaitForExit()
        ' The release folder is named after the ManifestID written to the registry below. Its
        ' readme.txt is what must arrive in the install path.
        Dim release = Path.Combine(root, "stubs", "web", "SWS", "App_Data", "Tests", "ICToolUpdateNow")
        Directory.CreateDirectory(release)
        File.WriteAllText(Path.Combine(release, "readme.txt"), "release notes")
        Using reg = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Bradenex\sfPMSiConfig")
            reg.SetValue("ManifestID", "ICToolUpdateNow")
        End Using
        Bradenex.SWSClient.SWSClient.SetServiceURL("http://127.0.0.1:8080/SWS/SiteUpdateService.asmx")
        ' After pointing the client at the stub service, the cached manifest is flushed so one
        ' fetched earlier is not reused.
        Bradenex.SWSClient.SWSClient.FlushManifestInfo()
        Dim cd = Path.Combine(Path.GetTempPath(), "ictool-cd-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cd)
        cfgLogic.SetCfgItemValue("INSTALLCDPATH", cd)
        cfgLogic.SetCfgItemValue("SiteID", "TestSite")
        cfgLogic.SetCfgItemValue("Proxy", "")

        Try
            Using dlg As New frmUpdateNow
                dlg.Show()
                Ctl(Of Button)(dlg, "btnStart").PerformClick()
                Dim status = Ctl(Of ListBox)(dlg, "lbStatus")
                ' Waits up to 60 seconds for any status line starting with "Update ", success or
                ' not, and then requires "Update complete".
                WaitFor(Function() status.Items.Cast(Of String).Any(Function(s) s.StartsWith("Update ")), 60)
                Assert.Contains("Update complete", status.Items.Cast(Of String))
                dlg.Close()
            End Using
        Finally
            ' The registry value is removed even on failure, so later runs do not pull this
            ' release.
            Using reg = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Bradenex\sfPMSiConfig")
                reg.DeleteValue("ManifestID", False)
            End Using
        End Try
        Assert.Equal("release notes", File.ReadAllText(Path.Combine(cd, "readme.txt")))
        Assert.True(File.Exists(Path.Combine(cd, "pullupdate", "manifest.xml")))
    End Sub

End Class
