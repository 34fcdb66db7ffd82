''' <summary>
''' Lets the user view and change the cache-cleaning options that are kept in the registry. On load
''' it writes a default for each missing value, then fills the radio buttons, check boxes and text
''' boxes from the stored values. Save writes each control back under the same value names and
''' closes, while Close leaves the stored values as they are. The remaining handlers only recolor
''' buttons under the pointer and set tooltip text describing what each check box option clears.
''' </summary>
Public Class frmoptions

    Private frm_main As frmmain
    Private _StartXY As Point

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Closes without writing anything, so edits made in the dialog are dropped; only the defaults
    ''' Load wrote for missing values stay stored.
    ''' </summary>
    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' MouseHover fires once the pointer rests on the button; the matching MouseLeave handler
    ''' restores white, so the orange lasts only while the pointer is over it. The save button pair
    ''' below works the same way.
    ''' </summary>
    Private Sub btn_close_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.MouseHover
        Me.btn_close.ForeColor = Color.Orange
    End Sub

    Private Sub btn_close_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.MouseLeave
        Me.btn_close.ForeColor = Color.White
    End Sub

    Private Sub btn_save_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.MouseHover
        Me.btn_save.ForeColor = Color.Orange
    End Sub

    Private Sub btn_save_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.MouseLeave
        Me.btn_save.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Only digits and Backspace are accepted; with MaxLength 3 a typed value
    ''' stays within 0 to 999, and the box can still be left empty.
    ''' </summary>
    Private Sub txt_days_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_days.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Each setting is seeded with a default when the read gives Nothing, so a first run leaves
    ''' every value name stored before the controls are filled, and Save later writes back under
    ''' exactly these names.
    ''' </summary>
    Private Sub frmoptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sDate As Date = Date.Today
        Dim sDatestor As Date
        If registryfunctions.ReadFromRegistry("launchCleanDate") Is Nothing Then
            WriteToRegistry("launchCleanDate", sDate)
            sDatestor = sDate
        Else : sDatestor = ReadFromRegistry("launchCleanDate")
        End If
        ' _StartXY still holds its default of (0,0) here, so the form moves 20 pixels right and 20
        ' down: a Left of 100 becomes 120. The pointer position is captured only after this move.
        Me.Left = Me.Left + (20 - _StartXY.X)
        Me.Top = Me.Top + (20 - _StartXY.Y)
        _StartXY = System.Windows.Forms.Control.MousePosition
        ' Each branch reads the value again; 1, 2 and 3 select the matching radio button and any
        ' other value selects the first one.
        If ReadFromRegistry("StartMode") = 1 Then
            r_time.Checked = True
        ElseIf ReadFromRegistry("StartMode") = 2 Then
            r_time2.Checked = True
        ElseIf ReadFromRegistry("StartMode") = 3 Then
            r_time3.Checked = True
        Else
            r_time.Checked = True
        End If
        ' StartDays and Auto_DisplayResults get text defaults, so on a first run CheckFormat
        ' receives the text "Checked", and after a save it receives whatever WriteToRegistry
        ' stored from o_results.CheckState.
        If ReadFromRegistry("StartDays") Is Nothing Then
            WriteToRegistry("StartDays", "1")
        End If
        If ReadFromRegistry("Auto_DisplayResults") Is Nothing Then
            WriteToRegistry("Auto_DisplayResults", "Checked")
        End If
        ' Read under the same spelling it is written with: value names can be case-sensitive.
        o_results.CheckState = CheckFormat(ReadFromRegistry("Auto_DisplayResults"))
        txt_days.Text = ReadFromRegistry("StartDays")
        ' Both branches end by reading the value back, so the box shows what the registry holds
        ' after any default is written rather than the literal path itself.
        If ReadFromRegistry("launchcachepath") Is Nothing Then
            WriteToRegistry("launchcachepath", "C:\Program Files\CCP\EVE\Cache")
            txt_path.Text = ReadFromRegistry("launchcachepath")
        Else
            txt_path.Text = ReadFromRegistry("launchcachepath")
        End If
        If ReadFromRegistry("launchClientPath") Is Nothing Then
            WriteToRegistry("launchClientPath", "C:\Program Files\CCP\EVE\eve.exe")
            txt_client.Text = ReadFromRegistry("launchClientPath")
        Else
            txt_client.Text = ReadFromRegistry("launchClientPath")
        End If
        ' The nine clean flags all default to "0" and are seeded before any check box is filled,
        ' so the nine CheckFormat reads below come only after every default has been written.
        If ReadFromRegistry("launchclientsettings") Is Nothing Then
            WriteToRegistry("launchclientsettings", "0")
        End If
        If ReadFromRegistry("launchgameoptions") Is Nothing Then
            WriteToRegistry("launchgameoptions", "0")
        End If
        If ReadFromRegistry("launchbrowsersettings") Is Nothing Then
            WriteToRegistry("launchbrowsersettings", "0")
        End If
        If ReadFromRegistry("launchcachedpictures") Is Nothing Then
            WriteToRegistry("launchcachedpictures", "0")
        End If
        If ReadFromRegistry("launchmachonet") Is Nothing Then
            WriteToRegistry("launchmachonet", "0")
        End If
        If ReadFromRegistry("launchmapdata") Is Nothing Then
            WriteToRegistry("launchmapdata", "0")
        End If

        If ReadFromRegistry("launchshaderdata") Is Nothing Then
            WriteToRegistry("launchshaderdata", "0")
        End If
        If ReadFromRegistry("launchfontdata") Is Nothing Then
            WriteToRegistry("launchfontdata", "0")
        End If
        If ReadFromRegistry("launchtempdata") Is Nothing Then
            WriteToRegistry("launchtempdata", "0")
        End If
        c_clientsettings.CheckState = CheckFormat(ReadFromRegistry("launchclientsettings"))
        c_gameoptions.CheckState = CheckFormat(ReadFromRegistry("launchgameoptions"))
        c_browsersettings.CheckState = CheckFormat(ReadFromRegistry("launchbrowsersettings"))
        c_cachedpictures.CheckState = CheckFormat(ReadFromRegistry("launchcachedpictures"))
        c_machonet.CheckState = CheckFormat(ReadFromRegistry("launchmachonet"))
        c_mapdata.CheckState = CheckFormat(ReadFromRegistry("launchmapdata"))
        c_shaderdata.CheckState = CheckFormat(ReadFromRegistry("launchshaderdata"))
        c_fontdata.CheckState = CheckFormat(ReadFromRegistry("launchfontdata"))
        c_tempdata.CheckState = CheckFormat(ReadFromRegistry("launchtempdata"))

    End Sub

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        Dim sTimer As String
        ' The checks run in order and a later one overwrites an earlier one, so r_time3 wins if
        ' several are checked; Load always checks one of the three radio buttons before the user
        ' sees the form.
        If r_time.Checked = True Then
            sTimer = "1"
        End If
        If r_time2.Checked = True Then
            sTimer = "2"
        End If
        If r_time3.Checked = True Then
            sTimer = "3"
        End If
        WriteToRegistry("StartMode", sTimer)
        ' Written as typed, without parsing, so Load later shows exactly the same text in the box.
        WriteToRegistry("StartDays", txt_days.Text)
        ' Check boxes store their CheckState rather than text, and Load turns each stored value
        ' back into a state through CheckFormat, so each value name written here must keep
        ' matching the name Load reads.
        WriteToRegistry("Auto_DisplayResults", o_results.CheckState)
        WriteToRegistry("launchcachepath", txt_path.Text)
        WriteToRegistry("launchClientPath", txt_client.Text)
        WriteToRegistry("launchclientsettings", c_clientsettings.CheckState)
        WriteToRegistry("launchgameoptions", c_gameoptions.CheckState)
        WriteToRegistry("launchbrowsersettings", c_browsersettings.CheckState)
        WriteToRegistry("launchcachedpictures", c_cachedpictures.CheckState)
        WriteToRegistry("launchmachonet", c_machonet.CheckState)
        WriteToRegistry("launchmapdata", c_mapdata.CheckState)
        WriteToRegistry("launchshaderdata", c_shaderdata.CheckState)
        WriteToRegistry("launchfontdata", c_fontdata.CheckState)
        WriteToRegistry("launchtempdata", c_tempdata.CheckState)
        Me.Close()
    End Sub

    ''' <summary>
    ''' SetToolTip runs on every hover and replaces the text already set for this label, so the same
    ''' text is simply set again each time; each handler below follows this pattern for one check
    ''' box option.
    ''' </summary>
    Private Sub lbl_clientsettings_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_clientsettings.MouseHover
        infotooltip.SetToolTip(Me.lbl_clientsettings, "Clears: prefs.ini" & vbCrLf & vbCrLf & "Effects: Clears all client settings such as resolution, saved password, and additional options set in prefs.ini.")
    End Sub

    Private Sub lbl_gameoptions_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_gameoptions.MouseHover
        infotooltip.SetToolTip(Me.lbl_gameoptions, "Clears: /Settings" & vbCrLf & vbCrLf & "Effects: Clears all ingame settings associated with characters. For example, clears channels and bookmark folders.")
    End Sub


    Private Sub lbl_browsersettings_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_browsersettings.MouseHover
        infotooltip.SetToolTip(Me.lbl_browsersettings, "Clears: /Browser" & vbCrLf & vbCrLf & "Effects: Clears browser bookmarks and trusted sites.")
    End Sub

    Private Sub lbl_cachedpictures_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_cachedpictures.MouseHover
        infotooltip.SetToolTip(Me.lbl_cachedpictures, "Clears: /Pictures and /Texture" & vbCrLf & vbCrLf & "Effects: Clears all cached pictures, including character portraits, corporation icons, item icons, and planet textures.")
    End Sub

    Private Sub lbl_machonet_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_machonet.MouseHover
        infotooltip.SetToolTip(Me.lbl_machonet, "Clears: /MachoNet" & vbCrLf & vbCrLf & "Effects: Clears the MachoNet cache, which usually fixes strange connection problems and latency issues within the game.")
    End Sub


    Private Sub lbl_mapdata_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_mapdata.MouseHover
        infotooltip.SetToolTip(Me.lbl_mapdata, "Clears: /Map" & vbCrLf & vbCrLf & "Effects: Clears the current default map settings ingame.")
    End Sub


    Private Sub lbl_shaderdata_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_shaderdata.MouseHover
        infotooltip.SetToolTip(Me.lbl_shaderdata, "Clears: /Shader" & vbCrLf & vbCrLf & "Effects: Currently unknown. The folder is almost always empty.")
    End Sub


    Private Sub lbl_fontdata_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_fontdata.MouseHover
        infotooltip.SetToolTip(Me.lbl_fontdata, "Clears: /Fonts" & vbCrLf & vbCrLf & "Effects: Currently unknown. The folder is almost always empty.")
    End Sub

    Private Sub lbl_tempdata_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_tempdata.MouseHover
        infotooltip.SetToolTip(Me.lbl_tempdata, "Clears: /Temp" & vbCrLf & vbCrLf & "Effects: Clears any temporary data EVE has stored. Sometimes includes system maps and other pictures generated by missions.")
    End Sub

    Private Sub frmoptions_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
    End Sub

    ''' <summary>
    ''' Minimizing keeps the form open with its unsaved control values, unlike the close button,
    ''' which discards them.
    ''' </summary>
    Private Sub btn_minimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_minimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
