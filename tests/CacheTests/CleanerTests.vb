''' <summary>Cache's main window, its clean window and its About window.</summary>
Public Class CleanerTests

    ''' <summary>
    ''' ControlCollection's string indexer returns Nothing when no control has that name, so every
    ''' Options entry must match a "c_" check box, or the caller's use of the result throws.
    ''' </summary>
    Private Shared Function Box(ByVal f As Form, ByVal name As String) As CheckBox
        Return CType(f.Controls("c_" & name), CheckBox)
    End Function

    <Fact> Public Sub FirstStartWritesAndShowsTheDefaults()
        Fresh()
        Dim f As New Cache.frmmain
        f.Show()
        ' The first Show after Fresh must both display the default path and write it to the
        ' registry, with "0" stored and an unchecked box for each option.
        Assert.Equal("C:\Program Files\CCP\EVE\Cache", f.txt_path.Text)
        Assert.Equal(f.txt_path.Text, Cache.registryfunctions.ReadFromRegistry("CachePath"))
        For Each name In Options
            Assert.Equal("0", Cache.registryfunctions.ReadFromRegistry(name))
            Assert.Equal(CheckState.Unchecked, Box(f, name).CheckState)
        Next
    End Sub

    <Fact> Public Sub ClosingSavesThePathAndOptionsForTheNextStart()
        Fresh()
        Dim f As New Cache.frmmain
        f.Show()
        f.txt_path.Text = "/srv/game/cache"
        Box(f, "machonet").Checked = True
        Box(f, "tempdata").Checked = True
        ' Only closing the form saves anything here, so the second instance can show these values
        ' only if Close writes them.
        f.Close()
        Dim again As New Cache.frmmain
        again.Show()
        Assert.Equal("/srv/game/cache", again.txt_path.Text)
        For Each name In Options
            ' Checked is expected for exactly the two options set above; any other box coming back
            ' checked fails.
            Assert.Equal(name = "machonet" OrElse name = "tempdata", Box(again, name).Checked)
        Next
    End Sub

    Private Shared Sub Clean(ByVal cachePath As String, ByVal ParamArray checks As String())
        Dim f As New Cache.frmmain
        f.Show()
        f.txt_path.Text = cachePath
        For Each name In checks
            Box(f, name).Checked = True
        Next
        ' Assert.False checks the button right after the click handler returns; WaitUntil then
        ' pumps messages for up to five seconds until the button is enabled again.
        Raise(f.btn_clean, "OnClick", EventArgs.Empty)
        Assert.False(f.btn_clean.Enabled)
        Assert.True(WaitUntil(Function() f.btn_clean.Enabled))
    End Sub

    <Fact> Public Sub CleanDeletesTheCheckedPartsOnlyAndListsThem()
        Fresh()
        Dim cachePath = MakeCache()
        ' Removing the temp folder first means the tempdata option finds nothing there, which the
        ' result must report as "Did Not Exist".
        Directory.Delete(Path.Combine(cachePath, "temp"), True)
        Clean(cachePath, "clientsettings", "cachedpictures", "tempdata")
        For Each part In Parts
            ' Three checked options must remove four parts: clientsettings takes prefs.ini,
            ' cachedpictures takes pictures and texture, and tempdata takes the already missing
            ' temp.
            Assert.Equal(Not {"prefs.ini", "pictures", "texture", "temp"}.Contains(part), Exists(cachePath, part))
        Next
        ' Dialogs stores caption, ": ", then text, so "Cleaning Result" must be the box's caption.
        Dim result = Assert.Single(Dialogs)
        Assert.StartsWith("Cleaning Result", result)
        Assert.Contains("Deleted: " & cachePath & "\prefs.ini", result)
        Assert.Contains("Deleted: " & cachePath & "\texture", result)
        Assert.Contains("Did Not Exist: " & cachePath & "\temp", result)
        ' gameoptions was left unchecked, so the result must never mention the settings folder.
        Assert.DoesNotContain("\settings", result)
    End Sub

    <Fact> Public Sub CleanWithNothingCheckedDeletesNothing()
        Fresh()
        Dim cachePath = MakeCache()
        Clean(cachePath)
        Assert.All(Parts, Sub(part) Assert.True(Exists(cachePath, part)))
        ' The result box still appears with nothing checked, but it must list no deletions.
        Assert.DoesNotContain("Deleted", Assert.Single(Dialogs))
    End Sub

    <Fact> Public Sub DraggingTheBackgroundMovesTheWindow()
        Fresh()
        Dim f As New Cache.frmmain
        f.Show()
        Dim left = f.Left, top = f.Top
        Cursor.Position = New Point(300, 300)
        Raise(f, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 150, 100, 0))
        Cursor.Position = New Point(305, 298)
        Raise(f, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 155, 98, 0))
        Raise(f, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 155, 98, 0))
        ' The cursor moved by +5 and -2 between the mouse down and the move, so the window must
        ' shift by exactly that amount.
        Assert.Equal(left + 5, f.Left)
        Assert.Equal(top - 2, f.Top)
    End Sub

    <Fact> Public Sub AboutOpensFilledOnceAndClosesWithTheMainWindow()
        Fresh()
        Dim f As New Cache.frmmain
        f.Show()
        Raise(f.btn_about, "OnClick", EventArgs.Empty)
        Raise(f.btn_about, "OnClick", EventArgs.Empty)
        ' Two clicks must leave a single About form open, so the second click opens no new one.
        Dim about = Assert.Single(Application.OpenForms.OfType(Of Cache.frmabout)())
        Assert.StartsWith("Cache Cleaner is a small utility", about.lbl_about.Text)
        f.Close()
        Assert.True(about.IsDisposed)
    End Sub
End Class
