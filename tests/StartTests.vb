Imports System.IO

Public Class StartTests

    <Fact>
    Public Sub FirstStartUpgradesOnceSeedsTheAccessCodeAndKeepsTheDefaults()
        ' The program started as a user starts it, with a settings folder of its own.
        Dim SettingsFolder As String = Path.Combine(Path.GetTempPath(), "assettrac-start-" & Guid.NewGuid().ToString("N"))
        ' Removing the old log keeps the wait loop from matching a line written by an earlier run.
        File.Delete(LogPath())
        ' UseShellExecute must be False for the environment variable set below to reach the
        ' process.
        Dim Start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AssetTracReporting.exe") & """") With {.UseShellExecute = False}
        ' Under Mono, user settings are stored below XDG_DATA_HOME, so user.config lands in the
        ' temporary folder.
        Start.EnvironmentVariables("XDG_DATA_HOME") = SettingsFolder
        Using Program As Process = Process.Start(Start)
            ' Polls every 100 ms for up to 300 tries, about 30 seconds, until the version line is
            ' logged.
            For Wait As Integer = 1 To 300
                If File.Exists(LogPath()) AndAlso File.ReadAllText(LogPath()).Contains("AIM RFID Management version: 1.0.0.0") Then Exit For
                Threading.Thread.Sleep(100)
            Next
            ' The program stays open as a window, so it is killed once it has started.
            Program.Kill()
        End Using
        Assert.Contains("AIM RFID Management version: 1.0.0.0", File.ReadAllText(LogPath()))
        Dim UserConfig As String = File.ReadAllText(Directory.GetFiles(SettingsFolder, "user.config", SearchOption.AllDirectories).Single())
        ' Searching from the SettingsUpgraded name checks a True that comes after that entry, not
        ' any True earlier in the file.
        Assert.Contains("<value>True</value>", UserConfig.Substring(UserConfig.IndexOf("""SettingsUpgraded""")))
        Assert.Contains("<value>6050CE63E4BCE6764CB34CAC51FB44D1</value>", UserConfig)
        Assert.Contains("<value>Dsn=GE-Draviria_SQLverOfOracle</value>", UserConfig)
        Directory.Delete(SettingsFolder, True)
    End Sub

    <Fact>
    Public Sub LoadKeepsAStoredAccessCode()
        OnUiThread(
            Sub()
                Settings.InstalledResourceCode = "stored hash"
                ShowMain().Close()
                ' Loading the main form must not overwrite an access code that is already stored.
                Assert.Equal("stored hash", Settings.InstalledResourceCode)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainMenu()
        OnUiThread(
            Sub()
                Dim Main As frmMain = ShowMain()
                Main.btnExit.PerformClick()
                ' Closing a form that has been shown also disposes it.
                Assert.True(Main.IsDisposed)
            End Sub)
    End Sub

End Class
