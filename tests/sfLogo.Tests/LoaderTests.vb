Imports System.IO
Imports Xunit

Public Class LoaderTests

    ' Started from a folder that holds another built program, the loader starts it behind
    ' its splash, then fades out and ends by itself.
    <Fact>
    Public Sub StartsTheSiblingProgramAndCloses()
        Dim built = AppDomain.CurrentDomain.BaseDirectory
        Dim folder = Path.Combine(Path.GetTempPath(), "sfLogoTest" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(folder)
        For Each fn In Directory.GetFiles(built, "*.dll")
            File.Copy(fn, Path.Combine(folder, Path.GetFileName(fn)))
        Next
        ' The target keeps its own name (its OriginalFilename); the loader runs under another.
        Dim target = Path.Combine(folder, "sfLogo.exe")
        File.Copy(Path.Combine(built, "sfLogo.exe"), target)
        File.Copy(target, Path.Combine(folder, "Loader.exe"))

        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(folder, "Loader.exe") & """")
        psi.UseShellExecute = False
        psi.WorkingDirectory = folder
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using loader = Process.Start(psi)
            Assert.True(loader.WaitForExit(60000), "the loader did not close")
        End Using

        Dim started = Directory.GetDirectories("/proc").
            Where(Function(d) File.Exists(Path.Combine(d, "cmdline"))).
            Where(Function(d)
                      Try
                          Return File.ReadAllText(Path.Combine(d, "cmdline")).Contains(target)
                      Catch
                          Return False
                      End Try
                  End Function).ToList()
        For Each d In started
            Process.GetProcessById(CInt(Path.GetFileName(d))).Kill()
        Next
        Assert.NotEmpty(started)
    End Sub

End Class
