' Splash form that looks in its own folder for another executable, starts it, and then polls it on
' a timer while a progress bar advances. The form's opacity doubles as state: any value below 1
' switches the timer into a fade-out that closes the form. Load sets up the scan and launch; each
' tick then checks whether the launch failed, whether the child exited, or whether it has become
' input idle. Trace output also goes to a log file when a marker file exists.
Imports Microsoft.Win32

Public Class frmLogoMain
    Private Sub frmLogo_Closed(sender As Object, e As System.EventArgs) Handles MyBase.Closed
        TraceMsg("Logo closed")
    End Sub

    Private Sub TraceMsg(ByVal msg As String)

        ' Each message is prefixed with the current time before it is traced or logged.
        msg = Now.ToLongTimeString & ": " & msg
        Trace.WriteLine(msg)
        ' The log file is appended to only when the marker file is present, so normal runs only
        ' trace.
        If System.IO.File.Exists("c:\bradenex\sfDash.dev") Then
            System.IO.File.AppendAllText("c:\bradenex\sfLogo.log", msg & vbNewLine)
        End If
    End Sub

    Sub New()

        InitializeComponent()

    End Sub

    Public Sub AlertMsg(ByVal msg)
        TraceMsg(msg)
        MsgBox(msg, MsgBoxStyle.OkOnly, "Bradenex Loader")
    End Sub

    Public Sub LoadingNow(ByVal sMsg As String)
        TraceMsg(sMsg)
        Label1.Text = sMsg
        ' Forces an immediate repaint, because this is called from Load on the UI thread before
        ' paint messages are handled.
        Label1.Update()
    End Sub

    Private Sub GetProcessFromEnvironment()
        Dim filename = String.Empty
        Dim files() As String = System.IO.Directory.GetFiles(Application.StartupPath, "*.exe")
        For Each fn As String In files
            ' Skips the loader's own executable, comparing paths without regard to case.
            If String.Compare(fn, Application.ExecutablePath, True) <> 0 Then
                Try
                    Dim fvi As FileVersionInfo = FileVersionInfo.GetVersionInfo(fn)
                    TraceMsg(String.Format("Found {0}[{4}], {1} - {2} of {3}", fn, fvi.FileDescription, fvi.Comments, fvi.ProductName, fvi.OriginalFilename))
                    If String.Compare(System.IO.Path.GetFileName(fn), fvi.OriginalFilename, True) = 0 Then
                        If fvi.LegalCopyright.Length > 0 Then
                            TraceMsg(String.Format("Selected {0}, v={1}", fn, fvi.FileVersion))
                            filename = fn
                            LoadingNow(IIf(fvi.FileDescription.Length > 0, fvi.FileDescription, fvi.ProductName))
                            Exit For
                        End If
                    End If
                Catch ex As Exception
                    ' A file whose version info cannot be read or checked is logged and skipped,
                    ' and the scan goes on.
                    TraceMsg(ex.ToString)
                End Try
            End If
        Next
        ' Stays empty when no file qualified, which Load reads as "not found".
        Me.ProcessFileName = filename
    End Sub

    Private _ParentProcess As String = String.Empty
    Private _ProcessFileName As String = String.Empty

    Private NextProcess As Process
    Private IsReady As Boolean = False
    Private StartedLoading As Date = Now

    Private Property ProcessFileName() As String
        Get
            Return _ProcessFileName
        End Get
        Set(ByVal value As String)
            _ProcessFileName = value
        End Set
    End Property

    Friend oReg As RegistryKey

    Public Shared Function GetRegValue(oreg As RegistryKey, vName As String, defaultValue As Integer) As Integer
        Dim v As Object = oreg.GetValue(vName)
        ' A missing value yields the default; a stored value is returned through implicit
        ' conversion to Integer.
        If v Is Nothing Then Return defaultValue
        Return v
    End Function

    Public Shared Function GetRegValue(oreg As RegistryKey, vName As String, defaultValue As String) As String
        Dim v As String = oreg.GetValue(vName)
        If v Is Nothing Then Return defaultValue
        Return v
    End Function


    Private Sub frmLogoMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        TraceMsg("Logo displayed, " & Environment.Version.ToString)

        Threading.Thread.CurrentThread.Name = "UIThread"

        If Environment.CommandLine.IndexOf("-dbg") > 0 Then
            MsgBox("connect debug now")
        End If

        ' Shown before the scan so the splash is visible while the folder is read.
        Me.Show()
        GetProcessFromEnvironment()
        ProgressBar1.Maximum = 100
        If ProcessFileName.Length = 0 Then
            Me.Visible = False
            AlertMsg("Unable to find application files -- please contact support")
            ' Below 1, so the first tick takes the fade branch and closes the form after the
            ' alert.
            Me.Opacity = 0.99
        Else
            NextProcess = Process.Start(ProcessFileName)
        End If
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ProgressBar1.Increment(1)
        ' Fade mode: opacity drops 0.01 per tick until below 0.55, e.g. from 0.9 that takes about
        ' 36 ticks.
        If Me.Opacity < 1.0 Then
            Me.Opacity -= 0.01
            If Me.Opacity < 0.55 Then
                ProgressBar1.Value = 99
                Timer1.Stop()
                ProgressBar1.Refresh()
                Me.Close()
            End If
        ElseIf NextProcess Is Nothing Then
            ProgressBar1.Value = 99
            Me.Visible = False
            ' After the modal alert the timer restarts and this 0.6 opacity fades out in about 6
            ' ticks.
            Me.Opacity = 0.6
            Timer1.Stop()
            AlertMsg("Application failed to load - please contact support")
            Timer1.Start()
        ElseIf NextProcess.HasExited Then
            ProgressBar1.Value = 99
            Me.Visible = False
            Me.Opacity = 0.6
            Timer1.Stop()
            AlertMsg("Application loaded, but terminated - please contact support")
            Timer1.Start()
        ElseIf NextProcess.WaitForInputIdle(0) Then
            If ProgressBar1.Value < 50 Then
                ProgressBar1.Value = 55
            End If
            TraceMsg("Target Process now Input Idle")
            ' Shortens the tick so the fade that starts at 0.9 on the next tick finishes quickly.
            Timer1.Interval = 20
            ProgressBar1.Refresh()
            Me.Opacity = 0.9
        Else
            ' If the child never becomes input idle, fading begins after 18 seconds anyway.
            If Now.Subtract(StartedLoading).TotalSeconds > 18 Then
                Me.Opacity = 0.99
            End If
        End If
    End Sub
End Class
