''' <summary>
''' A progress window that deletes the cache items ticked on the main form, one after another, under
''' the folder typed into that form's path box. Load counts the ticked options to set the progress
''' bar's maximum and starts a timer. The first tick turns the timer off and does all the deleting
''' in a single pass. Each deletion moves the bar forward one step and shows the path just handled.
''' At the end it shows a result message, re-enables the main form's clean button, hides this window
''' and brings the main form forward.
''' </summary>
Public Class frmclean
    Inherits System.Windows.Forms.Form
    Dim frm_main As frmmain
    Dim _StartXY As Point

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub
    ''' <summary>
    ''' Load and the timer read the main form's checkboxes and path through frm_main, so this form
    ''' has to be made with this constructor.
    ''' </summary>
    Public Sub New(ByVal form As frmmain)
        Me.New()

        frm_main = form
    End Sub

#End Region

    Private Sub frmclean_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim cleansize As Integer
        ' _StartXY is still (0,0) here, so the window stays where it is horizontally and moves 150
        ' pixels up.
        Me.Left = Me.Left + (0 - _StartXY.X)
        Me.Top = Me.Top + (-150 - _StartXY.Y)
        _StartXY = MousePosition

        ' Enabling the timer lets Load finish and the form appear before the timer's tick handler
        ' does the blocking delete work.
        Me.t_init.Enabled = True

        ' This count must match the number of progress steps in t_init_Tick. For example, if only
        ' client settings and cached pictures are ticked, the maximum is 1 + 2 = 3.
        cleansize = 0
        If Me.frm_main.c_clientsettings.CheckState = CheckState.Checked Then
            cleansize = cleansize + 1
        End If
        If Me.frm_main.c_gameoptions.CheckState = CheckState.Checked Then
            cleansize = cleansize + 1
        End If
        If Me.frm_main.c_browsersettings.CheckState = CheckState.Checked Then
            cleansize = cleansize + 1
        End If
        ' Cached pictures counts two because the tick deletes two folders for it, pictures and
        ' texture, and steps the bar once for each.
        If Me.frm_main.c_cachedpictures.CheckState = CheckState.Checked Then
            cleansize = cleansize + 2
        End If
        If Me.frm_main.c_machonet.CheckState = CheckState.Checked Then
            cleansize = cleansize + 1
        End If
        If Me.frm_main.c_mapdata.CheckState = CheckState.Checked Then
            cleansize = cleansize + 1
        End If
        If Me.frm_main.c_shaderdata.CheckState = CheckState.Checked Then
            cleansize = cleansize + 1
        End If
        If Me.frm_main.c_fontdata.CheckState = CheckState.Checked Then
            cleansize = cleansize + 1
        End If
        If Me.frm_main.c_tempdata.CheckState = CheckState.Checked Then
            cleansize = cleansize + 1
        End If

        ' If nothing is ticked, the maximum is 0 and the tick makes no progress steps.
        Me.f_prog.Maximum = cleansize

    End Sub

    Private Sub f_prog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles f_prog.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
    End Sub

    Private Sub t_init_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_init.Tick
        ' The timer is switched off first, so the cleaning pass runs only once.
        Me.t_init.Enabled = False
        ResultMsg = "Cache has been successfully cleaned." & vbNewLine & vbNewLine & "Results:" & vbNewLine
        If Me.frm_main.c_clientsettings.CheckState = CheckState.Checked Then
            ' Each path is the path box text plus a backslash and a fixed name. For example,
            ' "C:\cache" becomes "C:\cache\prefs.ini", so the path box should have no trailing
            ' backslash.
            DeleteFile(Me.frm_main.txt_path.Text & "\prefs.ini")
            ' The label is set after the delete call, so it names the item just finished rather
            ' than the one in progress.
            Me.lbl_now.Text = Me.frm_main.txt_path.Text & "\prefs.ini"
            Me.f_prog.Value = Me.f_prog.Value + 1
        End If
        If Me.frm_main.c_gameoptions.CheckState = CheckState.Checked Then
            DeleteFolder(Me.frm_main.txt_path.Text & "\settings")
            Me.lbl_now.Text = Me.frm_main.txt_path.Text & "\settings"
            Me.f_prog.Value = Me.f_prog.Value + 1
        End If
        If Me.frm_main.c_browsersettings.CheckState = CheckState.Checked Then
            DeleteFolder(Me.frm_main.txt_path.Text & "\browser")
            Me.lbl_now.Text = Me.frm_main.txt_path.Text & "\browser"
            Me.f_prog.Value = Me.f_prog.Value + 1
        End If
        If Me.frm_main.c_cachedpictures.CheckState = CheckState.Checked Then
            DeleteFolder(Me.frm_main.txt_path.Text & "\pictures")
            Me.lbl_now.Text = Me.frm_main.txt_path.Text & "\pictures"
            ' This is the first of the two steps counted for cached pictures in Load.
            Me.f_prog.Value = Me.f_prog.Value + 1
            DeleteFolder(Me.frm_main.txt_path.Text & "\texture")
            Me.lbl_now.Text = Me.frm_main.txt_path.Text & "\texture"
            Me.f_prog.Value = Me.f_prog.Value + 1
        End If
        If Me.frm_main.c_machonet.CheckState = CheckState.Checked Then
            DeleteFolder(Me.frm_main.txt_path.Text & "\machonet")
            Me.lbl_now.Text = Me.frm_main.txt_path.Text & "\machonet"
            Me.f_prog.Value = Me.f_prog.Value + 1
        End If
        If Me.frm_main.c_mapdata.CheckState = CheckState.Checked Then
            DeleteFolder(Me.frm_main.txt_path.Text & "\map")
            Me.lbl_now.Text = Me.frm_main.txt_path.Text & "\map"
            Me.f_prog.Value = Me.f_prog.Value + 1
        End If
        If Me.frm_main.c_shaderdata.CheckState = CheckState.Checked Then
            DeleteFolder(Me.frm_main.txt_path.Text & "\shader")
            Me.lbl_now.Text = Me.frm_main.txt_path.Text & "\shader"
            Me.f_prog.Value = Me.f_prog.Value + 1
        End If
        If Me.frm_main.c_fontdata.CheckState = CheckState.Checked Then
            DeleteFolder(Me.frm_main.txt_path.Text & "\fonts")
            Me.lbl_now.Text = Me.frm_main.txt_path.Text & "\fonts"
            Me.f_prog.Value = Me.f_prog.Value + 1
        End If
        If Me.frm_main.c_tempdata.CheckState = CheckState.Checked Then
            DeleteFolder(Me.frm_main.txt_path.Text & "\temp")
            Me.lbl_now.Text = Me.frm_main.txt_path.Text & "\temp"
            Me.f_prog.Value = Me.f_prog.Value + 1
        End If

        ' The deletions run on the UI thread, so the per-item label changes may not be drawn
        ' before this final text replaces them.
        Me.lbl_now.Text = "Completed clean for: " & Me.frm_main.txt_path.Text
        MsgBox(ResultMsg, MsgBoxStyle.Information, "Cleaning Result")

        ' The window is hidden rather than closed, and the main form's clean button is turned back
        ' on, so another clean can be started.
        Me.frm_main.btn_clean.Enabled = True
        Me.Hide()
        Me.frm_main.BringToFront()
    End Sub
End Class
