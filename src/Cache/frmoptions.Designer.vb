Partial Class frmoptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents btn_close As System.Windows.Forms.Label
    Friend WithEvents r_time As System.Windows.Forms.RadioButton
    Friend WithEvents r_time2 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_clientsettings As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents r_time3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btn_save As System.Windows.Forms.Label
    Friend WithEvents txt_days As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents o_results As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_path As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_client As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents c_browsersettings As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents c_cachedpictures As System.Windows.Forms.CheckBox
    Friend WithEvents c_clientsettings As System.Windows.Forms.CheckBox
    Friend WithEvents c_gameoptions As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_gameoptions As System.Windows.Forms.Label
    Friend WithEvents lbl_browsersettings As System.Windows.Forms.Label
    Friend WithEvents lbl_cachedpictures As System.Windows.Forms.Label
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
    Friend WithEvents lbl_rollover As System.Windows.Forms.Label
    Friend WithEvents infotooltip As System.Windows.Forms.ToolTip
    Friend WithEvents btn_minimize As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmoptions))
        Me.btn_close = New System.Windows.Forms.Label
        Me.r_time = New System.Windows.Forms.RadioButton
        Me.r_time2 = New System.Windows.Forms.RadioButton
        Me.lbl_clientsettings = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt_days = New System.Windows.Forms.TextBox
        Me.r_time3 = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.btn_save = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.o_results = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt_path = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txt_client = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.c_browsersettings = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.c_cachedpictures = New System.Windows.Forms.CheckBox
        Me.c_clientsettings = New System.Windows.Forms.CheckBox
        Me.c_gameoptions = New System.Windows.Forms.CheckBox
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
        Me.lbl_rollover = New System.Windows.Forms.Label
        Me.infotooltip = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_minimize = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btn_close
        '
        Me.btn_close.BackColor = System.Drawing.Color.Transparent
        Me.btn_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_close.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_close.ForeColor = System.Drawing.Color.White
        Me.btn_close.Location = New System.Drawing.Point(476, 8)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(8, 8)
        Me.btn_close.TabIndex = 3
        Me.btn_close.Text = "X"
        Me.btn_close.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'r_time
        '
        Me.r_time.BackColor = System.Drawing.Color.Transparent
        Me.r_time.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.r_time.ForeColor = System.Drawing.Color.Orange
        Me.r_time.Location = New System.Drawing.Point(8, 116)
        Me.r_time.Name = "r_time"
        Me.r_time.Size = New System.Drawing.Size(16, 20)
        Me.r_time.TabIndex = 5
        '
        'r_time2
        '
        Me.r_time2.BackColor = System.Drawing.Color.Transparent
        Me.r_time2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.r_time2.ForeColor = System.Drawing.Color.Orange
        Me.r_time2.Location = New System.Drawing.Point(8, 136)
        Me.r_time2.Name = "r_time2"
        Me.r_time2.Size = New System.Drawing.Size(16, 20)
        Me.r_time2.TabIndex = 6
        '
        'lbl_clientsettings
        '
        Me.lbl_clientsettings.BackColor = System.Drawing.Color.Transparent
        Me.lbl_clientsettings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_clientsettings.ForeColor = System.Drawing.Color.White
        Me.lbl_clientsettings.Location = New System.Drawing.Point(24, 120)
        Me.lbl_clientsettings.Name = "lbl_clientsettings"
        Me.lbl_clientsettings.Size = New System.Drawing.Size(108, 16)
        Me.lbl_clientsettings.TabIndex = 7
        Me.lbl_clientsettings.Text = "Every Startup"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(24, 140)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Every x Days (Specify)"
        '
        'txt_days
        '
        Me.txt_days.BackColor = System.Drawing.Color.DimGray
        Me.txt_days.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_days.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_days.ForeColor = System.Drawing.Color.Silver
        Me.txt_days.Location = New System.Drawing.Point(144, 140)
        Me.txt_days.MaxLength = 3
        Me.txt_days.Name = "txt_days"
        Me.txt_days.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_days.Size = New System.Drawing.Size(24, 18)
        Me.txt_days.TabIndex = 8
        Me.txt_days.Text = "1"
        Me.txt_days.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'r_time3
        '
        Me.r_time3.BackColor = System.Drawing.Color.Transparent
        Me.r_time3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.r_time3.ForeColor = System.Drawing.Color.Orange
        Me.r_time3.Location = New System.Drawing.Point(8, 156)
        Me.r_time3.Name = "r_time3"
        Me.r_time3.Size = New System.Drawing.Size(16, 20)
        Me.r_time3.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(24, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 16)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Never"
        '
        'btn_save
        '
        Me.btn_save.BackColor = System.Drawing.Color.Transparent
        Me.btn_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_save.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_save.ForeColor = System.Drawing.Color.White
        Me.btn_save.Location = New System.Drawing.Point(444, 204)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(44, 16)
        Me.btn_save.TabIndex = 11
        Me.btn_save.Text = "SAVE"
        Me.btn_save.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Impact", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Orange
        Me.Label4.Location = New System.Drawing.Point(432, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 20)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = ": :"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Silver
        Me.Label3.Location = New System.Drawing.Point(4, 232)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 32)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Note: Only applies when using the provided EVE launch tool."
        '
        'o_results
        '
        Me.o_results.BackColor = System.Drawing.Color.Transparent
        Me.o_results.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.o_results.ForeColor = System.Drawing.Color.Orange
        Me.o_results.Location = New System.Drawing.Point(8, 180)
        Me.o_results.Name = "o_results"
        Me.o_results.Size = New System.Drawing.Size(16, 16)
        Me.o_results.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(24, 180)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 16)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Display results after auto clean."
        '
        'txt_path
        '
        Me.txt_path.BackColor = System.Drawing.Color.DimGray
        Me.txt_path.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_path.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_path.ForeColor = System.Drawing.Color.Silver
        Me.txt_path.Location = New System.Drawing.Point(120, 48)
        Me.txt_path.Name = "txt_path"
        Me.txt_path.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_path.Size = New System.Drawing.Size(268, 18)
        Me.txt_path.TabIndex = 18
        Me.txt_path.Text = "C:\Program Files\CCP\EVE\Cache"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Impact", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Orange
        Me.Label6.Location = New System.Drawing.Point(8, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 20)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = ": :"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(24, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(184, 16)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Cache Location:"
        '
        'txt_client
        '
        Me.txt_client.BackColor = System.Drawing.Color.DimGray
        Me.txt_client.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_client.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_client.ForeColor = System.Drawing.Color.Silver
        Me.txt_client.Location = New System.Drawing.Point(120, 72)
        Me.txt_client.Name = "txt_client"
        Me.txt_client.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_client.Size = New System.Drawing.Size(268, 18)
        Me.txt_client.TabIndex = 21
        Me.txt_client.Text = "C:\Program Files\CCP\EVE\EVE.exe"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Impact", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Orange
        Me.Label8.Location = New System.Drawing.Point(8, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 20)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = ": :"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(24, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(184, 16)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Client Location:"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Impact", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Orange
        Me.Label10.Location = New System.Drawing.Point(8, 92)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 20)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = ": :"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(24, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(148, 16)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Clean Cache:"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Impact", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Orange
        Me.Label12.Location = New System.Drawing.Point(192, 92)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 20)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = ": :"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(208, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(184, 16)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Cache Options:"
        '
        'c_browsersettings
        '
        Me.c_browsersettings.BackColor = System.Drawing.Color.Transparent
        Me.c_browsersettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_browsersettings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_browsersettings.ForeColor = System.Drawing.Color.Orange
        Me.c_browsersettings.Location = New System.Drawing.Point(192, 148)
        Me.c_browsersettings.Name = "c_browsersettings"
        Me.c_browsersettings.Size = New System.Drawing.Size(12, 31)
        Me.c_browsersettings.TabIndex = 40
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(208, 116)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(108, 16)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "Clear Client Settings"
        '
        'c_cachedpictures
        '
        Me.c_cachedpictures.BackColor = System.Drawing.Color.Transparent
        Me.c_cachedpictures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_cachedpictures.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_cachedpictures.ForeColor = System.Drawing.Color.Orange
        Me.c_cachedpictures.Location = New System.Drawing.Point(192, 176)
        Me.c_cachedpictures.Name = "c_cachedpictures"
        Me.c_cachedpictures.Size = New System.Drawing.Size(12, 16)
        Me.c_cachedpictures.TabIndex = 31
        '
        'c_clientsettings
        '
        Me.c_clientsettings.BackColor = System.Drawing.Color.Transparent
        Me.c_clientsettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_clientsettings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_clientsettings.ForeColor = System.Drawing.Color.Orange
        Me.c_clientsettings.Location = New System.Drawing.Point(192, 108)
        Me.c_clientsettings.Name = "c_clientsettings"
        Me.c_clientsettings.Size = New System.Drawing.Size(12, 31)
        Me.c_clientsettings.TabIndex = 29
        '
        'c_gameoptions
        '
        Me.c_gameoptions.BackColor = System.Drawing.Color.Transparent
        Me.c_gameoptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_gameoptions.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_gameoptions.ForeColor = System.Drawing.Color.Orange
        Me.c_gameoptions.Location = New System.Drawing.Point(192, 128)
        Me.c_gameoptions.Name = "c_gameoptions"
        Me.c_gameoptions.Size = New System.Drawing.Size(12, 31)
        Me.c_gameoptions.TabIndex = 26
        '
        'lbl_gameoptions
        '
        Me.lbl_gameoptions.BackColor = System.Drawing.Color.Transparent
        Me.lbl_gameoptions.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_gameoptions.ForeColor = System.Drawing.Color.White
        Me.lbl_gameoptions.Location = New System.Drawing.Point(208, 136)
        Me.lbl_gameoptions.Name = "lbl_gameoptions"
        Me.lbl_gameoptions.Size = New System.Drawing.Size(128, 16)
        Me.lbl_gameoptions.TabIndex = 36
        Me.lbl_gameoptions.Text = "Clear InGame Options"
        '
        'lbl_browsersettings
        '
        Me.lbl_browsersettings.BackColor = System.Drawing.Color.Transparent
        Me.lbl_browsersettings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_browsersettings.ForeColor = System.Drawing.Color.White
        Me.lbl_browsersettings.Location = New System.Drawing.Point(208, 156)
        Me.lbl_browsersettings.Name = "lbl_browsersettings"
        Me.lbl_browsersettings.Size = New System.Drawing.Size(128, 16)
        Me.lbl_browsersettings.TabIndex = 38
        Me.lbl_browsersettings.Text = "Clear Browser Settings"
        '
        'lbl_cachedpictures
        '
        Me.lbl_cachedpictures.BackColor = System.Drawing.Color.Transparent
        Me.lbl_cachedpictures.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cachedpictures.ForeColor = System.Drawing.Color.White
        Me.lbl_cachedpictures.Location = New System.Drawing.Point(208, 176)
        Me.lbl_cachedpictures.Name = "lbl_cachedpictures"
        Me.lbl_cachedpictures.Size = New System.Drawing.Size(128, 16)
        Me.lbl_cachedpictures.TabIndex = 39
        Me.lbl_cachedpictures.Text = "Clear Cached Pictures"
        '
        'c_machonet
        '
        Me.c_machonet.BackColor = System.Drawing.Color.Transparent
        Me.c_machonet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_machonet.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_machonet.ForeColor = System.Drawing.Color.Orange
        Me.c_machonet.Location = New System.Drawing.Point(192, 188)
        Me.c_machonet.Name = "c_machonet"
        Me.c_machonet.Size = New System.Drawing.Size(12, 31)
        Me.c_machonet.TabIndex = 27
        '
        'c_mapdata
        '
        Me.c_mapdata.BackColor = System.Drawing.Color.Transparent
        Me.c_mapdata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_mapdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_mapdata.ForeColor = System.Drawing.Color.Orange
        Me.c_mapdata.Location = New System.Drawing.Point(344, 108)
        Me.c_mapdata.Name = "c_mapdata"
        Me.c_mapdata.Size = New System.Drawing.Size(12, 31)
        Me.c_mapdata.TabIndex = 28
        '
        'c_shaderdata
        '
        Me.c_shaderdata.BackColor = System.Drawing.Color.Transparent
        Me.c_shaderdata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_shaderdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_shaderdata.ForeColor = System.Drawing.Color.Orange
        Me.c_shaderdata.Location = New System.Drawing.Point(344, 128)
        Me.c_shaderdata.Name = "c_shaderdata"
        Me.c_shaderdata.Size = New System.Drawing.Size(12, 31)
        Me.c_shaderdata.TabIndex = 41
        '
        'lbl_fontdata
        '
        Me.lbl_fontdata.BackColor = System.Drawing.Color.Transparent
        Me.lbl_fontdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_fontdata.ForeColor = System.Drawing.Color.White
        Me.lbl_fontdata.Location = New System.Drawing.Point(360, 156)
        Me.lbl_fontdata.Name = "lbl_fontdata"
        Me.lbl_fontdata.Size = New System.Drawing.Size(128, 16)
        Me.lbl_fontdata.TabIndex = 33
        Me.lbl_fontdata.Text = "Clear Font Data"
        '
        'lbl_shaderdata
        '
        Me.lbl_shaderdata.BackColor = System.Drawing.Color.Transparent
        Me.lbl_shaderdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_shaderdata.ForeColor = System.Drawing.Color.White
        Me.lbl_shaderdata.Location = New System.Drawing.Point(360, 136)
        Me.lbl_shaderdata.Name = "lbl_shaderdata"
        Me.lbl_shaderdata.Size = New System.Drawing.Size(128, 16)
        Me.lbl_shaderdata.TabIndex = 35
        Me.lbl_shaderdata.Text = "Clear Shader Data"
        '
        'lbl_mapdata
        '
        Me.lbl_mapdata.BackColor = System.Drawing.Color.Transparent
        Me.lbl_mapdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_mapdata.ForeColor = System.Drawing.Color.White
        Me.lbl_mapdata.Location = New System.Drawing.Point(360, 116)
        Me.lbl_mapdata.Name = "lbl_mapdata"
        Me.lbl_mapdata.Size = New System.Drawing.Size(128, 16)
        Me.lbl_mapdata.TabIndex = 34
        Me.lbl_mapdata.Text = "Clear Map Data"
        '
        'c_fontdata
        '
        Me.c_fontdata.BackColor = System.Drawing.Color.Transparent
        Me.c_fontdata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_fontdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_fontdata.ForeColor = System.Drawing.Color.Orange
        Me.c_fontdata.Location = New System.Drawing.Point(344, 156)
        Me.c_fontdata.Name = "c_fontdata"
        Me.c_fontdata.Size = New System.Drawing.Size(12, 16)
        Me.c_fontdata.TabIndex = 30
        '
        'lbl_machonet
        '
        Me.lbl_machonet.BackColor = System.Drawing.Color.Transparent
        Me.lbl_machonet.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_machonet.ForeColor = System.Drawing.Color.White
        Me.lbl_machonet.Location = New System.Drawing.Point(208, 196)
        Me.lbl_machonet.Name = "lbl_machonet"
        Me.lbl_machonet.Size = New System.Drawing.Size(108, 16)
        Me.lbl_machonet.TabIndex = 32
        Me.lbl_machonet.Text = "Clear MachoNet Cache"
        '
        'c_tempdata
        '
        Me.c_tempdata.BackColor = System.Drawing.Color.Transparent
        Me.c_tempdata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.c_tempdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_tempdata.ForeColor = System.Drawing.Color.Orange
        Me.c_tempdata.Location = New System.Drawing.Point(344, 168)
        Me.c_tempdata.Name = "c_tempdata"
        Me.c_tempdata.Size = New System.Drawing.Size(12, 31)
        Me.c_tempdata.TabIndex = 42
        '
        'lbl_tempdata
        '
        Me.lbl_tempdata.BackColor = System.Drawing.Color.Transparent
        Me.lbl_tempdata.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_tempdata.ForeColor = System.Drawing.Color.White
        Me.lbl_tempdata.Location = New System.Drawing.Point(360, 176)
        Me.lbl_tempdata.Name = "lbl_tempdata"
        Me.lbl_tempdata.Size = New System.Drawing.Size(108, 16)
        Me.lbl_tempdata.TabIndex = 43
        Me.lbl_tempdata.Text = "Clear Temp Data"
        '
        'lbl_rollover
        '
        Me.lbl_rollover.BackColor = System.Drawing.Color.Transparent
        Me.lbl_rollover.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_rollover.ForeColor = System.Drawing.Color.White
        Me.lbl_rollover.Location = New System.Drawing.Point(296, 96)
        Me.lbl_rollover.Name = "lbl_rollover"
        Me.lbl_rollover.Size = New System.Drawing.Size(233, 12)
        Me.lbl_rollover.TabIndex = 44
        Me.lbl_rollover.Text = "* Rollover options for More Information"
        '
        'btn_minimize
        '
        Me.btn_minimize.BackColor = System.Drawing.Color.Transparent
        Me.btn_minimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_minimize.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_minimize.ForeColor = System.Drawing.Color.White
        Me.btn_minimize.Location = New System.Drawing.Point(464, 8)
        Me.btn_minimize.Name = "btn_minimize"
        Me.btn_minimize.Size = New System.Drawing.Size(8, 8)
        Me.btn_minimize.TabIndex = 45
        Me.btn_minimize.Text = "-"
        Me.btn_minimize.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmoptions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(490, 225)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_minimize)
        Me.Controls.Add(Me.lbl_rollover)
        Me.Controls.Add(Me.c_tempdata)
        Me.Controls.Add(Me.lbl_tempdata)
        Me.Controls.Add(Me.c_browsersettings)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.c_cachedpictures)
        Me.Controls.Add(Me.c_clientsettings)
        Me.Controls.Add(Me.c_gameoptions)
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
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txt_client)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt_path)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.o_results)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.r_time3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_days)
        Me.Controls.Add(Me.lbl_clientsettings)
        Me.Controls.Add(Me.r_time2)
        Me.Controls.Add(Me.r_time)
        Me.Controls.Add(Me.btn_close)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmoptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cache Cleaner Launcher Options"
        Me.ResumeLayout(False)

    End Sub
End Class
