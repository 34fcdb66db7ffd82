''' <summary>
''' A borderless main window that keeps a cache folder path and nine on/off cleaning choices in the
''' registry, and opens the about, options and clean windows. On load it reads each registry value,
''' writes a default for any that is missing, and copies the values into the text box and check
''' boxes. On closing it writes the current text and check states back under the same key names, so
''' the two handlers must list the same keys. Mouse overrides let the user drag the window by any
''' point of its client area.
''' </summary>
Public Class frmmain

    <STAThread()> Public Shared Sub Main()
        Application.Run(New frmmain)
    End Sub

    ''' <summary>
    ''' Kept as fields so a click can bring an existing about or options window to the front instead
    ''' of opening a second copy.
    ''' </summary>
    Private WithEvents frm_about As frmabout
    Private WithEvents frm_options As frmoptions
    Private WithEvents frm_clean As frmclean
    ''' <summary>
    ''' Screen position of the pointer at the last drag step, in screen coordinates from
    ''' Control.MousePosition.
    ''' </summary>
    Private _StartXY As Point
    ''' <summary>
    ''' True only between a mouse-down that starts a drag and the next mouse-up; OnMouseMove moves
    ''' the form only while it is set.
    ''' </summary>
    Private _MouseDown As Boolean
    ''' <summary>
    ''' Client-area region where a mouse-down does not start a drag; nothing in this class assigns
    ''' it, so it keeps its default value.
    ''' </summary>
    Private _rec As Rectangle
    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)

        Dim startdrag As Boolean = True

        ' The screen position is converted to client coordinates before the test because _rec is
        ' compared against client coordinates.
        If _rec.Contains(Me.PointToClient(Control.MousePosition)) Then startdrag = False

        If startdrag Then
            ' The start point is stored in screen coordinates because the form itself moves during
            ' the drag, which would shift any client-relative point.
            _StartXY = Control.MousePosition

            _MouseDown = True
        End If

    End Sub
    ''' <summary>
    ''' Moves the form by the pointer's movement since the last event, keeping the grabbed point
    ''' under the cursor.
    ''' </summary>
    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseMove(e)

        If _MouseDown Then
            ' Example: start (100,100), pointer now at (105,98) gives dx=5 and dy=-2, so the form
            ' moves 5 right and 2 up.
            Dim dx As Integer = Control.MousePosition.X - _StartXY.X
            Dim dy As Integer = Control.MousePosition.Y - _StartXY.Y

            Me.Left += dx
            Me.Top += dy

            ' Resetting the start point makes each event apply only the new movement; without it
            ' every move would add the whole distance since mouse-down again.
            _StartXY = Control.MousePosition

        End If

    End Sub
    ''' <summary>
    ''' Ends any drag. A mouse-up without a drag is harmless because the flag is only cleared.
    ''' </summary>
    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)
        _MouseDown = False

    End Sub

    ''' <summary>
    ''' The CachePath default is written first and then read back, so the text box always shows what
    ''' the registry holds.
    ''' </summary>
    Private Sub frmmain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not registryfunctions.ReadFromRegistry("CachePath") Is Nothing Then
            txt_path.Text = registryfunctions.ReadFromRegistry("CachePath")
        Else
            registryfunctions.WriteToRegistry("CachePath", "C:\Program Files\CCP\EVE\Cache")
            txt_path.Text = registryfunctions.ReadFromRegistry("CachePath")
        End If
        ' Each missing option key is seeded with "0" so that the CheckFormat calls below always
        ' receive a stored value.
        If registryfunctions.ReadFromRegistry("clientsettings") Is Nothing Then registryfunctions.WriteToRegistry("clientsettings", "0")
        If registryfunctions.ReadFromRegistry("gameoptions") Is Nothing Then registryfunctions.WriteToRegistry("gameoptions", "0")
        If registryfunctions.ReadFromRegistry("browsersettings") Is Nothing Then registryfunctions.WriteToRegistry("browsersettings", "0")
        If registryfunctions.ReadFromRegistry("cachedpictures") Is Nothing Then registryfunctions.WriteToRegistry("cachedpictures", "0")
        If registryfunctions.ReadFromRegistry("machonet") Is Nothing Then registryfunctions.WriteToRegistry("machonet", "0")
        If registryfunctions.ReadFromRegistry("mapdata") Is Nothing Then registryfunctions.WriteToRegistry("mapdata", "0")
        If registryfunctions.ReadFromRegistry("shaderdata") Is Nothing Then registryfunctions.WriteToRegistry("shaderdata", "0")
        If registryfunctions.ReadFromRegistry("fontdata") Is Nothing Then registryfunctions.WriteToRegistry("fontdata", "0")
        If registryfunctions.ReadFromRegistry("tempdata") Is Nothing Then registryfunctions.WriteToRegistry("tempdata", "0")
        ' The result of CheckFormat on the stored string is assigned as the check state. The
        ' closing handler writes CheckState values back under the same names.
        c_clientsettings.CheckState = registryfunctions.CheckFormat(registryfunctions.ReadFromRegistry("clientsettings"))
        c_gameoptions.CheckState = registryfunctions.CheckFormat(registryfunctions.ReadFromRegistry("gameoptions"))
        c_browsersettings.CheckState = registryfunctions.CheckFormat(registryfunctions.ReadFromRegistry("browsersettings"))
        c_cachedpictures.CheckState = registryfunctions.CheckFormat(registryfunctions.ReadFromRegistry("cachedpictures"))
        c_machonet.CheckState = registryfunctions.CheckFormat(registryfunctions.ReadFromRegistry("machonet"))
        c_mapdata.CheckState = registryfunctions.CheckFormat(registryfunctions.ReadFromRegistry("mapdata"))
        c_shaderdata.CheckState = registryfunctions.CheckFormat(registryfunctions.ReadFromRegistry("shaderdata"))
        c_fontdata.CheckState = registryfunctions.CheckFormat(registryfunctions.ReadFromRegistry("fontdata"))
        c_tempdata.CheckState = registryfunctions.CheckFormat(registryfunctions.ReadFromRegistry("tempdata"))
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every button in the window uses the same hover colouring: orange while the pointer is over
    ''' it, and white again when the pointer leaves.
    ''' </summary>
    Private Sub btn_close_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.MouseHover
        btn_close.ForeColor = Color.Orange
    End Sub
    Private Sub btn_close_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.MouseLeave
        btn_close.ForeColor = Color.White
    End Sub
    Private Sub btn_minimize_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_minimize.MouseHover
        btn_minimize.ForeColor = Color.Orange
    End Sub

    Private Sub btn_minimize_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_minimize.MouseLeave
        btn_minimize.ForeColor = Color.White
    End Sub


    Private Sub btn_minimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_minimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btn_clean_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clean.MouseHover
        btn_clean.ForeColor = Color.Orange
    End Sub

    Private Sub btn_clean_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clean.MouseLeave
        btn_clean.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Opens one clean window at a time. The button stays disabled after this click, and frmclean
    ''' receives this form through its constructor.
    ''' </summary>
    Private Sub btn_clean_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clean.Click
        btn_clean.Enabled = False
        Dim cleanform As frmclean = New frmclean(Me)
        ' As an owned form, the clean window stays above this form and is minimized and closed
        ' along with it.
        Me.AddOwnedForm(cleanform)
        cleanform.Show()
    End Sub

    Private Sub btn_about_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_about.MouseHover
        btn_about.ForeColor = Color.Orange
    End Sub

    Private Sub btn_about_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_about.MouseLeave
        btn_about.ForeColor = Color.White
    End Sub

    Private Sub btn_options_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_options.MouseHover
        btn_options.ForeColor = Color.Orange
    End Sub

    Private Sub btn_options_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_options.MouseLeave
        btn_options.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' A closed modeless form is disposed, so a disposed reference is treated like no window at all
    ''' and a new one is created. A live window is restored from the minimized state and brought
    ''' forward.
    ''' </summary>
    Private Sub btn_about_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_about.Click
        If Not IsNothing(frm_about) Then
            If Not frm_about.IsDisposed Then
                frm_about.WindowState = FormWindowState.Normal
                frm_about.BringToFront()
            Else
                frm_about = New frmabout
                frm_about.Show()
            End If
        Else
            frm_about = New frmabout
            frm_about.Show()
        End If
    End Sub

    ''' <summary>
    ''' Same reuse-or-recreate logic as the about button, applied to the options window.
    ''' </summary>
    Private Sub btn_options_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_options.Click
        If Not IsNothing(frm_options) Then
            If Not frm_options.IsDisposed Then
                frm_options.WindowState = FormWindowState.Normal
                frm_options.BringToFront()
            Else
                frm_options = New frmoptions
                frm_options.Show()
            End If
        Else
            frm_options = New frmoptions
            frm_options.Show()
        End If

    End Sub

    ''' <summary>
    ''' Each check box label sets its tooltip text on hover, naming the cache subfolder that option
    ''' clears and what clearing it affects.
    ''' </summary>
    Private Sub lbl_clientsettings_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_clientsettings.MouseHover
        infotooltip.SetToolTip(lbl_clientsettings, "Clears: prefs.ini" & vbCrLf & vbCrLf & "Effects: Clears all client settings such as resolution, saved password, and additional options set in prefs.ini.")
    End Sub

    Private Sub lbl_gameoptions_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_gameoptions.MouseHover
        infotooltip.SetToolTip(lbl_gameoptions, "Clears: /Settings" & vbCrLf & vbCrLf & "Effects: Clears all ingame settings associated with characters. For example, clears channels and bookmark folders.")
    End Sub

    Private Sub lbl_browsersettings_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_browsersettings.MouseHover
        infotooltip.SetToolTip(lbl_browsersettings, "Clears: /Browser" & vbCrLf & vbCrLf & "Effects: Clears browser bookmarks and trusted sites.")
    End Sub

    Private Sub lbl_cachedpictures_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_cachedpictures.MouseHover
        infotooltip.SetToolTip(lbl_cachedpictures, "Clears: /Pictures and /Texture" & vbCrLf & vbCrLf & "Effects: Clears all cached pictures, including character portraits, corporation icons, item icons, and planet textures.")
    End Sub

    Private Sub lbl_machonet_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_machonet.MouseHover
        infotooltip.SetToolTip(lbl_machonet, "Clears: /MachoNet" & vbCrLf & vbCrLf & "Effects: Clears the MachoNet cache, which usually fixes strange connection problems and latency issues within the game.")
    End Sub

    Private Sub lbl_mapdata_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_mapdata.MouseHover
        infotooltip.SetToolTip(lbl_mapdata, "Clears: /Map" & vbCrLf & vbCrLf & "Effects: Clears the current default map settings ingame.")
    End Sub

    Private Sub lbl_shaderdata_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_shaderdata.MouseHover
        infotooltip.SetToolTip(lbl_shaderdata, "Clears: /Shader" & vbCrLf & vbCrLf & "Effects: Currently unknown. The folder is almost always empty.")
    End Sub

    Private Sub lbl_fontdata_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_fontdata.MouseHover
        infotooltip.SetToolTip(lbl_fontdata, "Clears: /Fonts" & vbCrLf & vbCrLf & "Effects: Currently unknown. The folder is almost always empty.")
    End Sub

    Private Sub lbl_tempdata_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_tempdata.MouseHover
        infotooltip.SetToolTip(lbl_tempdata, "Clears: /Temp" & vbCrLf & vbCrLf & "Effects: Clears any temporary data EVE has stored. Sometimes includes system maps and other pictures generated by missions.")
    End Sub

    ''' <summary>
    ''' Runs before the form closes. It closes an open about window, then saves the path and all
    ''' nine option states.
    ''' </summary>
    Private Sub frmmain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not IsNothing(frm_about) Then
            frm_about.Close()
            If frm_about.IsDisposed Then frm_about.Close()
        End If
        ' Whatever is in the text box is saved unchanged, and the next load shows it as the cache
        ' path.
        registryfunctions.WriteToRegistry("CachePath", txt_path.Text)
        ' The CheckState enum value is passed as it is, and the load handler turns it back into a
        ' check state through CheckFormat.
        registryfunctions.WriteToRegistry("clientsettings", c_clientsettings.CheckState)
        registryfunctions.WriteToRegistry("gameoptions", c_gameoptions.CheckState)
        registryfunctions.WriteToRegistry("browsersettings", c_browsersettings.CheckState)
        registryfunctions.WriteToRegistry("cachedpictures", c_cachedpictures.CheckState)
        registryfunctions.WriteToRegistry("machonet", c_machonet.CheckState)
        registryfunctions.WriteToRegistry("mapdata", c_mapdata.CheckState)
        registryfunctions.WriteToRegistry("shaderdata", c_shaderdata.CheckState)
        registryfunctions.WriteToRegistry("fontdata", c_fontdata.CheckState)
        registryfunctions.WriteToRegistry("tempdata", c_tempdata.CheckState)
    End Sub
End Class
