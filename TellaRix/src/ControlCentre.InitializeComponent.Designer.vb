Partial Class ControlCentre
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ControlCentre))
        Me.Instructions = New System.Windows.Forms.Label
        Me.Shadow = New System.Windows.Forms.Button
        Me.Label_Play = New System.Windows.Forms.Label
        Me.Label_Microphone = New System.Windows.Forms.Label
        Me.frameLeft = New System.Windows.Forms.Button
        Me.FrameTop = New System.Windows.Forms.Button
        Me.LightOff = New System.Windows.Forms.Button
        Me.LightOn = New System.Windows.Forms.Button
        Me.ButtonPlay = New System.Windows.Forms.Button
        Me.ButtonPause = New System.Windows.Forms.Button
        Me.TimerVNCWin = New System.Windows.Forms.Timer(Me.components)
        Me.FrameRight = New System.Windows.Forms.Button
        Me.FrameBottom = New System.Windows.Forms.Button
        Me.ListBox_Computers = New System.Windows.Forms.ListBox
        Me.Label_Pause = New System.Windows.Forms.Label
        Me.ButtonShutdown = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.HelpEx = New System.Windows.Forms.ToolStripMenuItem
        Me.General = New System.Windows.Forms.ToolStripMenuItem
        Me.IntercomModes = New System.Windows.Forms.ToolStripMenuItem
        Me.OtherProgs = New System.Windows.Forms.ToolStripMenuItem
        Me.About = New System.Windows.Forms.ToolStripMenuItem
        Me.InternetVideo = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowVolume2 = New System.Windows.Forms.ToolStripMenuItem
        Me.SeparateOff = New System.Windows.Forms.ToolStripMenuItem
        Me.SeparateOn = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowVolume = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer_GetErrorWindow = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_LightOn = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox_Modes = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.WaveOut = New AxVCProX.AxvcproWaveOutDeviceX
        Me.Timer_ShowSplash = New System.Windows.Forms.Timer(Me.components)
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Codec2 = New AxVCProX.AxvcproWaveCodecDeviceX
        Me.IpClient = New AxVCProX.AxvcproIpClientX
        Me.Codec1 = New AxVCProX.AxvcproWaveCodecDeviceX
        Me.WaveIn = New AxVCProX.AxvcproWaveInDeviceX
        Me.ListBox_FR = New System.Windows.Forms.ListBox
        Me.ListBox_EN = New System.Windows.Forms.ListBox
        Me.ListBox_IT = New System.Windows.Forms.ListBox
        Me.ListBox_ES = New System.Windows.Forms.ListBox
        Me.ListBox_DE = New System.Windows.Forms.ListBox
        Me.BackgroundWorker_Updates = New System.ComponentModel.BackgroundWorker
        Me.Timer_IsRemoteWindowOpen = New System.Windows.Forms.Timer(Me.components)
        Me.TimerPause = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCheckAudioStarted = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_AudioQuery = New System.Windows.Forms.Timer(Me.components)
        Me.Process_VNC = New System.Diagnostics.Process
        Me.Process_Win7Record = New System.Diagnostics.Process
        Me.ButtonQuit = New System.Windows.Forms.Button
        Me.ButtonMessage = New System.Windows.Forms.Button
        Me.ButtonIntercom = New System.Windows.Forms.Button
        Me.ButtonCloseWindow = New System.Windows.Forms.Button
        Me.ButtonCall = New System.Windows.Forms.Button
        Me.ButtonVolume = New System.Windows.Forms.Button
        Me.ButtonShowMessage = New System.Windows.Forms.Button
        Me.ButtonShowMessage2 = New System.Windows.Forms.Button
        Me.Label_MDC = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        CType(Me.WaveOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codec2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IpClient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codec1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WaveIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Instructions
        '
        Me.Instructions.AutoSize = True
        Me.Instructions.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Instructions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Instructions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Instructions.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Instructions.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Instructions.Location = New System.Drawing.Point(11, 347)
        Me.Instructions.MaximumSize = New System.Drawing.Size(120, 500)
        Me.Instructions.Name = "Instructions"
        Me.Instructions.Size = New System.Drawing.Size(116, 21)
        Me.Instructions.TabIndex = 59
        Me.Instructions.Text = "Por favor espere."
        Me.Instructions.Visible = False
        '
        'Shadow
        '
        Me.Shadow.BackColor = System.Drawing.Color.Black
        Me.Shadow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Shadow.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Shadow.Location = New System.Drawing.Point(15, 351)
        Me.Shadow.Name = "Shadow"
        Me.Shadow.Size = New System.Drawing.Size(60, 21)
        Me.Shadow.TabIndex = 58
        Me.Shadow.UseVisualStyleBackColor = False
        Me.Shadow.Visible = False
        '
        'Label_Play
        '
        Me.Label_Play.AutoSize = True
        Me.Label_Play.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Play.Location = New System.Drawing.Point(81, 416)
        Me.Label_Play.Name = "Label_Play"
        Me.Label_Play.Size = New System.Drawing.Size(43, 15)
        Me.Label_Play.TabIndex = 67
        Me.Label_Play.Text = "Restart"
        '
        'Label_Microphone
        '
        Me.Label_Microphone.AutoSize = True
        Me.Label_Microphone.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Microphone.Location = New System.Drawing.Point(29, 470)
        Me.Label_Microphone.Name = "Label_Microphone"
        Me.Label_Microphone.Size = New System.Drawing.Size(80, 15)
        Me.Label_Microphone.TabIndex = 64
        Me.Label_Microphone.Text = "Microphone off"
        '
        'frameLeft
        '
        Me.frameLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.frameLeft.Enabled = False
        Me.frameLeft.FlatAppearance.BorderSize = 0
        Me.frameLeft.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.frameLeft.Location = New System.Drawing.Point(7, 25)
        Me.frameLeft.Name = "frameLeft"
        Me.frameLeft.Size = New System.Drawing.Size(3, 370)
        Me.frameLeft.TabIndex = 60
        Me.frameLeft.UseVisualStyleBackColor = False
        '
        'FrameTop
        '
        Me.FrameTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.FrameTop.Enabled = False
        Me.FrameTop.FlatAppearance.BorderSize = 0
        Me.FrameTop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameTop.Location = New System.Drawing.Point(7, 25)
        Me.FrameTop.Name = "FrameTop"
        Me.FrameTop.Size = New System.Drawing.Size(121, 3)
        Me.FrameTop.TabIndex = 61
        Me.FrameTop.UseVisualStyleBackColor = False
        '
        'LightOff
        '
        Me.LightOff.BackgroundImage = My.Resources.Resources.lampOff
        Me.LightOff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LightOff.CausesValidation = False
        Me.LightOff.FlatAppearance.BorderSize = 0
        Me.LightOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LightOff.Location = New System.Drawing.Point(42, 489)
        Me.LightOff.Name = "LightOff"
        Me.LightOff.Size = New System.Drawing.Size(53, 53)
        Me.LightOff.TabIndex = 72
        Me.LightOff.UseVisualStyleBackColor = True
        '
        'LightOn
        '
        Me.LightOn.BackgroundImage = My.Resources.Resources.lampOn
        Me.LightOn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LightOn.FlatAppearance.BorderSize = 0
        Me.LightOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LightOn.Location = New System.Drawing.Point(42, 489)
        Me.LightOn.Name = "LightOn"
        Me.LightOn.Size = New System.Drawing.Size(53, 53)
        Me.LightOn.TabIndex = 66
        Me.LightOn.UseVisualStyleBackColor = True
        Me.LightOn.Visible = False
        '
        'ButtonPlay
        '
        Me.ButtonPlay.BackgroundImage = My.Resources.Resources.play
        Me.ButtonPlay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonPlay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPlay.FlatAppearance.BorderSize = 0
        Me.ButtonPlay.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonPlay.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPlay.ForeColor = System.Drawing.Color.White
        Me.ButtonPlay.Location = New System.Drawing.Point(82, 438)
        Me.ButtonPlay.Name = "ButtonPlay"
        Me.ButtonPlay.Size = New System.Drawing.Size(28, 28)
        Me.ButtonPlay.TabIndex = 65
        Me.ButtonPlay.UseVisualStyleBackColor = True
        '
        'ButtonPause
        '
        Me.ButtonPause.BackgroundImage = My.Resources.Resources.pause
        Me.ButtonPause.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonPause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPause.FlatAppearance.BorderSize = 0
        Me.ButtonPause.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonPause.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPause.ForeColor = System.Drawing.Color.White
        Me.ButtonPause.Location = New System.Drawing.Point(27, 438)
        Me.ButtonPause.Name = "ButtonPause"
        Me.ButtonPause.Size = New System.Drawing.Size(28, 28)
        Me.ButtonPause.TabIndex = 63
        Me.ButtonPause.UseVisualStyleBackColor = True
        '
        'TimerVNCWin
        '
        Me.TimerVNCWin.Interval = 500
        '
        'FrameRight
        '
        Me.FrameRight.BackColor = System.Drawing.Color.White
        Me.FrameRight.Enabled = False
        Me.FrameRight.FlatAppearance.BorderSize = 0
        Me.FrameRight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameRight.Location = New System.Drawing.Point(130, 25)
        Me.FrameRight.Name = "FrameRight"
        Me.FrameRight.Size = New System.Drawing.Size(3, 371)
        Me.FrameRight.TabIndex = 74
        Me.FrameRight.UseVisualStyleBackColor = False
        '
        'FrameBottom
        '
        Me.FrameBottom.BackColor = System.Drawing.Color.White
        Me.FrameBottom.Enabled = False
        Me.FrameBottom.FlatAppearance.BorderSize = 0
        Me.FrameBottom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameBottom.Location = New System.Drawing.Point(8, 390)
        Me.FrameBottom.Name = "FrameBottom"
        Me.FrameBottom.Size = New System.Drawing.Size(122, 3)
        Me.FrameBottom.TabIndex = 73
        Me.FrameBottom.UseVisualStyleBackColor = False
        '
        'ListBox_Computers
        '
        Me.ListBox_Computers.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ListBox_Computers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox_Computers.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox_Computers.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ListBox_Computers.FormattingEnabled = True
        Me.ListBox_Computers.HorizontalScrollbar = True
        Me.ListBox_Computers.ItemHeight = 15
        Me.ListBox_Computers.Location = New System.Drawing.Point(11, 26)
        Me.ListBox_Computers.Name = "ListBox_Computers"
        Me.ListBox_Computers.Size = New System.Drawing.Size(118, 364)
        Me.ListBox_Computers.TabIndex = 75
        '
        'Label_Pause
        '
        Me.Label_Pause.AutoSize = True
        Me.Label_Pause.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pause.Location = New System.Drawing.Point(21, 415)
        Me.Label_Pause.Name = "Label_Pause"
        Me.Label_Pause.Size = New System.Drawing.Size(39, 15)
        Me.Label_Pause.TabIndex = 76
        Me.Label_Pause.Text = "Pause"
        '
        'ButtonShutdown
        '
        Me.ButtonShutdown.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ButtonShutdown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonShutdown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonShutdown.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.ButtonShutdown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonShutdown.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShutdown.ForeColor = System.Drawing.Color.White
        Me.ButtonShutdown.Location = New System.Drawing.Point(21, 673)
        Me.ButtonShutdown.Name = "ButtonShutdown"
        Me.ButtonShutdown.Size = New System.Drawing.Size(100, 28)
        Me.ButtonShutdown.TabIndex = 78
        Me.ButtonShutdown.Text = " &Shutdown"
        Me.ButtonShutdown.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpEx, Me.ShowVolume})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.MinimumSize = New System.Drawing.Size(150, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(150, 20)
        Me.MenuStrip1.Stretch = False
        Me.MenuStrip1.TabIndex = 79
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HelpEx
        '
        Me.HelpEx.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.General, Me.IntercomModes, Me.OtherProgs, Me.About, Me.InternetVideo, Me.ShowVolume2, Me.SeparateOff, Me.SeparateOn})
        Me.HelpEx.Name = "HelpEx"
        Me.HelpEx.Size = New System.Drawing.Size(52, 16)
        Me.HelpEx.Text = "&Help ..."
        '
        'General
        '
        Me.General.Name = "General"
        Me.General.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.General.Size = New System.Drawing.Size(240, 22)
        Me.General.Text = "General"
        '
        'IntercomModes
        '
        Me.IntercomModes.Name = "IntercomModes"
        Me.IntercomModes.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.IntercomModes.Size = New System.Drawing.Size(240, 22)
        Me.IntercomModes.Text = "Intercom modes"
        '
        'OtherProgs
        '
        Me.OtherProgs.Name = "OtherProgs"
        Me.OtherProgs.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.OtherProgs.Size = New System.Drawing.Size(240, 22)
        Me.OtherProgs.Text = "Use with other programmes"
        '
        'About
        '
        Me.About.Name = "About"
        Me.About.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.About.Size = New System.Drawing.Size(240, 22)
        Me.About.Text = "About Student-Screen-Monitor"
        '
        'InternetVideo
        '
        Me.InternetVideo.Name = "InternetVideo"
        Me.InternetVideo.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.InternetVideo.Size = New System.Drawing.Size(240, 22)
        Me.InternetVideo.Text = "Internet Video"
        '
        'ShowVolume2
        '
        Me.ShowVolume2.ForeColor = System.Drawing.Color.Blue
        Me.ShowVolume2.Name = "ShowVolume2"
        Me.ShowVolume2.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.ShowVolume2.Size = New System.Drawing.Size(240, 22)
        Me.ShowVolume2.Text = "Volume"
        '
        'SeparateOff
        '
        Me.SeparateOff.ForeColor = System.Drawing.Color.Blue
        Me.SeparateOff.Name = "SeparateOff"
        Me.SeparateOff.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.SeparateOff.Size = New System.Drawing.Size(240, 22)
        Me.SeparateOff.Text = "Audio + Video"
        '
        'SeparateOn
        '
        Me.SeparateOn.ForeColor = System.Drawing.Color.Blue
        Me.SeparateOn.Name = "SeparateOn"
        Me.SeparateOn.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.SeparateOn.Size = New System.Drawing.Size(240, 22)
        Me.SeparateOn.Text = "Audio / Video"
        '
        'ShowVolume
        '
        Me.ShowVolume.Name = "ShowVolume"
        Me.ShowVolume.Size = New System.Drawing.Size(54, 16)
        Me.ShowVolume.Text = "&Volume"
        '
        'Timer_LightOn
        '
        Me.Timer_LightOn.Interval = 300
        '
        'TextBox_Modes
        '
        Me.TextBox_Modes.Location = New System.Drawing.Point(338, 27)
        Me.TextBox_Modes.Multiline = True
        Me.TextBox_Modes.Name = "TextBox_Modes"
        Me.TextBox_Modes.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Modes.TabIndex = 106
        Me.TextBox_Modes.Text = resources.GetString("TextBox_Modes.Text")
        Me.TextBox_Modes.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(368, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 107
        Me.Label4.Text = "Client"
        Me.Label4.Visible = False
        '
        'WaveOut
        '
        Me.WaveOut.Enabled = True
        Me.WaveOut.Location = New System.Drawing.Point(286, 211)
        Me.WaveOut.Name = "WaveOut"
        Me.WaveOut.OcxState = CType(resources.GetObject("WaveOut.OcxState"), System.Windows.Forms.AxHost.State)
        Me.WaveOut.Size = New System.Drawing.Size(213, 33)
        Me.WaveOut.TabIndex = 105
        Me.WaveOut.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Items.AddRange(New Object() {"PR2PE", "KTUWM", "0XZXJ", "PV3F8", "58TMI", "487XE", "VT8Y3", "IRLMJ", "ELMJR", "ZLUIA", "JODPQ", "7PHIK", "U5S0H", "XA3A6", "KS1Z0", "WGD0E", "XMODL", "E4JMK", "BECBX", "I1UB2", "ZQUKZ", "0WNY2", "0MPDW", "HQPOC", "10RZ5", "GP0BS", "4VB6O", "G1EMU", "RUSYX", "8NP0L", "F8A78", "3OTL5", "LF7FL", "RXQPM", "D3UKG", "7GRPM", "V1SPC", "6QH6Y", "1JVGO", "UNFK6"})
        Me.ListBox3.Location = New System.Drawing.Point(400, 258)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(66, 264)
        Me.ListBox3.TabIndex = 228
        Me.ListBox3.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"6TE4E", "TPVZG", "AR87U", "G8LNA", "SZHSO", "I2ONO", "BOKQF", "2SAD1", "HG8WZ", "H4S3M", "VXTDJ", "HLUP4", "0AILF", "UGS20", "X7IV1", "LZT2H", "NJUB1", "M4GH7", "Q6THA", "H7WQF", "AMYCY", "WP7K6", "Q1IRQ", "OHS2Z", "8L3JZ", "OAVUM", "CXGBU", "RLF54", "JRYEK", "YS10E", "XOBA4", "17HPL", "ZUNYE", "CQ564", "N62DC", "MUEKC", "2V7OI", "FAYN6", "PUFYD", "AIV35"})
        Me.ListBox1.Location = New System.Drawing.Point(256, 259)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(66, 264)
        Me.ListBox1.TabIndex = 227
        Me.ListBox1.Visible = False
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Items.AddRange(New Object() {"2HP7F", "HF2D4", "BAZ2S", "NAHRW", "06PVR", "WSEZY", "RNWES", "BHWGT", "3GJSW", "SZ74U", "214QM", "412QS", "YACON", "WMUKR", "GMB61", "UX687", "5TIE5", "YRG1W", "INGW4", "3D3EA", "FXNOQ", "07X1H", "43RVF", "07SXE", "G2WI2", "FNC7Q", "21820", "4ZO7T", "S8ONT", "YBZCF", "LP48L", "AEUKM", "5YKNC", "3Y3J4", "HDZTW", "2H4JQ", "L5LRM", "D2O30", "EDUX2", "YBKY8"})
        Me.ListBox4.Location = New System.Drawing.Point(472, 259)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(66, 264)
        Me.ListBox4.TabIndex = 226
        Me.ListBox4.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Items.AddRange(New Object() {"OPGRT", "P54VM", "54IRC", "MWS1E", "AK8KO", "EDEMW", "4CB16", "YE1AM", "6UEM2", "U878H", "QJEFH", "GEB1R", "AJAGQ", "KP7NA", "DWMZ4", "6V2EF", "ON25W", "ZR8ZI", "UPU4M", "VEYSB", "2HNV0", "OMJSH", "XWM3W", "NTXYP", "OJ4C6", "E8UAY", "PVDLH", "AGFHN", "IQST6", "DZBZI", "TA2VO", "7RT2K", "MXRIA", "IRVGN", "QLG6Z", "KE3N7", "40FO2", "R6JRW", "L5AT7", "AL64I"})
        Me.ListBox2.Location = New System.Drawing.Point(328, 259)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(66, 264)
        Me.ListBox2.TabIndex = 225
        Me.ListBox2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 287)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 39)
        Me.Label1.TabIndex = 229
        Me.Label1.Text = "(10 listboxes" & Global.Microsoft.VisualBasic.ChrW(13) & " + 5 VCX components " & Global.Microsoft.VisualBasic.ChrW(10) & "to the right)"
        Me.Label1.Visible = False
        '
        'Codec2
        '
        Me.Codec2.Enabled = True
        Me.Codec2.Location = New System.Drawing.Point(286, 180)
        Me.Codec2.Name = "Codec2"
        Me.Codec2.OcxState = CType(resources.GetObject("Codec2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Codec2.Size = New System.Drawing.Size(213, 33)
        Me.Codec2.TabIndex = 104
        Me.Codec2.Visible = False
        '
        'IpClient
        '
        Me.IpClient.Enabled = True
        Me.IpClient.Location = New System.Drawing.Point(286, 149)
        Me.IpClient.Name = "IpClient"
        Me.IpClient.OcxState = CType(resources.GetObject("IpClient.OcxState"), System.Windows.Forms.AxHost.State)
        Me.IpClient.Size = New System.Drawing.Size(213, 33)
        Me.IpClient.TabIndex = 103
        Me.IpClient.Visible = False
        '
        'Codec1
        '
        Me.Codec1.Enabled = True
        Me.Codec1.Location = New System.Drawing.Point(286, 118)
        Me.Codec1.Name = "Codec1"
        Me.Codec1.OcxState = CType(resources.GetObject("Codec1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Codec1.Size = New System.Drawing.Size(213, 33)
        Me.Codec1.TabIndex = 102
        Me.Codec1.Visible = False
        '
        'WaveIn
        '
        Me.WaveIn.Enabled = True
        Me.WaveIn.Location = New System.Drawing.Point(286, 89)
        Me.WaveIn.Name = "WaveIn"
        Me.WaveIn.OcxState = CType(resources.GetObject("WaveIn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.WaveIn.Size = New System.Drawing.Size(213, 33)
        Me.WaveIn.TabIndex = 101
        Me.WaveIn.Visible = False
        '
        'ListBox_FR
        '
        Me.ListBox_FR.FormattingEnabled = True
        Me.ListBox_FR.Items.AddRange(New Object() {"FRANÇAIS", "Intercom", "Message", "Fermer", "Quitter", "Attention" & ChrW(160) & "!", "Eteindre", "Pause", "Reprise", "Microphone allumé", "Microphone arrêté", "Aide", "Volume", "Nom d'utilisateur …", "Modes intercom", "A propos de Student-Screen-Monitor", "Général", "Cliquez ici pour interrompre l'exercice d'un élève. (Si un exercice est en cours.) Le bouton 'Intercom' interrompt l'exercice également.", "Cliquez ici pour redémarrer l'exercice d'un élève. (Si un exercice est en cours.)", "Cliquez ici pour fermer cette application.", "Cliquez ici pour fermer la fenêtre du bureau distant ou couper la liaison audio.", "Ce processus éteindra les ordinateurs dans la liste ci-dessus. Etes-vous sûr de vouloir éte" & _
                    "indre tous ces ordinateurs" & ChrW(160) & "?", "Oui", "Non", "Voulez-vous éteindre cet ordinateur également" & ChrW(160) & "?", "Cliquez ici pour éteindre tous les ordinateurs dans la liste.", "Cliquez ici pour envoyer un message écrit à l'élève qui utilise le bureau affiché actuellem" & _
                    "ent.", "Appuyez sur ce bouton pour parler à l'élève. Cliquez à l'aide du bouton droit pour terminer la c" & _
                    "onversation.", "Cliquez sur ce bouton pour parler à l'élève. Cliquez de nouveau pour terminer la conversat" & _
                    "ion.", "Cliquez ici pour envoyer un écran noir à tous les élèves et leur demander d'enlever leurs éc" & _
                    "outeurs.", "Vous devez exécuter Student-Screen-Monitor_Student_Setup.exe avant de pouvoir utiliser ce p" & _
                    "rogramme.", "Les fichiers Student-Screen-Monitor ne sont pas accessibles. Vérifiez que votre accès rése" & _
                    "au fonctionne correctement. Student-Screen-Monitor sera fermé.", "Période d'essai terminée. Si vous avez acheté une clef, vous devez exécuter Student-Scre" & _
                    "en-Monitor_Setup.exe pour l'installer.", "version d'essai", "Valable jusqu'au", resources.GetString("ListBox_FR.Items"), "Student-Screen-Monitor n'arrive pas à lire ce fichier" & ChrW(160) & ": $ Vérifier que les fichiers du réseau s" & _
                    "ont accessibles. Cette application fermera maintenant.", resources.GetString("ListBox_FR.Items1"), "Elève", "Ordinateur", "Aucun utilisateur connecté à", "Passez le curseur sur le nom d'un ordinateur pour voir le nom de connexion de l'utilisa" & _
                    "teur. Cliquez sur le nom d'un élève pour voir son bureau et écouter le travail " & _
                    "oral.", "Si vous voulez éteindre tous les ordinateurs sur lesquels Student-Screen-Monitor est en co" & _
                    "urs d'exécution, Cliquez sur le bouton 'Eteindre'.", resources.GetString("ListBox_FR.Items2"), "Pour envoyer un message écrit à un élève, cliquez sur le boutton 'Message'. Par la suite " & _
                    "l'élève pourra vous envoyer ses réponses écrites.", "Pour fermer la fenêtre qui affiche le bureau distant, cliquez sur le bouton 'Fermer'. Vous " & _
                    "devez fermer cette fenêtre avant de pouvoir afficher un autre bureau.", "Pour fermer Student-Screen-Monitor, cliquez sur le bouton 'Quitter'.", "Cliquez sur le bouton 'Attention' pour afficher un écran noir sur tous les ordinateurs des élè" & _
                    "ves ainsi qu'un message leur demandant d'enlever les écouteurs.", resources.GetString("ListBox_FR.Items3"), resources.GetString("ListBox_FR.Items4"), resources.GetString("ListBox_FR.Items5"), resources.GetString("ListBox_FR.Items6"), resources.GetString("ListBox_FR.Items7"), resources.GetString("ListBox_FR.Items8"), "La configuration de l'audio est incorrecte. Dans la fenêtre £, dans l'onglet 'Enregistreme" & _
                    "nt', vous devez sélectionner le périphérique $ (nom abrégé à 31 caractères) comme périphérique par défaut.", "Une mise à jour pour Student-Screen-Monitor Teacher est disponible. Pour l’installer, l’a" & _
                    "dministrateur doit exécuter Student-Screen-Monitor Teacher_setup.exe.", "Une mise à jour pour Student-Screen-Monitor Student est disponible. Pour l’installer, l’a" & _
                    "dministrateur doit exécuter Student-Screen-Monitor Student_setup.exe.", "Logiciel sous licence", "Clé de licence non valide.", "Licence accordée à", "pour 40 ordinateurs-élèves maximum", "Annuler", "Cliquez ici pour commencer.", "Tapez votre message dans le rectangle ci-dessous et cliquez sur 'Envoyer message'.", "Envoyer message", "Conversation", "Contrôles de volume", "Outils linguistiques.", "Retour", "Suivante", resources.GetString("ListBox_FR.Items9"), "La première fois que vous vous connectez à l'ordinateur d'un élève, vous verrez l'un des" & _
                    " messages suivants" & ChrW(160) & ":", "Si le mode intercom change, un message différent s'affiche. Le message s'affiche pendant huit sec" & _
                    "ondes. Vous pouvez le fermer plus rapidement en cliquant dessus.", "Logiciels auteur libres.", "Messagerie", "Veuillez patienter.", resources.GetString("ListBox_FR.Items10"), "Utilisation avec d'autres programmes", "Connexion", "Erreur probable", "Abandonner" & ChrW(160) & "?", "Erreur" & ChrW(160) & ": la configuration du système audio n'est pas terminée.", "Au moins un poste élève n'a pas été mis à jour.", "Professeur", "Cliquez ici pour ajuster le volume sonore.", "Cliquez sur Audio + Vidéo pour toujours voir le bureau de l'étudiant lorsque vous vous conn" & _
                    "ectez. Cliquez sur Audio / Vidéo pour rendre la connexion vidéo optionnelle."})
        Me.ListBox_FR.Location = New System.Drawing.Point(251, 395)
        Me.ListBox_FR.Name = "ListBox_FR"
        Me.ListBox_FR.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_FR.TabIndex = 232
        Me.ListBox_FR.Visible = False
        '
        'ListBox_EN
        '
        Me.ListBox_EN.FormattingEnabled = True
        Me.ListBox_EN.Items.AddRange(New Object() {"ENGLISH", "Intercom", "Message", "Close", "Quit", "Attention!", "Shutdown", "Pause", "Restart", "Microphone on", "Microphone off", "Help", "Volume", "User Name …", "Intercom Modes", "About Student-Screen-Monitor", "General", "Click here to pause a student's exercise. (If an exercise is running.) The 'Intercom' butto" & _
                    "n also pauses the exercise.", "Click here to restart a student's exercise. (If an exercise is running.)", "Click here to close this application.", "Click here to close the remote desktop window or switch off the audio link.", "This process will shut down the computers on the list above. Are you sure you want to shut down" & _
                    " all these computers?", "Yes", "No", "Do you want to shut down this computer too?", "Click here to shut down all the computers on the list.", "Click here to send a written message to the student using the computer desktop currently display" & _
                    "ed.", "Press on this button to speak to the student. Click with right button to end the conversation." & _
                    "", "Click on this button to speak to the student. Click again to end the conversation.", "Click here to send a black screen to all your students and ask them to take off their headphone" & _
                    "s.", "You must run Student-Screen-Monitor_Teacher_Setup before you can use this programme.", "The Student-Screen-Monitor files are not accessible. Check that your network access is function" & _
                    "ing correctly. Student-Screen-Monitor will now shut down.", "Trial period over. If you have bought a key, you must run Student-Screen-Monitor_Setup.exe t" & _
                    "o install it.", "Trial Version", "Valid until", "You must create the list of the computers you want to use by running  Student-Screen-Monito" & _
                    "r Teacher Setup before you can use this application. This application will now b" & _
                    "e closed.", "Student-Screen-Monitor cannot read this file: $ Check that the Branelio network folder" & _
                    "s are accessible. This application will now be closed.", resources.GetString("ListBox_EN.Items"), "Student", "Computer", "No user has logged into", "Slide the cursor over a computer name to display its user's login name. Click on a computer " & _
                    "name to see a student's desktop and listen to oral work.", "If you want to shut down all the computers currently running Student-Screen-Monitor, click on " & _
                    "the 'Shutdown' button.", resources.GetString("ListBox_EN.Items1"), "To send a text message to a student, click on the 'Message' button. The student will then b" & _
                    "e able to return text messages to you.", "To close the window displaying the remote desktop click on the 'Close' button. This must be d" & _
                    "one before you can display another desktop.", "To close Student-Screen-Monitor click on the 'Quit' button.", "Click on the ‘Attention' button to show a black screen on all the students' computers and" & _
                    " a message asking them to take off their headphones.", resources.GetString("ListBox_EN.Items2"), resources.GetString("ListBox_EN.Items3"), resources.GetString("ListBox_EN.Items4"), resources.GetString("ListBox_EN.Items5"), resources.GetString("ListBox_EN.Items6"), resources.GetString("ListBox_EN.Items7"), "The audio setup is incorrect. In the £ window, in the 'Recording' tab,  you must select " & _
                    "the device called $ (abbreviated to 31 characters) as the default device.", "An update for Student-Screen-Monitor Teacher is available. To install it, Student-Screen-M" & _
                    "onitor Teacher_setup.exe should be run by the administrator.", "An update for Student-Screen-Monitor Student is available. To install it, Student-Screen-M" & _
                    "onitor Student_setup.exe should be run by the administrator.", "Licensed Software", "Invalid licence key", "Licensed to", "for 40 student computers maximum.", "Cancel", "Click here to start.", "Type your message in the rectangle below and click on 'Send message'.", "Send message", "Conversation", "Volume Controls", "Language tools.", "Back", "Next", resources.GetString("ListBox_EN.Items8"), "The first time you connect to a student’s computer you will see one of the following message" & _
                    "s:", "If  the intercom mode changes, a different message will be displayed. The message is dis" & _
                    "played for eight seconds. You can close it more quickly by clicking on it.", "Free authoring software.", "Message Service", "Please wait ...", resources.GetString("ListBox_EN.Items9"), "Use with other programmes", "Connecting", "Probable error", "Give up?", "Error: the audio system setup is not finished.", "At least one student computer has not been updated.", "Teacher", "Click here to adjust the volume.", "Click on Audio + Video to always view the student's desktop when you connect. Click on Aud" & _
                    "io / Video to make the video connection optional."})
        Me.ListBox_EN.Location = New System.Drawing.Point(265, 368)
        Me.ListBox_EN.Name = "ListBox_EN"
        Me.ListBox_EN.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_EN.TabIndex = 230
        Me.ListBox_EN.Visible = False
        '
        'ListBox_IT
        '
        Me.ListBox_IT.FormattingEnabled = True
        Me.ListBox_IT.Items.AddRange(New Object() {"ITALIANO", "Citofono", "Messaggio", "Chiudi", "Esci", "Attenzione!", "Spegni", "Pausa", "Riavvia", "Microfono attivato", "Microfono spento", "Aiuto", "Volume", "Nome di utente …", "Modi citofono", "Student-Screen-Monitor – Informazione", "Generale", "Clicca qui per interrompere l'esercizio dell'alunno. (Se un esercizio è in esecuzione.) Il p" & _
                    "ulsante 'Citofono' interrompe l'esecizio ugualmente.", "Clicca qui per riavviare l'esercizio dell'alunno. (Se un esercizio è in esecuzione.)", "Clicca qui per chiudere questa applicazione.", "Clicca qui per chiudere la finestra della scrivania remota o interrompere il collegamento audio.", "Questo processo spegnera il computer nella lista sopra. Sei sicuro di voler spegnere tutti que" & _
                    "sti computer?", "Si", "No", "Vuoi spegnere anche questo computer?", "Clicca qui per spegnere tutti i computer nell'elenco.", "Clicca qui per inviare un messaggio scritto all'alunno la cui scrivania viene visualizzata attua" & _
                    "lmente.", "Premi su questo pulsante per parlare con l'alunno. Fare clic con il pulsante destro per termin" & _
                    "are la conversazione.", "Clicca su questo pulsante per parlare con lo studente. Clicca di nuovo per terminare la conversaz" & _
                    "ione.", "Clicca qui per inviare uno schermo nero a tutti gli alunni e chiedere di togliersi le cuffie.", "Devi eseguire Student-Screen-Monitor_Teacher_Setup prima di poter utilizzare questo programma." & _
                    "", "I file Student-Screen-Monitor non sono accessibili. Devi assicurarti che il tuo accesso alla " & _
                    "rete funziona correttamente. Student-Screen-Monitor verrà chiuso.", "Periodo di prova terminato. Se avete comprato una chiave dovete eseguire Student-Screen-Moni" & _
                    "tor_Setup.exe per installarla.", "versione di prova", "Valida fino al", "Devi eseguire Studente-Screen-Monitor_Teacher_Setup per creare l'elenco dei computer che " & _
                    "vuoi utilizzare prima di poter utilizzare questa applicazione. Questa applicazio" & _
                    "ne verrà chiusa.", "Student-Screen-Monitor non può leggere questo file $. Devi assicurarti che il tuo acces" & _
                    "so alla rete funziona correttamente. Student-Screen-Monitor verrà chiuso.", resources.GetString("ListBox_IT.Items"), "Alunno", "Computer", "Nessun utente connesso su", "Fa scorrere il cursore su un nome di computer per visualizzare il nome di login del suo uten" & _
                    "te. Clicca sul nome di un computer per vedere la scrivania e ascoltare il lavoro " & _
                    "orale.", "Se vuoi spegnere tutti i computer che eseguono Studente-Screen-Monitor, fare clic sul pul" & _
                    "sante 'Spegni'.", resources.GetString("ListBox_IT.Items1"), "Per inviare un messaggio di testo a un'alunno, clicca sul pulsante 'Messaggio'. Dopo l'alun" & _
                    "no potrà inviare risposte scritte.", "Per chiudere la finestra di visualizzazione del desktop remoto clicca sul pulsante 'Chiudi'. Q" & _
                    "uesto deve essere fatto prima di poter visualizzare un altro desktop.", "Per chiudere Student-Screen-Monitor, clicca sul pulsante 'Esci'.", "Clicca sul pulsante 'Attenzione' per mostrare uno schermo nero su tutti i computer degli alunni" & _
                    " con un messaggio per chiedere di togliersi le cuffie.", resources.GetString("ListBox_IT.Items2"), resources.GetString("ListBox_IT.Items3"), resources.GetString("ListBox_IT.Items4"), resources.GetString("ListBox_IT.Items5"), resources.GetString("ListBox_IT.Items6"), resources.GetString("ListBox_IT.Items7"), "La configurazione del audio è scorretta. Nella finestra £, nella scheda 'Registrazione', d" & _
                    "evi selezionare il dispositivo $ (nome abbreviato a 31 caratteri) come  disposit" & _
                    "ivo predefinito.", "Un aggiornamento per Student-Screen-Monitor Teacher è disponibile. Per installarlo, l'ammin" & _
                    "istratore deve eseguire Student-Screen-Monitor Teacher_setup.exe.", "Un aggiornamento per Student-Screen-Monitor Student è disponibile. Per installarlo, l'ammin" & _
                    "istratore deve eseguire Student-Screen-Monitor Student_setup.exe.", "Software concesso in licenza", "Chiave di licenza non valida.", "Licenza concessa a", "per 40 computer alunni massimo", "Annulla", "Clicca qui per iniziare.", "Digita il tuo messaggio nel rettangolo qui sotto e clicca su 'Invia messaggio'", "Invia messaggio", "Conversazione", "Controlli del volume", "Strumenti linguistici.", "Indietro", "Prossima", resources.GetString("ListBox_IT.Items8"), "La prima volta che ti colleghi al computer di un'alunno vedrai uno dei messaggi seguenti:", "Se il modo citofono cambia, viene visualizzato un messaggio diverso. Il messaggio viene visua" & _
                    "lizzato per otto secondi. Puoi chiudere più rapidamente facendo clic sopra.", "Software autore libero.", "Servizio di messagio", "Si prega di attendere ...", resources.GetString("ListBox_IT.Items9"), "Uso con altri programmi", "Collegamento", "Errore probabile", "Abbandona?", "Errore: la configurazione del sistema audio non è finita.", "Almeno un posto alunno non è stato aggiornato.", "Professore", "Clicca qui per regolare il volume.", "Clicca su Audio + Video per visualizzare sempre il desktop dello studente quando ti colleghi" & _
                    ". Fare clic su Audio / Video per rendere la connessione video opzionale."})
        Me.ListBox_IT.Location = New System.Drawing.Point(293, 357)
        Me.ListBox_IT.Name = "ListBox_IT"
        Me.ListBox_IT.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_IT.TabIndex = 233
        Me.ListBox_IT.Visible = False
        '
        'ListBox_ES
        '
        Me.ListBox_ES.FormattingEnabled = True
        Me.ListBox_ES.Items.AddRange(New Object() {"ESPAÑOL", "Intercom", "Mensaje", "Cerrar", "Salir", "¡Atención!", "Apagar", "Pausa", "Reiniciar", "Micófono activado", "Micrófono apagado", "Ayuda", "Volumen", "Nombre de usuario …", "Modos de intercom", "Acerca de Student-Screen-Monitor", "General", "Haga clic aquí para interrumpir el ejercicio del estudiante. (Si un ejercicio se ejecuta." & _
                    ") El botón 'Intercom' interrumpe el ejercicio igualmente.", "Haga clic aquí para reiniciar el ejercicio del estudiante. (Si un ejercicio se ejecuta.)", "Haga clic aquí para cerrar esta aplicación.", "Haga clic aquí para cerrar la ventana del escritorio remoto o interrumpir la conexión de aud" & _
                    "io.", "Este proceso apagará todos los equipos en la lista de arriba. ¿Está seguro que desea apagar" & _
                    " todos los ordenadores?", "Si", "No", "¿Quiere apagar este ordenador tambien?", "Haga clic aquí para apagar todos los ordenadores en la lista.", "Haga clic aquí para enviar un mensaje escrito al estudiante cuyo escritorio se muestra actu" & _
                    "almente.", "Presione en este botón para hablar con el estudiante. Haga clic con el botón derecho para t" & _
                    "erminar la conversación.", "Haga clic en este botón para hablar con el estudiante. Haga clic otra vez para terminar la conv" & _
                    "ersación.", "Haga clic aquí para enviar una pantalla en negro a todos los estudiantes y pedirles que qui" & _
                    "tarse los auriculares.", "Debe ejecutar Student-Screen-Monitor_Teacher_Setup antes de poder utilizar este programa.", "Los archivos Student-Screen-Monitor no están accesibles. Hay que comprobar que su acceso a" & _
                    " la red funciona correctamente. Student-Screen-Monitor se apagará.", "Período de prueba terminado. Si ha comprado una clave, tiene que ejecutar Student-Screen-" & _
                    "Monitor_Setup.exe para instalarla.", "Versión de prueba", "Válida hasta el", "Debe ejecutar la instalación Student-Screen-Monitor_Teacher_Setup para crear la lista" & _
                    " de los equipos que desea utilizar antes de poder utilizar esta aplicación. Ahor" & _
                    "a se cierrá Esta aplicación.", "Student-Screen-Monitor no puede leer este archivo $. Hay que comprobar que su acceso a la red " & _
                    "funciona correctamente. Student-Screen-Monitor se apagará.", resources.GetString("ListBox_ES.Items"), "Estudiante", "Ordenador", "Ningún usuario ingresado en", "Deslice el cursor sobre un nombre de equipo para mostrar el nombre de acceso del usuario cor" & _
                    "respondiente. Haga clic en el nombre del equipo para ver el escritorio y escuchar" & _
                    " el trabajo oral.", "Si desea apagar todos los ordenadores que ejecutan Student-Screen-Monitor, haga clic en el" & _
                    " botón 'Apagar'.", resources.GetString("ListBox_ES.Items1"), "Para enviar un mensaje de texto a un estudiante, haga clic en el botón 'Mensaje'. A continua" & _
                    "ción el estudiante podrá enviarle respuestas escritas.", "Para cerrar la ventana que muestra el escritorio remoto, haga clic en el botón 'Cerrar'. Es" & _
                    "to se debe hacer antes de poder visualizar otro escritorio.", "Para cerrar Student-Screen-Monitor, haga clic en el botón 'Salir'.", "Haga clic en el botón 'Atención' para mostrar una pantalla en negro en todos los ordenadores" & _
                    " de los estudiantes, junto con un mensaje pidiendo que se quiten los auriculares." & _
                    "", resources.GetString("ListBox_ES.Items2"), resources.GetString("ListBox_ES.Items3"), resources.GetString("ListBox_ES.Items4"), resources.GetString("ListBox_ES.Items5"), resources.GetString("ListBox_ES.Items6"), resources.GetString("ListBox_ES.Items7"), "La configuración del audio es incorrecta. En la ventana, £ en la pestaña 'Grabación', deb" & _
                    "e seleccionar el dispositivo $ (nombre abreviado a 31 caracteres) como dispositiv" & _
                    "o predeterminado.", "Una actualización para Student-Screen-Monitor Teacher está disponible. Para instalarlo, el" & _
                    " administrador tiene que ejecutar Student-Screen-Monitor Teacher_setup.exe.", "Una actualización para Student-Screen-Monitor Student está disponible. Para instalarlo, el" & _
                    " administrador tiene que ejecutar Student-Screen-Monitor Student_setup.exe.", "Software con licencia", "Clave de licencia no válida.", "Con licencia para", "para 40 ordenadores estudiantes máximo", "Cancelar", "Haga clic aquí para empezar.", "Escriba su mensaje en el rectangulo de abajo y haga clic en 'Enviar mensaje'.", "Enviar mensaje", "Conversación", "Controles del volumen", "Herramientas lingüísticas.", "Atrás", "Siguiente", resources.GetString("ListBox_ES.Items8"), "La primera vez que se conecta al ordenador de un estudiante verá uno de los siguientes men" & _
                    "sajes:", "Si el modo de intercom cambia, se mostrará un mensaje diferente. El mensaje se muestra " & _
                    "durante ocho segundos. Puede cerrarlo más rápidamente haciendo clic en él.", "Software de creación libre.", "Sevicio de mensajes", "Por favor espere.", resources.GetString("ListBox_ES.Items9"), "Uso con otros programas", "Conexión", "Error probable", "¿Abandonar?", "Error: la configuración del sistema de audio non está terminada.", "Al menos un equipo estudiante no ha sido actualizado.", "Profesor", "Haga clic aquí para ajustar el volumen.", "Haga clic en Audio + Video para ver siempre el escritorio del estudiante cuando se conecte" & _
                    ". Haga clic en Audio / Video para hacer que la conexión de video sea opcional."})
        Me.ListBox_ES.Location = New System.Drawing.Point(305, 329)
        Me.ListBox_ES.Name = "ListBox_ES"
        Me.ListBox_ES.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_ES.TabIndex = 231
        Me.ListBox_ES.Visible = False
        '
        'ListBox_DE
        '
        Me.ListBox_DE.FormattingEnabled = True
        Me.ListBox_DE.Items.AddRange(New Object() {"DEUTSCH", "Intercom", "Mitteilung", "Schließen", "Beenden", "Achtung!", "Ausschalten", "Pause", "Weiter", "Mikrofon ein", "Mikrofon aus", "Hilfe", "Lautstärke", "Benutzername ...", "Intercom-Modus", "Über Student-Screen-Monitor", "Allgemeine", "Klicken Sie hier, um die Übung eines Schülers zu stoppen. (Wenn eine Übung ausgeführt wird" & _
                    ".) Auch die 'Intercom'-Schaltfläche stoppt die Übung.", "Klicken Sie hier, um die Übung eines Schülers zu neu starten. (Wenn eine Übung ausgeführt wird.)" & _
                    "", "Klicken Sie hier um diese Anwendung herunterzufahren.", "Klicken Sie hier, um die Remote-Desktop-Fenster oder die Audio-Verbindung zu schließen.", "Dieser Prozess wird alle die Computer auf der Liste oben heruntergefahren. Sind Sie sicher, d" & _
                    "ass Sie möchten alle diese Computer herunterfahren?", "Ja", "Nein", "Mochten Sie auch diesen Computer ausschalten?", "Klicken Sie hier um alle Computer in der liste auszuschalten.", "Klicken Sie hier, um eine schriftliche Mitteilung an den Schüler mit dem Computer-Desktop a" & _
                    "ktuell angezeigt zu senden.", "Drücken Sie auf diese Taste, um mit den Schüler zu sprechen. Klicken Sie mit der rechten Taste," & _
                    " um das Gespräch zu beenden.", "Klicken Sie auf diese Schaltfläche, um mit den Schüler zu sprechen. Klicken Sie erneut, um das " & _
                    "Gespräch zu beenden.", "Klicken Sie hier, damit bei den Schüler-Computern eine schwarze Bildfläche erscheint mit der Meld" & _
                    "ung die Kopfhörer abzunehmen.", "Sie müssen Student-Screen-Monitor_Teacher_Setup ausführen, bevor Sie dieses Programm verwenden kön" & _
                    "nen.", "Die Student-Screen-Monitor Dateien sind nicht zugänglich. Überprüfen Sie, ob Ihr Netzwerkzugriff " & _
                    "ordnungsgemäß funktioniert. Student-Screen-Monitor wird jetzt heruntergefahren.", "Probezeit vorbei. Wenn Sie einen Schlüssel gekauft haben, müssen Sie Student-Screen-Moni" & _
                    "tor_Setup.exe ausführen um ihn zu installieren.", "Testversion", "Gültig bis", resources.GetString("ListBox_DE.Items"), "Student-Screen-Monitor kann diese Datei $ nicht lesen. Überprüfen Sie, ob Ihr Netzwerkzugrif" & _
                    "f ordnungsgemäß funktioniert. Student-Screen-Monitor wird jetzt heruntergefahren.", resources.GetString("ListBox_DE.Items1"), "Schüler", "Computer", "Kein Nutzer angemeldet:", "Schieben Sie den Cursor über ein Computer-Namen seiner Benutzer-Login-Namen anzuzeigen. Klic" & _
                    "ken Sie auf einem Computer-Namen um einen Schüler-Desktop zu sehen und die mündl" & _
                    "iche Arbeit zu hören.", "Wenn Sie alle Computer auf denen Student-Screen-Monitor läuft ausschalten wollen, klicken Sie" & _
                    " auf die Schaltfläche 'Ausschalten'.", resources.GetString("ListBox_DE.Items2"), "Um eine schriftliche Mitteilung an einen Studenten zu senden, klicken Sie aif die 'Mitteilu" & _
                    "ng'-Schaltfläche. Dann kann der Schüler Mitteilungen an Sie zurücksenden.", "Um das Fenster mit dem Remote-Desktop zu schließen, klicken Sie auf den 'Schließen'-Taste" & _
                    ". Dies muss geschehen, bevor Sie einen anderen Desktop anzeigen können.", "Um Student-Screen-Monitor zu schließen, klicken Sie auf die 'Beenden'-Schaltfläche.", "Klicken Sie auf  'Achtung', damit bei den Schüler-Computern eine schwarze Bildfläche erscheint" & _
                    " mit der Meldung die Kopfhörer abzunehmen.", resources.GetString("ListBox_DE.Items3"), resources.GetString("ListBox_DE.Items4"), resources.GetString("ListBox_DE.Items5"), resources.GetString("ListBox_DE.Items6"), resources.GetString("ListBox_DE.Items7"), resources.GetString("ListBox_DE.Items8"), "Das Audio-Setup ist falsch. In dem £ Fenster, in der Registerkarte 'Aufnahme', müssen Sie da" & _
                    "s Gerät mit dem Namen $ (abgekürzt auf 31 Zeichen) als Standardgerät auswählen.", "Ein Update für Student-Screen-Monitor Teacher zur Verfügung steht. Um es zu installieren, so" & _
                    "llte der Administrator Student-Screen-Monitor Teacher_setup.exe ausführen.", "Ein Update für Student-Screen-Monitor Student zur Verfügung steht. Um es zu installieren, s" & _
                    "ollte der Administrator Student-Screen-Monitor Student_setup.exe ausführen.", "Lizenzierte Software", "Ungültiger Lizenzschlüssel", "Lizenziert zu", "Maximum: 40 Schüler-Computer.", "Abbrechen", "Klicken Sie hier, um zu starten.", "Geben Sie Ihre Mitteilung ein und klicken Sie auf 'Mitteilung senden'.", "Mitteilung senden", "Gespräch", "Lautstärkeregler", "Sprach Hilfsprogramm", "Zurück", "Nächste", resources.GetString("ListBox_DE.Items9"), "Das erste Mal, wenn Sie eine Verbindung mit einem Schüler-Computer herstellen, sehen Sie ein" & _
                    "e der folgenden Meldungen:", "Wenn die Intercom-Modus wechselt, wird eine andere Meldung angezeigt. Die Meldung wird ach" & _
                    "t Sekunden angezeigt. Mit einem Mausklick können Sie sie schneller schließen.", "Kostenlose Authoring-Software.", "Mitteilungsdienst", "Bitte warten ...", resources.GetString("ListBox_DE.Items10"), "Verwendung mit anderen Programmen", "Verbindend", "Wahrscheinlicher Fehler", "Aufgeben?", "Fehle: die Konfiguration des Audio-System ist nicht abgeschlossen.", "Mindestens ein Student-Computer wurde nicht aktualisiert.", "Lehrer/in", "Klicken Sie hier, um die Lautstärke zu ändern.", "Klicken Sie auf Audio + Video, um immer den Desktop des Schülers anzuzeigen, wenn Sie eine V" & _
                    "erbindung herstellen. Klicken Sie auf Audio / Video, um die Videoverbindung optional zu machen."})
        Me.ListBox_DE.Location = New System.Drawing.Point(322, 310)
        Me.ListBox_DE.Name = "ListBox_DE"
        Me.ListBox_DE.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_DE.TabIndex = 234
        Me.ListBox_DE.Visible = False
        '
        'TimerPause
        '
        Me.TimerPause.Interval = 1000
        '
        'TimerCheckAudioStarted
        '
        Me.TimerCheckAudioStarted.Interval = 200
        '
        'Timer_AudioQuery
        '
        Me.Timer_AudioQuery.Interval = 2000
        '
        'Process_VNC
        '
        Me.Process_VNC.StartInfo.Domain = ""
        Me.Process_VNC.StartInfo.LoadUserProfile = False
        Me.Process_VNC.StartInfo.Password = Nothing
        Me.Process_VNC.StartInfo.StandardErrorEncoding = Nothing
        Me.Process_VNC.StartInfo.StandardOutputEncoding = Nothing
        Me.Process_VNC.StartInfo.UserName = ""
        Me.Process_VNC.SynchronizingObject = Me
        '
        'Process_Win7Record
        '
        Me.Process_Win7Record.StartInfo.Arguments = "shell32.dll,Control_RunDLL mmsys.cpl,,1"
        Me.Process_Win7Record.StartInfo.Domain = ""
        Me.Process_Win7Record.StartInfo.FileName = "rundll32.exe"
        Me.Process_Win7Record.StartInfo.LoadUserProfile = False
        Me.Process_Win7Record.StartInfo.Password = Nothing
        Me.Process_Win7Record.StartInfo.StandardErrorEncoding = Nothing
        Me.Process_Win7Record.StartInfo.StandardOutputEncoding = Nothing
        Me.Process_Win7Record.StartInfo.UserName = ""
        Me.Process_Win7Record.SynchronizingObject = Me
        '
        'ButtonQuit
        '
        Me.ButtonQuit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ButtonQuit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonQuit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.ButtonQuit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonQuit.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonQuit.ForeColor = System.Drawing.Color.White
        Me.ButtonQuit.Location = New System.Drawing.Point(21, 641)
        Me.ButtonQuit.Name = "ButtonQuit"
        Me.ButtonQuit.Size = New System.Drawing.Size(100, 28)
        Me.ButtonQuit.TabIndex = 57
        Me.ButtonQuit.Text = " &Quit"
        Me.ButtonQuit.UseVisualStyleBackColor = False
        '
        'ButtonMessage
        '
        Me.ButtonMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ButtonMessage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonMessage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMessage.Enabled = False
        Me.ButtonMessage.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.ButtonMessage.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonMessage.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMessage.ForeColor = System.Drawing.Color.White
        Me.ButtonMessage.Location = New System.Drawing.Point(21, 577)
        Me.ButtonMessage.Name = "ButtonMessage"
        Me.ButtonMessage.Size = New System.Drawing.Size(100, 28)
        Me.ButtonMessage.TabIndex = 68
        Me.ButtonMessage.Text = " &Message"
        Me.ButtonMessage.UseVisualStyleBackColor = False
        '
        'ButtonIntercom
        '
        Me.ButtonIntercom.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ButtonIntercom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonIntercom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonIntercom.Enabled = False
        Me.ButtonIntercom.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.ButtonIntercom.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonIntercom.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIntercom.ForeColor = System.Drawing.Color.White
        Me.ButtonIntercom.Location = New System.Drawing.Point(21, 545)
        Me.ButtonIntercom.Name = "ButtonIntercom"
        Me.ButtonIntercom.Size = New System.Drawing.Size(100, 28)
        Me.ButtonIntercom.TabIndex = 69
        Me.ButtonIntercom.Text = "&Intercom"
        Me.ButtonIntercom.UseVisualStyleBackColor = False
        '
        'ButtonCloseWindow
        '
        Me.ButtonCloseWindow.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ButtonCloseWindow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCloseWindow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCloseWindow.Enabled = False
        Me.ButtonCloseWindow.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.ButtonCloseWindow.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCloseWindow.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCloseWindow.ForeColor = System.Drawing.Color.White
        Me.ButtonCloseWindow.Location = New System.Drawing.Point(21, 609)
        Me.ButtonCloseWindow.Name = "ButtonCloseWindow"
        Me.ButtonCloseWindow.Size = New System.Drawing.Size(100, 28)
        Me.ButtonCloseWindow.TabIndex = 70
        Me.ButtonCloseWindow.Text = " &Close"
        Me.ButtonCloseWindow.UseVisualStyleBackColor = False
        '
        'ButtonCall
        '
        Me.ButtonCall.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ButtonCall.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCall.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.ButtonCall.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCall.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCall.ForeColor = System.Drawing.Color.White
        Me.ButtonCall.Location = New System.Drawing.Point(21, 673)
        Me.ButtonCall.Name = "ButtonCall"
        Me.ButtonCall.Size = New System.Drawing.Size(100, 28)
        Me.ButtonCall.TabIndex = 71
        Me.ButtonCall.Text = " &Call all"
        Me.ButtonCall.UseVisualStyleBackColor = False
        '
        'ButtonVolume
        '
        Me.ButtonVolume.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ButtonVolume.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonVolume.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonVolume.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.ButtonVolume.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonVolume.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVolume.ForeColor = System.Drawing.Color.White
        Me.ButtonVolume.Location = New System.Drawing.Point(21, 545)
        Me.ButtonVolume.Name = "ButtonVolume"
        Me.ButtonVolume.Size = New System.Drawing.Size(100, 28)
        Me.ButtonVolume.TabIndex = 235
        Me.ButtonVolume.Text = "&Volume"
        Me.ButtonVolume.UseVisualStyleBackColor = False
        Me.ButtonVolume.Visible = False
        '
        'ButtonShowMessage
        '
        Me.ButtonShowMessage.FlatAppearance.BorderSize = 0
        Me.ButtonShowMessage.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonShowMessage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonShowMessage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonShowMessage.Location = New System.Drawing.Point(0, 397)
        Me.ButtonShowMessage.Name = "ButtonShowMessage"
        Me.ButtonShowMessage.Size = New System.Drawing.Size(146, 15)
        Me.ButtonShowMessage.TabIndex = 236
        Me.ButtonShowMessage.UseVisualStyleBackColor = True
        '
        'ButtonShowMessage2
        '
        Me.ButtonShowMessage2.FlatAppearance.BorderSize = 0
        Me.ButtonShowMessage2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonShowMessage2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonShowMessage2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonShowMessage2.Location = New System.Drawing.Point(0, 418)
        Me.ButtonShowMessage2.Name = "ButtonShowMessage2"
        Me.ButtonShowMessage2.Size = New System.Drawing.Size(146, 60)
        Me.ButtonShowMessage2.TabIndex = 237
        Me.ButtonShowMessage2.UseVisualStyleBackColor = True
        '
        'Label_MDC
        '
        Me.Label_MDC.AutoSize = True
        Me.Label_MDC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_MDC.Location = New System.Drawing.Point(69, 444)
        Me.Label_MDC.Name = "Label_MDC"
        Me.Label_MDC.Size = New System.Drawing.Size(64, 15)
        Me.Label_MDC.TabIndex = 238
        Me.Label_MDC.Text = "Médiacours"
        '
        'ControlCentre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(141, 712)
        Me.Controls.Add(Me.Label_MDC)
        Me.Controls.Add(Me.FrameRight)
        Me.Controls.Add(Me.FrameTop)
        Me.Controls.Add(Me.ListBox_FR)
        Me.Controls.Add(Me.ListBox_EN)
        Me.Controls.Add(Me.ListBox_IT)
        Me.Controls.Add(Me.ListBox_ES)
        Me.Controls.Add(Me.ListBox_DE)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox_Modes)
        Me.Controls.Add(Me.Instructions)
        Me.Controls.Add(Me.Shadow)
        Me.Controls.Add(Me.LightOn)
        Me.Controls.Add(Me.WaveOut)
        Me.Controls.Add(Me.Codec2)
        Me.Controls.Add(Me.IpClient)
        Me.Controls.Add(Me.Codec1)
        Me.Controls.Add(Me.WaveIn)
        Me.Controls.Add(Me.frameLeft)
        Me.Controls.Add(Me.ListBox_Computers)
        Me.Controls.Add(Me.FrameBottom)
        Me.Controls.Add(Me.ButtonCall)
        Me.Controls.Add(Me.ButtonCloseWindow)
        Me.Controls.Add(Me.ButtonIntercom)
        Me.Controls.Add(Me.ButtonMessage)
        Me.Controls.Add(Me.Label_Microphone)
        Me.Controls.Add(Me.ButtonQuit)
        Me.Controls.Add(Me.LightOff)
        Me.Controls.Add(Me.ButtonShutdown)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ButtonVolume)
        Me.Controls.Add(Me.Label_Play)
        Me.Controls.Add(Me.ButtonPlay)
        Me.Controls.Add(Me.ButtonPause)
        Me.Controls.Add(Me.Label_Pause)
        Me.Controls.Add(Me.ButtonShowMessage)
        Me.Controls.Add(Me.ButtonShowMessage2)
        Me.DoubleBuffered = True
        Me.Enabled = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(784, 0)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ControlCentre"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "S.S.M. Teacher"
        Me.TopMost = True
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.WaveOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codec2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IpClient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codec1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WaveIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
