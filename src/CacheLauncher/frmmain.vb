''' <summary>
''' Launcher form that deletes chosen cache files and folders under a cache path read from the
''' registry, then starts a client program and closes. Load checks that launcher settings exist,
''' sizes the progress bar by counting the enabled options, and enables t_init. t_init's tick runs
''' once and, depending on StartMode and the last clean date, either cleans (moving the bar one step
''' per delete) or skips straight to launch. Either path ends by enabling t_launch, whose tick
''' starts the client and closes the form. All settings live in the registry through
''' registryfunctions, and ResultMsg there holds the result text.
''' </summary>
Public Class frmmain

    ''' <summary>
    ''' STAThread is required for Windows Forms; Application.Run shows this form and pumps messages
    ''' until it closes, which is what keeps the timers ticking.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New frmmain())
    End Sub
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Mouse position captured at the end of Load; on the first Load it is still Point.Empty, so
    ''' the offsets below use zeros.
    ''' </summary>
    Private _StartXY As Point
    Private Sub frmmain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With _StartXY at (0,0) the Left value is unchanged and Top moves up by 150, e.g. a Top
        ' of 400 becomes 250.
        Me.Left = Me.Left + (0 - _StartXY.X)
        Me.Top = Me.Top + (-150 - _StartXY.Y)
        _StartXY = Control.MousePosition


        ' launchCleanDate is written only after a clean, and t_init_Tick parses it with CDate, so
        ' a missing value means the options were never saved.
        If registryfunctions.ReadFromRegistry("launchCleanDate") Is Nothing Then
            MsgBox("Launcher options have not been properly set." & vbCrLf & "Please visit the Launcher Options section of the main program and save your settings.", MsgBoxStyle.Critical, "Error")

            Me.Close()
        End If

        ' Enabling the timer defers the cleaning to a tick handled by the message loop after Load
        ' returns, so the form and its progress bar are on screen while files are deleted.
        t_init.Enabled = True
        Dim cleansize As Integer = 0
        ' Each option whose FormatCheck result is 1 adds one step; for example, client settings
        ' plus pictures gives 1 + 2 = 3.
        If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchclientsettings")) = 1 Then cleansize += 1
        If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchgameoptions")) = 1 Then cleansize += 1
        If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchbrowsersettings")) = 1 Then cleansize += 1
        ' Pictures adds 2 because this option deletes both the pictures and texture folders, and
        ' each one moves the bar by one. Maximum must cover every step, or setting Value past it
        ' throws. With all nine options on, cleansize is 10.
        If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchcachedpictures")) = 1 Then cleansize += 2
        If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchmachonet")) = 1 Then cleansize += 1
        If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchmapdata")) = 1 Then cleansize += 1
        If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchshaderdata")) = 1 Then cleansize += 1
        If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchfontdata")) = 1 Then cleansize += 1
        If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchtempdata")) = 1 Then cleansize += 1
        ' This count must equal the number of Value increments in t_init_Tick's cleaning branches,
        ' which test the same nine options in the same way.
        f_prog.Maximum = cleansize
    End Sub

    Private Sub f_prog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f_prog.Click

    End Sub

    ''' <summary>
    ''' Hides the form without closing it, so Application.Run and the launcher keep running.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
    End Sub

    Private Sub t_init_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_init.Tick
        ' Disabled first so the tick acts once; without this the cleaning and launch would repeat
        ' on every interval.
        t_init.Enabled = False

        Dim td As Date = Date.Today
        ' Number of days that must pass since the last clean before StartMode 2 cleans again; CInt
        ' throws if the stored value is not numeric.
        Dim ad As Integer = CInt(registryfunctions.ReadFromRegistry("StartDays"))
        ' Reset on every run so the result box shown later in this method starts with this header.
        registryfunctions.ResultMsg = "Cache has been successfully cleaned." & vbCrLf & vbCrLf & "Results:" & vbCrLf
        ' StartMode 1 cleans on every launch, regardless of the last clean date.
        If registryfunctions.ReadFromRegistry("StartMode") = 1 Then
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchclientsettings")) = 1 Then
                ' Client settings is the only option that removes a single file; every other
                ' option removes a whole folder under the cache path.
                registryfunctions.DeleteFile(registryfunctions.ReadFromRegistry("launchcachepath") + "\prefs.ini")
                ' The label shows each path after its delete call returns, and the bar steps once
                ' per delete.
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\prefs.ini"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchgameoptions")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\settings")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\settings"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchbrowsersettings")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\browser")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\browser"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchcachedpictures")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\pictures")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\pictures"
                f_prog.Value = f_prog.Value + 1
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\texture")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\texture"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchmachonet")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\machonet")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\machonet"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchmapdata")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\map")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\map"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchshaderdata")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\shader")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\shader"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchfontdata")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\fonts")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\fonts"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchtempdata")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\temp")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\temp"
                f_prog.Value = f_prog.Value + 1
            End If
            lbl_now.Text = "Completed clean for: " + registryfunctions.ReadFromRegistry("launchcachepath")
            ' The result box appears only when this setting is exactly "Checked".
            If registryfunctions.ReadFromRegistry("Auto_DisplayResults") = "Checked" Then
                MsgBox(registryfunctions.ResultMsg, MsgBoxStyle.Information, "Cleaning Result")
            End If
            lbl_now.Text = "Launching EVE..."
            ' Today's date becomes the new last clean date that StartMode 2 measures its interval
            ' from.
            registryfunctions.WriteToRegistry("launchCleanDate", td)

            ' Maximum is set before Value so that Value 1 is in range even when no option was
            ' enabled and Maximum was 0; the full bar then shows regardless of how many steps ran.
            f_prog.Maximum = 1
            f_prog.Value = 1
            ' Hands off to t_launch_Tick, which starts the client.
            t_launch.Enabled = True
        End If
        ' StartMode 2 cleans only once the interval has passed; e.g. a last clean on the 10th with
        ' StartDays 7 cleans on or after the 17th. And does not short-circuit, so launchCleanDate
        ' is parsed with CDate even when StartMode is not 2.
        If registryfunctions.ReadFromRegistry("StartMode") = 2 And td >= CDate(registryfunctions.ReadFromRegistry("launchCleanDate")).AddDays(ad) Then
            ' Same deletions and bar steps as StartMode 1, so the Maximum set in Load still
            ' matches.
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchclientsettings")) = 1 Then
                registryfunctions.DeleteFile(registryfunctions.ReadFromRegistry("launchcachepath") + "\prefs.ini")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\prefs.ini"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchgameoptions")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\settings")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\settings"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchbrowsersettings")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\browser")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\browser"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchcachedpictures")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\pictures")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\pictures"
                f_prog.Value = f_prog.Value + 1
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\texture")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\texture"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchmachonet")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\machonet")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\machonet"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchmapdata")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\map")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\map"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchshaderdata")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\shader")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\shader"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchfontdata")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\fonts")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\fonts"
                f_prog.Value = f_prog.Value + 1
            End If
            If registryfunctions.FormatCheck(registryfunctions.ReadFromRegistry("launchtempdata")) = 1 Then
                registryfunctions.DeleteFolder(registryfunctions.ReadFromRegistry("launchcachepath") + "\temp")
                lbl_now.Text = registryfunctions.ReadFromRegistry("launchcachepath") + "\temp"
                f_prog.Value = f_prog.Value + 1
            End If
            lbl_now.Text = "Completed clean for: " + registryfunctions.ReadFromRegistry("launchcachepath")
            If registryfunctions.ReadFromRegistry("Auto_DisplayResults") = "Checked" Then
                MsgBox(registryfunctions.ResultMsg, MsgBoxStyle.Information, "Cleaning Result")
            End If

            lbl_now.Text = "Launching EVE..."
            ' Recording the date here restarts the StartDays interval from today.
            registryfunctions.WriteToRegistry("launchCleanDate", td)

            f_prog.Maximum = 1
            f_prog.Value = 1
            t_launch.Enabled = True
        ElseIf td < CDate(registryfunctions.ReadFromRegistry("launchCleanDate")).AddDays(ad) Then
            lbl_now.Text = "Launching EVE..."

            f_prog.Maximum = 1
            f_prog.Value = 1
            t_launch.Enabled = True
        End If
        ' StartMode 3 never cleans and never updates the clean date; it only launches.
        If registryfunctions.ReadFromRegistry("StartMode") = 3 Then
            lbl_now.Text = "Launching EVE..."

            f_prog.Maximum = 1
            f_prog.Value = 1
            t_launch.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Stopping the timer first keeps it from firing again while the client runs. The form closes
    ''' only after StartProcess returns, and closing the main form ends Application.Run and the
    ''' launcher.
    ''' </summary>
    Private Sub t_launch_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_launch.Tick
        t_launch.Enabled = False
        ' The client path is read from the registry at launch time, not cached from Load.
        registryfunctions.StartProcess(registryfunctions.ReadFromRegistry("launchClientPath"))
        Me.Close()
    End Sub

End Class
