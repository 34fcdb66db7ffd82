Public Class frmabout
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

#End Region

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hover and leave set the two colours, so the button always ends white after the pointer moves
    ''' away.
    ''' </summary>
    Private Sub btn_close_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_close.MouseHover
        Me.btn_close.ForeColor = Color.Orange
    End Sub

    Private Sub btn_close_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_close.MouseLeave
        Me.btn_close.ForeColor = Color.White
    End Sub

    Private Sub frmabout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lbl_about.Text = "Cache Cleaner is a small utility designed to clean out the cache " & _
                       "files of EVE Online." & vbNewLine & vbNewLine & _
                       "Created By: Solmero" & vbNewLine & _
                       "Copyright © 2005" & vbNewLine & vbNewLine & _
                       "EVE Online by CCP" & vbNewLine & _
                       "Copyright © 1997-2005" & vbNewLine & vbNewLine
        ' _StartXY still holds its default (0,0) at this point, so each offset works out to 20 and
        ' the form moves 20 pixels right and down.
        Me.Left = Me.Left + (20 - _StartXY.X)
        Me.Top = Me.Top + (20 - _StartXY.Y)
        _StartXY = MousePosition
    End Sub
    Private Sub frmabout_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub

    Private Sub btn_minimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_minimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
