''' <summary>
''' One test per job of the batch loader, each through the main window's own menus and code.
''' </summary>
<Collection("frmMain")>
Public Class JobTests

    <Fact>
    Public Sub Start_LoadsTheSavedConfigurationAndConnects()
        ' Sets pages-per-without-separator to 1 and stores a password hash. SaveConfig also writes
        ' a fresh update lock, so the start records the service version instead of checking for an
        ' update.
        SaveConfig(NewFolder(), 1, True)
        Using main As frmMain = StartMain()
            Assert.Equal("Batch Upload Tool - " & ServiceUrl, main.Text)
            ' The version kept in the configuration is the one the data layer reports at start.
            Assert.Equal(DAL(main).Version(), main.dsConfig.Config(0).ServiceVersion)
        End Using
    End Sub

    <Fact>
    Public Sub Start_FirstRunAsksForTheConfigurationAndSavesIt()
        Dim dir As String = NewFolder()
        frmConfig.SaveConfig(New dsBatchLoadConfig)
        IO.File.Delete(UpdateLockFile) ' no update ran lately: the start checks for one
        ' Built by hand rather than with StartMain, because StartMain asserts that no dialog
        ' opens.
        Dim main As New frmMain()
        ' The answer returns True for the two dialogs it fills in; WithDialogs cancels any other
        ' dialog.
        Dim dialogs As List(Of String) = WithDialogs(Sub() main.Show(),
            Function(f)
                If TypeOf f Is frmConfig Then
                    Dim cfg As frmConfig = CType(f, frmConfig)
                    ' As the user fills each tab in and leaves each box.
                    For Each entry In {(cfg.TabPage1, cfg.txtPath, dir), (cfg.TabPage2, cfg.txtDataUrl, ServiceUrl), (cfg.TabPage3, cfg.txtUID, UserName)}
                        ' The tab is selected first, as the user would select it. WriteValue
                        ' pushes the text into the bound configuration at once instead of waiting
                        ' for the box to lose focus.
                        cfg.TabControl1.SelectedTab = entry.Item1
                        entry.Item2.Text = entry.Item3
                        entry.Item2.DataBindings(0).WriteValue()
                    Next
                    ' OK saves the configuration; the asserts below expect its path in
                    ' main.dsConfig.
                    cfg.cmdOK.PerformClick()
                ElseIf TypeOf f Is frmPW Then
                    CType(f, frmPW).txtPW.Text = Password
                    CType(f, frmPW).cmdOK.PerformClick()
                End If
                Return TypeOf f Is frmPW OrElse TypeOf f Is frmConfig
            End Function)
        Using main
            Assert.Equal("Configuration", dialogs(0)) ' then Password, unless an earlier sign-in is cached
            Assert.Equal(dir, main.dsConfig.Config(0).Path)
            Assert.Equal("Batch Upload Tool - " & ServiceUrl, main.Text)
            ' The status bar reads "Ready..." once the start has run through.
            Assert.Equal("Ready...", main.StatusBar1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Configure_AsksThePasswordSyncsFoldersReadsDocTypesAndSaves()
        Dim dir As String = NewFolder("inv.2024", "timecards") ' a dot in a folder name is part of it
        ' No password is stored, so File|Configure must ask for one before the configuration
        ' dialog opens.
        SaveConfig(dir, 0, False)
        Using main As frmMain = StartMain()
            Dim dialogs As List(Of String) = WithDialogs(Sub() main.mnuConfig.PerformClick(),
                Function(f)
                    If TypeOf f Is frmPW Then
                        CType(f, frmPW).txtPW.Text = Password
                        CType(f, frmPW).cmdOK.PerformClick()
                    ElseIf TypeOf f Is frmConfig Then
                        Dim cfg As frmConfig = CType(f, frmConfig)
                        ' The folder grid sits on tpFolder.
                        cfg.TabControl1.SelectedTab = cfg.tpFolder
                        ' Both folders made active (column 7), one split by two pages (column 4).
                        For Each c In {(0, 7, CObj(True)), (1, 7, CObj(True)), (0, 4, CObj(2))}
                            ' CurrentCell is set before Value so the edit goes through the grid's
                            ' current cell, as a user's edit would.
                            cfg.grdFolders.CurrentCell = cfg.grdFolders.Rows(c.Item1).Cells(c.Item2)
                            cfg.grdFolders.CurrentCell.Value = c.Item3
                        Next
                        cfg.cmdOK.PerformClick()
                    End If
                    Return TypeOf f Is frmPW OrElse TypeOf f Is frmConfig
                End Function)
            Assert.Equal({"Password", "Configuration"}, dialogs)
            ' The folder rows come from the source folder's two subfolders, with the dot kept in
            ' the name.
            Assert.Equal({"inv.2024", "timecards"}, main.dsConfig.Folder.Select(Function(r) r.Name).OrderBy(Function(n) n))
            ' Sorted as text, "-1 True" comes before "2 True". The unsplit folder keeps pages-per
            ' -1, the other takes 2, and both end up active.
            Assert.Equal({"-1 True", "2 True"}, main.dsConfig.Folder.Select(Function(r) r.PagesPer & " " & r.Active).OrderBy(Function(n) n))
            ' The configuration file lives under LocalApplicationData, named frmConfig.sConfigFn.
            Dim saved As String = IO.File.ReadAllText(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), frmConfig.sConfigFn))
            Assert.Contains("9c0e5d7a-3b21-4d8f-a6e4-7f1b2c3d4e55", saved) ' a doc type the service offers
        End Using
    End Sub

    <Fact>
    Public Sub Process_OcrsSplitsUploadsAndRemovesTheScans()
        Dim dir As String = NewFolder("inv")
        ' A TIFF in the root starts with the separator sheet. A PDF with an upper-case extension
        ' sits in the inv subfolder, whose folder row gives one page per document.
        MakeTiff(IO.Path.Combine(dir, "batch.tif"), Separator, Page(1), Page(2), Page(3))
        MakePdf(IO.Path.Combine(dir, "inv", "scan.PDF"), Page(4), Page(5))
        SaveConfig(dir, 0, True, ("inv", 1))
        Using main As frmMain = StartMain()
            ' A run without errors opens no dialog.
            Dim dialogs As List(Of String) = WithDialogs(Sub() main.mnuProcess.PerformClick())
            Assert.Empty(dialogs)
            ' Status line D counts 2, while R, W, Z and E all stay at zero.
            Assert.Equal(2, StatusCount(main, "D"))
            Assert.Equal(0, StatusCount(main, "R") + StatusCount(main, "W") + StatusCount(main, "Z") + StatusCount(main, "E"))
            ' Searching all subfolders shows that every scan, the PDF included, was removed.
            Assert.Empty(IO.Directory.GetFiles(dir, "*", IO.SearchOption.AllDirectories))
        End Using
    End Sub

    <Fact>
    Public Sub Process_ReportsAWrongPasswordAndKeepsTheScans()
        Dim dir As String = NewFolder()
        MakeTiff(IO.Path.Combine(dir, "batch.tif"), Separator, Page(1))
        Dim cfg As dsBatchLoadConfig = SaveConfig(dir, 0, True)
        ' Hashed with the same "user@" salt as SaveConfig but over the wrong word, so the stored
        ' credential does not match.
        cfg.Config(0).UserPw = UtilityToolkit.IO.HashForString("wrong", UserName & "@")
        ' Saved again because SaveConfig already wrote the good hash to disk.
        frmConfig.SaveConfig(cfg)
        Using main As frmMain = StartMain()
            Assert.Empty(WithDialogs(Sub() main.mnuProcess.PerformClick()))
            ' A failed sign-in shows only in the status bar, with no dialog.
            Assert.Equal("Bad credentials ...", main.StatusBar1.Text)
            Assert.True(IO.File.Exists(IO.Path.Combine(dir, "batch.tif")))
        End Using
    End Sub

    <Fact>
    Public Sub Process_StopsOnAFolderMissingFromTheCatalogAndKeepsTheScans()
        Dim dir As String = NewFolder("inv")
        MakeTiff(IO.Path.Combine(dir, "batch.tif"), Separator, Page(1))
        Dim cfg As dsBatchLoadConfig = SaveConfig(dir, 0, True, ("inv", 1))
        ' The catalog path names a folder the service does not have.
        cfg.Folder(0).CatalogPath = "\NoSuchFolder"
        frmConfig.SaveConfig(cfg)
        Using main As frmMain = StartMain()
            ' The window stays open until the menu's handler returns, as with a message loop.
            AddHandler main.FormClosing, Sub(s, e) e.Cancel = (e.CloseReason = CloseReason.ApplicationExitCall)
            ' WithDialogs reports a message box as "caption: text", so the error text ends the
            ' single entry.
            Assert.EndsWith(": Folder does not exist in catalog: \NoSuchFolder", WithDialogs(Sub() main.mnuProcess.PerformClick()).Single())
            ' Nothing is counted in D and the scan stays in place.
            Assert.Equal(0, StatusCount(main, "D"))
            Assert.True(IO.File.Exists(IO.Path.Combine(dir, "batch.tif")))
        End Using
    End Sub

    <Fact>
    Public Sub CheckForUpdate_AsksTheUpdateService()
        SaveConfig(NewFolder(), 1, True)
        Using main As frmMain = StartMain()
            main.dsConfig.Config(0).ServiceVersion = String.Empty ' as after File|Configure
            ' Remembers whether the update folder existed, so the cleanup removes only what this
            ' test made.
            Dim fn As String = IO.Path.Combine(UpdateFolder, "readme.txt"), existed As Boolean = IO.Directory.Exists(UpdateFolder)
            ' With no published file, the check finds nothing newer.
            Assert.StartsWith("Update Available: This application seems up-to-date.", WithDialogs(Sub() main.mnuUpdate.PerformClick()).Single())
            IO.Directory.CreateDirectory(UpdateFolder)
            IO.File.WriteAllText(fn, "Batch Upload Tool update") ' the site publishes a file the program lacks
            Try
                Assert.StartsWith("Update Available: An update is available.", WithDialogs(Sub() main.mnuUpdate.PerformClick()).Single())
            Finally
                If existed Then IO.File.Delete(fn) Else IO.Directory.Delete(UpdateFolder, True)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AboutAndExit_ShowTheVersionAndEndTheSession()
        SaveConfig(NewFolder(), 1, True)
        ' Not in a Using block, because File|Exit ends the session itself.
        Dim main As frmMain = StartMain()
        Dim about As String = Nothing
        ' The answer reads the version label and returns False, so WithDialogs then cancels About.
        WithDialogs(Sub() main.mnuAbout.PerformClick(), Function(f)
                                                             about = CType(f, frmAbout).lblVersion.Text
                                                             Return False
                                                         End Function)
        Assert.StartsWith(frmAbout.VersionNow, about)
        ' While the window runs, AuthenticateWS with the saved configuration returns "OK".
        Assert.Equal("OK", frmConfig.AuthenticateWS(DAL(main), main.dsConfig))
        ' While signed in, Hello does not give "Hello World!"; after File|Exit it does, which is
        ' how the test sees the session end.
        Assert.NotEqual("Hello World!", DAL(main).Hello())
        main.mnuExit.PerformClick()
        Assert.Equal("Hello World!", DAL(main).Hello())
    End Sub

End Class
