Imports System.IO
Imports Microsoft.Win32

' A configuration file and an install path (cfgTool\data with the shipped control.xml, PullUpdate)
' in a new temporary folder, and frmMain started on it the way the program starts.
Friend Class TestSite
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "ictool-" & Guid.NewGuid.ToString("N"))
    Public ReadOnly InstallPath As String = Path.Combine(Root, "cd") & "/"
    Public ReadOnly ConfigFile As String = Path.Combine(Root, "cfgFiles", "site.xml")

    ''' <summary>The all-users desktop shortcut: the first run, a clean install base and File|Create Desktop Shortcut write it.</summary>
    Public Const ShortcutFile As String = "\Bradenex Configuration Tool.lnk"

    Public Sub New(Optional ByVal values As String = "")
        Directory.CreateDirectory(Path.Combine(InstallPath, "cfgTool", "data"))
        Directory.CreateDirectory(Path.Combine(InstallPath, "PullUpdate"))
        Directory.CreateDirectory(Path.GetDirectoryName(ConfigFile))
        Dim repo As String = AppDomain.CurrentDomain.BaseDirectory
        While Not Directory.Exists(Path.Combine(repo, "004_ICTool"))
            repo = Path.GetDirectoryName(repo.TrimEnd("/"c))
        End While
        File.Copy(Path.Combine(repo, "004_ICTool", "cfgTool", "data", "control.xml"), Path.Combine(InstallPath, "cfgTool", "data", "control.xml"))
        File.WriteAllText(Path.Combine(InstallPath, "cfgTool", "data", "wrapup.sql"), "")
        Dim items As String = "INSTALLCDPATH=" & InstallPath & ";SQLSERVER=127.0.0.1,1;SQLDBN=sfdocsys;HOSTNAME=localhost;sfPMSAppRoot=sfPMS;" &
            "TraceEnabled=False;ASPDBG=False;CopyPDBFiles=False;DALTraceLevel=None;" & values
        Dim xml As New Text.StringBuilder("<?xml version=""1.0"" standalone=""yes""?>" & vbLf & "<ConfigStore xmlns=""http://tempuri.org/configstore.xsd"">" & vbLf)
        For Each item In items.Split({";"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim kv = item.Split({"="c}, 2)
            xml.AppendFormat("  <cfgValue><ItemName>{0}</ItemName><Value>{1}</Value></cfgValue>", kv(0), kv(1)).Append(vbLf)
        Next
        File.WriteAllText(ConfigFile, xml.Append("</ConfigStore>").ToString)
    End Sub

    ''' <summary>The program's registry key, naming this site's file as the one to reopen.</summary>
    Public Sub NameInRegistry()
        Using reg As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\Bradenex\sfPMSiConfig")
            reg.SetValue("cfgFN-" & Application.StartupPath, ConfigFile)
            reg.SetValue("SWSURL", "http://127.0.0.1:8080/SWS/SiteUpdateService.asmx")
        End Using
    End Sub

    ''' <summary>
    ''' Clicks OK on the dialogs the program shows until disposed, after handing each to first when
    ''' given. It watches from its own thread, as a modal dialog opened while a form loads holds the
    ''' UI thread's timers.
    ''' </summary>
    Public Shared Function AnswerDialogs(Optional ByVal first As Action(Of Form) = Nothing) As IDisposable
        Dim cts As New Threading.CancellationTokenSource
        Dim answering As New ComponentModel.Component ' disposing the source would not cancel it
        AddHandler answering.Disposed, Sub() cts.Cancel()
        Dim watcher As New Threading.Thread(
            Sub()
                While Not cts.IsCancellationRequested
                    Threading.Thread.Sleep(200)
                    For Each dlg In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible AndAlso Not TypeOf f Is frmMain).ToList
                        Dim ok = Buttons(dlg).FirstOrDefault(Function(b) b.Text.Replace("&", "").Trim.ToUpper = "OK")
                        If ok IsNot Nothing Then dlg.BeginInvoke(New Action(Sub()
                                                                                 first?.Invoke(dlg)
                                                                                 ok.PerformClick()
                                                                             End Sub))
                    Next
                End While
            End Sub) With {.IsBackground = True}
        watcher.Start()
        Return answering
    End Function

    Private Shared Function Buttons(ByVal parent As Control) As IEnumerable(Of Button)
        Return parent.Controls.OfType(Of Button).Concat(parent.Controls.Cast(Of Control).SelectMany(Function(c) Buttons(c)))
    End Function

    Public Shared Function Start() As frmMain
        Dim frm As New frmMain
        frm.Show()
        Pump(1)
        Return frm
    End Function

    ''' <summary>
    ''' Closes the form and takes its handlers off cfgLogic's shared events and the engine's,
    ''' where a closed form would still answer the next test's messages.
    ''' </summary>
    Public Shared Sub Close(ByVal frm As frmMain)
        frm.Close()
        File.Delete(ShortcutFile)
        Dim owners As New List(Of Tuple(Of Type, Object)) From {Tuple.Create(GetType(cfgLogic), CObj(Nothing))}
        Dim t As Type = cfgLogic.oEngine.GetType
        While t IsNot Nothing
            owners.Add(Tuple.Create(t, CObj(cfgLogic.oEngine)))
            t = t.BaseType
        End While
        Const all = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly
        For Each owner In owners
            For Each f In owner.Item1.GetFields(all)
                Dim target As Object = If(f.IsStatic, Nothing, owner.Item2)
                Dim handlers = TryCast(f.GetValue(target), [Delegate])
                If handlers Is Nothing Then Continue For
                Dim kept As [Delegate] = Nothing
                For Each d In handlers.GetInvocationList
                    If d.Target IsNot frm Then kept = [Delegate].Combine(kept, d)
                Next
                f.SetValue(target, kept)
            Next
        Next
    End Sub

    Public Shared Sub Pump(ByVal seconds As Double)
        Dim until = Now.AddSeconds(seconds)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Public Shared Function Ctl(Of T As Control)(ByVal frm As Form, ByVal name As String) As T
        Return CType(frm.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Shows the tab pages that hold the button, as a user does, and clicks it.</summary>
    Public Shared Sub Click(ByVal frm As Form, ByVal name As String)
        Dim btn = Ctl(Of Button)(frm, name)
        Dim c As Control = btn
        While c IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
        Pump(0.2)
        btn.PerformClick()
    End Sub

    Public Shared Function MenuItem(ByVal frm As Form, ByVal path As String) As MenuItem
        Dim items As Menu.MenuItemCollection = frm.Menu.MenuItems
        Dim found As MenuItem = Nothing
        For Each caption In path.Split("|"c)
            found = items.Cast(Of MenuItem).First(Function(m) m.Text.Replace("&", "") = caption)
            items = found.MenuItems
        Next
        Return found
    End Function
End Class
