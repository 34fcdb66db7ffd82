<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmclean
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents t_init As System.Windows.Forms.Timer
    Friend WithEvents f_prog As System.Windows.Forms.ProgressBar
    Friend WithEvents lbl_now As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.f_prog = New System.Windows.Forms.ProgressBar()
        Me.t_init = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_now = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'f_prog
        '
        Me.f_prog.Location = New System.Drawing.Point(0, 40)
        Me.f_prog.Name = "f_prog"
        Me.f_prog.Size = New System.Drawing.Size(360, 16)
        Me.f_prog.Step = 1
        Me.f_prog.TabIndex = 0
        '
        'lbl_now
        '
        Me.lbl_now.Location = New System.Drawing.Point(0, 16)
        Me.lbl_now.Name = "lbl_now"
        Me.lbl_now.Size = New System.Drawing.Size(360, 24)
        Me.lbl_now.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Status:"
        '
        'frmclean
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(362, 64)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_now)
        Me.Controls.Add(Me.f_prog)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmclean"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cleaning"
        Me.ResumeLayout(False)

    End Sub

End Class
