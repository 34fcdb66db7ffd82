<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmmain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents btn_close As System.Windows.Forms.Label
    Friend WithEvents btn_minimize As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_clean As System.Windows.Forms.Label
    Friend WithEvents btn_about As System.Windows.Forms.Label
    Friend WithEvents btn_options As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents infotooltip As System.Windows.Forms.ToolTip
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_clientsettings As System.Windows.Forms.Label
    Friend WithEvents lbl_rollover As System.Windows.Forms.Label
    Friend WithEvents lbl_gameoptions As System.Windows.Forms.Label
    Friend WithEvents lbl_browsersettings As System.Windows.Forms.Label
    Friend WithEvents lbl_cachedpictures As System.Windows.Forms.Label
    Friend WithEvents c_cachedpictures As System.Windows.Forms.CheckBox
    Friend WithEvents c_clientsettings As System.Windows.Forms.CheckBox
    Friend WithEvents c_browsersettings As System.Windows.Forms.CheckBox
    Friend WithEvents c_machonet As System.Windows.Forms.CheckBox
    Friend WithEvents c_mapdata As System.Windows.Forms.CheckBox
    Friend WithEvents c_shaderdata As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_fontdata As System.Windows.Forms.Label
    Friend WithEvents lbl_shaderdata As System.Windows.Forms.Label
    Friend WithEvents lbl_mapdata As System.Windows.Forms.Label
    Friend WithEvents c_fontdata As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_machonet As System.Windows.Forms.Label
    Friend WithEvents c_tempdata As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_tempdata As System.Windows.Forms.Label
    Friend WithEvents txt_path As System.Windows.Forms.TextBox
    Friend WithEvents c_gameoptions As System.Windows.Forms.CheckBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmmain))
        Me.btn_close = New System.Windows.Forms.Label
        Me.btn_minimize = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btn_clean = New System.Windows.Forms.Label
        Me.btn_about = New System.Windows.Forms.Label
        Me.btn_options = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.c_cachedpictures = New System.Windows.Forms.CheckBox
        Me.lbl_clientsettings = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt_path = New System.Windows.Forms.TextBox
        Me.c_clientsettings = New System.Windows.Forms.CheckBox
        Me.c_gameoptions = New System.Windows.Forms.CheckBox
        Me.c_browsersettings = New System.Windows.Forms.CheckBox
        Me.infotooltip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lbl_rollover = New System.Windows.Forms.Label
        Me.lbl_gameoptions = New System.Windows.Forms.Label
        Me.lbl_browsersettings = New System.Windows.Forms.Label
        Me.lbl_cachedpictures = New System.Windows.Forms.Label
        Me.c_machonet = New System.Windows.Forms.CheckBox
        Me.c_mapdata = New System.Windows.Forms.CheckBox
        Me.c_shaderdata = New System.Windows.Forms.CheckBox
        Me.lbl_fontdata = New System.Windows.Forms.Label
        Me.lbl_shaderdata = New System.Windows.Forms.Label
        Me.lbl_mapdata = New System.Windows.Forms.Label
        Me.c_fontdata = New System.Windows.Forms.CheckBox
        Me.lbl_machonet = New System.Windows.Forms.Label
        Me.c_tempdata = New System.Windows.Forms.CheckBox
        Me.lbl_tempdata = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btn_close
        '
        Me.btn_close.BackColor = System.Drawing.Color.Transparent
        Me.btn_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_close.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_close.ForeColor = System.Drawing.Color.White
        Me.btn_close.Location = New System.Drawing.Point(384, 8)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(8, 8)
        Me.btn_close.TabIndex = 0
        Me.btn_close.Text = "X"
        Me.btn_close.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_minimize
        '
        Me.btn_minimize.BackColor = System.Drawing.Color.Transparent
        Me.btn_minimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_minimize.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_minimize.ForeColor = System.Drawing.Color.White
        Me.btn_minimize.Location = New System.Drawing.Point(372, 7)
        Me.btn_minimize.Name = "btn_minimize"
        Me.btn_minimize.Size = New System.Drawing.Size(8, 8)
        Me.btn_minimize.TabIndex = 0
        Me.btn_minimize.Text = "-"
        Me.btn_minimize.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Impact", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Orange
        Me.Label1.Location = New System.Drawing.Point(326, 166)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = ": :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_clean
        '
        Me.btn_clean.BackColor = System.Drawing.Color.Transparent
        Me.btn_clean.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_clean.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_clean.ForeColor = System.Drawing.Color.White
        Me.btn_clean.Location = New System.Drawing.Point(342, 167)
        Me.btn_clean.Name = "btn_clean"
        Me.btn_clean.Size = New System.Drawing.Size(58, 24)
        Me.btn_clean.TabIndex = 1
        Me.btn_clean.Text = "CLEAN"
        Me.btn_clean.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_about
        '
        Me.btn_about.BackColor = System.Drawing.Color.Transparent
        Me.btn_about.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_about.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_about.ForeColor = System.Drawing.Color.White
        Me.btn_about.Location = New System.Drawing.Point(356, 20)
        Me.btn_about.Name = "btn_about"
        Me.btn_about.Size = New System.Drawing.Size(44, 16)
        Me.btn_about.TabIndex = 1
        Me.btn_about.Text = "ABOUT"
        Me.btn_about.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_options
        '
        Me.btn_options.BackColor = System.Drawing.Color.Transparent
        Me.btn_options.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_options.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_options.ForeColor = System.Drawing.Color.White
        Me.btn_options.Location = New System.Drawing.Point(224, 20)
        Me.btn_options.Name = "btn_options"
        Me.btn_options.Size = New System.Drawing.Size(136, 16)
        Me.btn_options.TabIndex = 1
        Me.btn_options.Text = "LAUNCHER OPTIONS"
        Me.btn_options.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(4, 184)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(252, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Version 1.0     System By: Solmero    Copyright © 2005"
        '
        'c_cachedpictures
        '
        Me.c_cachedpictures.BackColor = System.Drawing.Color.Transparent
        Me.c_cachedpictures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_cachedpictures.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_cachedpictures.ForeColor = System.Drawing.Color.Orange
        Me.c_cachedpictures.Location = New System.Drawing.Point(12, 156)
        Me.c_cachedpictures.Name = "c_cachedpictures"
        Me.c_cachedpictures.Size = New System.Drawing.Size(12, 16)
        Me.c_cachedpictures.TabIndex = 3
        '
        'lbl_clientsettings
        '
        Me.lbl_clientsettings.BackColor = System.Drawing.Color.Transparent
        Me.lbl_clientsettings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_clientsettings.ForeColor = System.Drawing.Color.White
        Me.lbl_clientsettings.Location = New System.Drawing.Point(28, 96)
        Me.lbl_clientsettings.Name = "lbl_clientsettings"
        Me.lbl_clientsettings.Size = New System.Drawing.Size(108, 16)
        Me.lbl_clientsettings.TabIndex = 4
        Me.lbl_clientsettings.Text = "Clear Client Settings"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Impact", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Orange
        Me.Label4.Location = New System.Drawing.Point(8, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 20)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = ": :"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(24, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(184, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Cache Location:"
        '
        'txt_path
        '
        Me.txt_path.BackColor = System.Drawing.Color.DimGray
        Me.txt_path.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_path.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_path.ForeColor = System.Drawing.Color.Silver
        Me.txt_path.Location = New System.Drawing.Point(120, 56)
        Me.txt_path.Name = "txt_path"
        Me.txt_path.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_path.Size = New System.Drawing.Size(268, 18)
        Me.txt_path.TabIndex = 5
        Me.txt_path.Text = "C:\Program Files\CCP\EVE\Cache"
        '
        'c_clientsettings
        '
        Me.c_clientsettings.BackColor = System.Drawing.Color.Transparent
        Me.c_clientsettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_clientsettings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_clientsettings.ForeColor = System.Drawing.Color.Orange
        Me.c_clientsettings.Location = New System.Drawing.Point(12, 88)
        Me.c_clientsettings.Name = "c_clientsettings"
        Me.c_clientsettings.Size = New System.Drawing.Size(12, 31)
        Me.c_clientsettings.TabIndex = 3
        '
        'c_gameoptions
        '
        Me.c_gameoptions.BackColor = System.Drawing.Color.Transparent
        Me.c_gameoptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_gameoptions.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_gameoptions.ForeColor = System.Drawing.Color.Orange
        Me.c_gameoptions.Location = New System.Drawing.Point(12, 108)
        Me.c_gameoptions.Name = "c_gameoptions"
        Me.c_gameoptions.Size = New System.Drawing.Size(12, 31)
        Me.c_gameoptions.TabIndex = 3
        '
        'c_browsersettings
        '
        Me.c_browsersettings.BackColor = System.Drawing.Color.Transparent
        Me.c_browsersettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_browsersettings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_browsersettings.ForeColor = System.Drawing.Color.Orange
        Me.c_browsersettings.Location = New System.Drawing.Point(12, 128)
        Me.c_browsersettings.Name = "c_browsersettings"
        Me.c_browsersettings.Size = New System.Drawing.Size(12, 31)
        Me.c_browsersettings.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Impact", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Orange
        Me.Label6.Location = New System.Drawing.Point(8, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 20)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = ": :"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(24, 76)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 16)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Cache Options:"
        '
        'lbl_rollover
        '
        Me.lbl_rollover.BackColor = System.Drawing.Color.Transparent
        Me.lbl_rollover.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_rollover.ForeColor = System.Drawing.Color.White
        Me.lbl_rollover.Location = New System.Drawing.Point(116, 76)
        Me.lbl_rollover.Name = "lbl_rollover"
        Me.lbl_rollover.Size = New System.Drawing.Size(233, 12)
        Me.lbl_rollover.TabIndex = 4
        Me.lbl_rollover.Text = "* Rollover options for More Information"
        '
        'lbl_gameoptions
        '
        Me.lbl_gameoptions.BackColor = System.Drawing.Color.Transparent
        Me.lbl_gameoptions.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_gameoptions.ForeColor = System.Drawing.Color.White
        Me.lbl_gameoptions.Location = New System.Drawing.Point(28, 116)
        Me.lbl_gameoptions.Name = "lbl_gameoptions"
        Me.lbl_gameoptions.Size = New System.Drawing.Size(128, 16)
        Me.lbl_gameoptions.TabIndex = 4
        Me.lbl_gameoptions.Text = "Clear InGame Options"
        '
        'lbl_browsersettings
        '
        Me.lbl_browsersettings.BackColor = System.Drawing.Color.Transparent
        Me.lbl_browsersettings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_browsersettings.ForeColor = System.Drawing.Color.White
        Me.lbl_browsersettings.Location = New System.Drawing.Point(28, 136)
        Me.lbl_browsersettings.Name = "lbl_browsersettings"
        Me.lbl_browsersettings.Size = New System.Drawing.Size(128, 16)
        Me.lbl_browsersettings.TabIndex = 4
        Me.lbl_browsersettings.Text = "Clear Browser Settings"
        '
        'lbl_cachedpictures
        '
        Me.lbl_cachedpictures.BackColor = System.Drawing.Color.Transparent
        Me.lbl_cachedpictures.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cachedpictures.ForeColor = System.Drawing.Color.White
        Me.lbl_cachedpictures.Location = New System.Drawing.Point(28, 156)
        Me.lbl_cachedpictures.Name = "lbl_cachedpictures"
        Me.lbl_cachedpictures.Size = New System.Drawing.Size(128, 16)
        Me.lbl_cachedpictures.TabIndex = 4
        Me.lbl_cachedpictures.Text = "Clear Cached Pictures"
        '
        'c_machonet
        '
        Me.c_machonet.BackColor = System.Drawing.Color.Transparent
        Me.c_machonet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_machonet.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_machonet.ForeColor = System.Drawing.Color.Orange
        Me.c_machonet.Location = New System.Drawing.Point(164, 88)
        Me.c_machonet.Name = "c_machonet"
        Me.c_machonet.Size = New System.Drawing.Size(12, 31)
        Me.c_machonet.TabIndex = 3
        '
        'c_mapdata
        '
        Me.c_mapdata.BackColor = System.Drawing.Color.Transparent
        Me.c_mapdata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_mapdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_mapdata.ForeColor = System.Drawing.Color.Orange
        Me.c_mapdata.Location = New System.Drawing.Point(164, 108)
        Me.c_mapdata.Name = "c_mapdata"
        Me.c_mapdata.Size = New System.Drawing.Size(12, 31)
        Me.c_mapdata.TabIndex = 3
        '
        'c_shaderdata
        '
        Me.c_shaderdata.BackColor = System.Drawing.Color.Transparent
        Me.c_shaderdata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_shaderdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_shaderdata.ForeColor = System.Drawing.Color.Orange
        Me.c_shaderdata.Location = New System.Drawing.Point(164, 128)
        Me.c_shaderdata.Name = "c_shaderdata"
        Me.c_shaderdata.Size = New System.Drawing.Size(12, 31)
        Me.c_shaderdata.TabIndex = 6
        '
        'lbl_fontdata
        '
        Me.lbl_fontdata.BackColor = System.Drawing.Color.Transparent
        Me.lbl_fontdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_fontdata.ForeColor = System.Drawing.Color.White
        Me.lbl_fontdata.Location = New System.Drawing.Point(180, 156)
        Me.lbl_fontdata.Name = "lbl_fontdata"
        Me.lbl_fontdata.Size = New System.Drawing.Size(128, 16)
        Me.lbl_fontdata.TabIndex = 4
        Me.lbl_fontdata.Text = "Clear Font Data"
        '
        'lbl_shaderdata
        '
        Me.lbl_shaderdata.BackColor = System.Drawing.Color.Transparent
        Me.lbl_shaderdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_shaderdata.ForeColor = System.Drawing.Color.White
        Me.lbl_shaderdata.Location = New System.Drawing.Point(180, 136)
        Me.lbl_shaderdata.Name = "lbl_shaderdata"
        Me.lbl_shaderdata.Size = New System.Drawing.Size(128, 16)
        Me.lbl_shaderdata.TabIndex = 4
        Me.lbl_shaderdata.Text = "Clear Shader Data"
        '
        'lbl_mapdata
        '
        Me.lbl_mapdata.BackColor = System.Drawing.Color.Transparent
        Me.lbl_mapdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_mapdata.ForeColor = System.Drawing.Color.White
        Me.lbl_mapdata.Location = New System.Drawing.Point(180, 116)
        Me.lbl_mapdata.Name = "lbl_mapdata"
        Me.lbl_mapdata.Size = New System.Drawing.Size(128, 16)
        Me.lbl_mapdata.TabIndex = 4
        Me.lbl_mapdata.Text = "Clear Map Data"
        '
        'c_fontdata
        '
        Me.c_fontdata.BackColor = System.Drawing.Color.Transparent
        Me.c_fontdata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_fontdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_fontdata.ForeColor = System.Drawing.Color.Orange
        Me.c_fontdata.Location = New System.Drawing.Point(164, 156)
        Me.c_fontdata.Name = "c_fontdata"
        Me.c_fontdata.Size = New System.Drawing.Size(12, 16)
        Me.c_fontdata.TabIndex = 3
        '
        'lbl_machonet
        '
        Me.lbl_machonet.BackColor = System.Drawing.Color.Transparent
        Me.lbl_machonet.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_machonet.ForeColor = System.Drawing.Color.White
        Me.lbl_machonet.Location = New System.Drawing.Point(180, 96)
        Me.lbl_machonet.Name = "lbl_machonet"
        Me.lbl_machonet.Size = New System.Drawing.Size(108, 16)
        Me.lbl_machonet.TabIndex = 4
        Me.lbl_machonet.Text = "Clear MachoNet Cache"
        '
        'c_tempdata
        '
        Me.c_tempdata.BackColor = System.Drawing.Color.Transparent
        Me.c_tempdata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_tempdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_tempdata.ForeColor = System.Drawing.Color.Orange
        Me.c_tempdata.Location = New System.Drawing.Point(296, 88)
        Me.c_tempdata.Name = "c_tempdata"
        Me.c_tempdata.Size = New System.Drawing.Size(12, 31)
        Me.c_tempdata.TabIndex = 3
        '
        'lbl_tempdata
        '
        Me.lbl_tempdata.BackColor = System.Drawing.Color.Transparent
        Me.lbl_tempdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_tempdata.ForeColor = System.Drawing.Color.White
        Me.lbl_tempdata.Location = New System.Drawing.Point(312, 96)
        Me.lbl_tempdata.Name = "lbl_tempdata"
        Me.lbl_tempdata.Size = New System.Drawing.Size(108, 16)
        Me.lbl_tempdata.TabIndex = 4
        Me.lbl_tempdata.Text = "Clear Temp Data"
        '
        'frmmain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(400, 200)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.c_browsersettings)
        Me.Controls.Add(Me.txt_path)
        Me.Controls.Add(Me.lbl_clientsettings)
        Me.Controls.Add(Me.c_cachedpictures)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_close)
        Me.Controls.Add(Me.btn_minimize)
        Me.Controls.Add(Me.btn_clean)
        Me.Controls.Add(Me.btn_about)
        Me.Controls.Add(Me.btn_options)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.c_clientsettings)
        Me.Controls.Add(Me.c_gameoptions)
        Me.Controls.Add(Me.lbl_rollover)
        Me.Controls.Add(Me.lbl_gameoptions)
        Me.Controls.Add(Me.lbl_browsersettings)
        Me.Controls.Add(Me.lbl_cachedpictures)
        Me.Controls.Add(Me.c_machonet)
        Me.Controls.Add(Me.c_mapdata)
        Me.Controls.Add(Me.c_shaderdata)
        Me.Controls.Add(Me.lbl_fontdata)
        Me.Controls.Add(Me.lbl_shaderdata)
        Me.Controls.Add(Me.lbl_mapdata)
        Me.Controls.Add(Me.c_fontdata)
        Me.Controls.Add(Me.lbl_machonet)
        Me.Controls.Add(Me.c_tempdata)
        Me.Controls.Add(Me.lbl_tempdata)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmmain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VelbeLix: Cache Cleaner"
        Me.ResumeLayout(False)

    End Sub
End Class
