''' <summary>Launcher options in Cache, and CacheLauncher run as its Sub Main runs it.</summary>
Public Class LauncherTests

    <Fact> Public Sub OptionsFirstOpenWritesAndShowsTheDefaults()
        Fresh()
        Dim f As New Cache.frmoptions
        f.Show()
        Assert.True(f.r_time.Checked)
        ' On first open the days box shows "1"; the test also expects mode 1, results checked, the
        ' two default paths, today's date as launchCleanDate and "0" under "launch" plus each
        ' option name.
        Assert.Equal("1", f.txt_days.Text)
        Assert.Equal(CheckState.Checked, f.o_results.CheckState)
        Assert.Equal("C:\Program Files\CCP\EVE\Cache", f.txt_path.Text)
        Assert.Equal("C:\Program Files\CCP\EVE\eve.exe", f.txt_client.Text)
        Assert.Equal(Date.Today, CDate(Cache.registryfunctions.ReadFromRegistry("launchCleanDate")))
        For Each name In Options
            Assert.Equal("0", Cache.registryfunctions.ReadFromRegistry("launch" & name))
        Next
    End Sub

    <Fact> Public Sub OptionsSaveThenReopenShowsEverySavedValue()
        Fresh()
        ' Mode 2 selects r_time2, because SaveOptions picks the radio button at index mode - 1.
        SaveOptions(2, "7", True, "/srv/game/cache", "/srv/game/client", "machonet", "tempdata")
        Dim f As New Cache.frmoptions
        f.Show()
        Assert.True(f.r_time2.Checked)
        Assert.Equal("7", f.txt_days.Text)
        Assert.Equal(CheckState.Checked, f.o_results.CheckState)
        Assert.Equal("/srv/game/cache", f.txt_path.Text)
        Assert.Equal("/srv/game/client", f.txt_client.Text)
        For Each name In Options
            Assert.Equal(name = "machonet" OrElse name = "tempdata", CType(f.Controls("c_" & name), CheckBox).Checked)
        Next
    End Sub

    <Fact> Public Sub DaysBoxTakesDigitsAndBackspaceOnly()
        ' Nothing is shown or read from the registry, so no Fresh is needed; Chr(8) is backspace,
        ' and only "a" may be marked Handled.
        Dim f As New Cache.frmoptions
        For Each key In {"a"c, "5"c, Chr(8)}
            Dim e As New KeyPressEventArgs(key)
            Raise(f.txt_days, "OnKeyPress", e)
            Assert.Equal(key = "a"c, e.Handled)
        Next
    End Sub

    <Fact> Public Sub EveryStartupCleansUnderTheSavedPathOnlyThenStartsTheClient()
        Fresh()
        Dim cachePath = MakeCache()
        Dim client = MakeClient(cachePath)
        SaveOptions(1, "1", True, cachePath, client, "clientsettings", "gameoptions", "mapdata")
        ' A last clean ten days back, with the one-day setting, leaves no doubt that a clean is
        ' due.
        Cache.registryfunctions.WriteToRegistry("launchCleanDate", Date.Today.AddDays(-10))
        CacheLauncher.frmmain.Main()
        For Each part In Parts
            ' gameoptions removes settings and mapdata removes map, beside clientsettings removing
            ' prefs.ini.
            Assert.Equal(Not {"prefs.ini", "settings", "map"}.Contains(part), Exists(cachePath, part))
        Next
        ' The prefs.ini beside the cache folder must survive, so cleaning stays under the saved
        ' path.
        Assert.True(Exists(Path.GetDirectoryName(cachePath), "prefs.ini"))
        Assert.Contains("Deleted: " & cachePath & "\settings", Assert.Single(Dialogs))
        ' After the clean, launchCleanDate must be today.
        Assert.Equal(Date.Today, CDate(Cache.registryfunctions.ReadFromRegistry("launchCleanDate")))
        ' The script writes client.started beside itself, which shows the client was started.
        Assert.True(WaitUntil(Function() File.Exists(client & ".started")))
    End Sub

    <Theory>
    <InlineData(-3, True)>
    <InlineData(-1, False)>
    Public Sub EveryFewDaysCleansOnlyWhenDue(ByVal lastClean As Integer, ByVal due As Boolean)
        Fresh()
        Dim cachePath = MakeCache()
        Dim client = MakeClient(cachePath)
        SaveOptions(2, "3", False, cachePath, client, "clientsettings", "fontdata")
        Cache.registryfunctions.WriteToRegistry("launchCleanDate", Date.Today.AddDays(lastClean))
        CacheLauncher.frmmain.Main()
        Assert.Equal(Not due, Exists(cachePath, "prefs.ini"))
        Assert.Equal(Not due, Exists(cachePath, "fonts"))
        ' mapdata is unchecked, so map stays whether or not the clean ran.
        Assert.True(Exists(cachePath, "map"))
        ' Results are off, so no box appears even when the clean ran.
        Assert.Empty(Dialogs)
        Assert.True(WaitUntil(Function() File.Exists(client & ".started")))
    End Sub

    <Fact> Public Sub NeverStartsTheClientWithoutTouchingTheCache()
        Fresh()
        Dim cachePath = MakeCache()
        Dim client = MakeClient(cachePath)
        ' Every option is checked, yet mode 3 must leave every part in place.
        SaveOptions(3, "1", True, cachePath, client, Options)
        CacheLauncher.frmmain.Main()
        Assert.True(WaitUntil(Function() File.Exists(client & ".started")))
        Assert.All(Parts, Sub(part) Assert.True(Exists(cachePath, part)))
        Assert.Empty(Dialogs)
    End Sub

    <Fact> Public Sub NoSavedCleanDateShowsTheErrorAndStartsNothing()
        Fresh()
        Dim client = MakeClient(MakeCache())
        Cache.registryfunctions.WriteToRegistry("StartMode", "3")
        ' launchCleanDate is never written here, and that gap is what brings up the error.
        Cache.registryfunctions.WriteToRegistry("launchClientPath", client)
        CacheLauncher.frmmain.Main()
        Assert.Contains("Launcher options have not been properly set", Assert.Single(Dialogs))
        ' The real launcher's process ends here. Its closed form still enabled t_init, so the
        ' settings are wiped before this thread pumps messages again and the tick finds no mode.
        Fresh()
        ' The condition is always false, so this pumps messages for the full five seconds before
        ' the file check.
        WaitUntil(Function() False)
        Assert.False(File.Exists(client & ".started"))
    End Sub

    <Fact> Public Sub AMissingClientGivesTheCouldNotStartMessage()
        Fresh()
        Dim cachePath = MakeCache()
        ' MakeCache creates no such file, so starting it fails; with no options checked, the only
        ' box is the start error.
        SaveOptions(3, "1", True, cachePath, cachePath & "/missing-client")
        CacheLauncher.frmmain.Main()
        Assert.Contains("Could not start", Assert.Single(Dialogs))
    End Sub
End Class
