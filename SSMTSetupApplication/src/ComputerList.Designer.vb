Partial Class ComputerList
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ComputerList))
        Me.Panel_AllControls = New System.Windows.Forms.Panel()
        Me.ListBoxCode1 = New System.Windows.Forms.ListBox()
        Me.ListBoxCode2 = New System.Windows.Forms.ListBox()
        Me.ListBoxCode3 = New System.Windows.Forms.ListBox()
        Me.ListBoxCode4 = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button_CreateFolder = New System.Windows.Forms.Button()
        Me.Label_6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button_SetLanguage = New System.Windows.Forms.Button()
        Me.Label_Test = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label_5 = New System.Windows.Forms.Label()
        Me.Button_VolSetup = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label_4 = New System.Windows.Forms.Label()
        Me.ButtonCreateList = New System.Windows.Forms.Button()
        Me.Label_3 = New System.Windows.Forms.Label()
        Me.Label_2 = New System.Windows.Forms.Label()
        Me.Label_1 = New System.Windows.Forms.Label()
        Me.FrameRight = New System.Windows.Forms.Button()
        Me.frameLeft = New System.Windows.Forms.Button()
        Me.FrameTop = New System.Windows.Forms.Button()
        Me.FrameBottom = New System.Windows.Forms.Button()
        Me.ButtonAddName = New System.Windows.Forms.Button()
        Me.Label_Final = New System.Windows.Forms.Label()
        Me.Label_Available = New System.Windows.Forms.Label()
        Me.ButtonSelectAll = New System.Windows.Forms.Button()
        Me.Button_UVNC = New System.Windows.Forms.Button()
        Me.Label_search = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.block5 = New System.Windows.Forms.Button()
        Me.block4 = New System.Windows.Forms.Button()
        Me.block3 = New System.Windows.Forms.Button()
        Me.block2 = New System.Windows.Forms.Button()
        Me.block1 = New System.Windows.Forms.Button()
        Me.ButtonGetNames = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Setup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeUVNC = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifyList = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedefineCommon = New System.Windows.Forms.ToolStripMenuItem()
        Me.Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetupEx = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirewallEx = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideFolderServer = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sound = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToUse = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExistingUVNC = New System.Windows.Forms.ToolStripMenuItem()
        Me.About = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetVideo = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer_UVNCWindow = New System.Windows.Forms.Timer(Me.components)
        Me.Process_UVNC_Settings = New System.Diagnostics.Process()
        Me.Timer_Progress = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer_StartSetup = New System.Windows.Forms.Timer(Me.components)
        Me.Process_Updater = New System.Diagnostics.Process()
        Me.Process_RegisterOCX = New System.Diagnostics.Process()
        Me.ListBox_FR = New System.Windows.Forms.ListBox()
        Me.ListBox_EN = New System.Windows.Forms.ListBox()
        Me.ListBox_IT = New System.Windows.Forms.ListBox()
        Me.ListBox_ES = New System.Windows.Forms.ListBox()
        Me.ListBox_DE = New System.Windows.Forms.ListBox()
        Me.BackgroundWorker_Update = New System.ComponentModel.BackgroundWorker()
        Me.Timer_CheckCode = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_AllControls.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_AllControls
        '
        Me.Panel_AllControls.AutoScroll = True
        Me.Panel_AllControls.Controls.Add(Me.ListBoxCode1)
        Me.Panel_AllControls.Controls.Add(Me.ListBoxCode2)
        Me.Panel_AllControls.Controls.Add(Me.ListBoxCode3)
        Me.Panel_AllControls.Controls.Add(Me.ListBoxCode4)
        Me.Panel_AllControls.Controls.Add(Me.Label3)
        Me.Panel_AllControls.Controls.Add(Me.Button_CreateFolder)
        Me.Panel_AllControls.Controls.Add(Me.Label_6)
        Me.Panel_AllControls.Controls.Add(Me.Label1)
        Me.Panel_AllControls.Controls.Add(Me.Button_SetLanguage)
        Me.Panel_AllControls.Controls.Add(Me.Label_Test)
        Me.Panel_AllControls.Controls.Add(Me.Label4)
        Me.Panel_AllControls.Controls.Add(Me.Label6)
        Me.Panel_AllControls.Controls.Add(Me.Label_5)
        Me.Panel_AllControls.Controls.Add(Me.Button_VolSetup)
        Me.Panel_AllControls.Controls.Add(Me.Label5)
        Me.Panel_AllControls.Controls.Add(Me.Label_4)
        Me.Panel_AllControls.Controls.Add(Me.ButtonCreateList)
        Me.Panel_AllControls.Controls.Add(Me.Label_3)
        Me.Panel_AllControls.Controls.Add(Me.Label_2)
        Me.Panel_AllControls.Controls.Add(Me.Label_1)
        Me.Panel_AllControls.Controls.Add(Me.FrameRight)
        Me.Panel_AllControls.Controls.Add(Me.frameLeft)
        Me.Panel_AllControls.Controls.Add(Me.FrameTop)
        Me.Panel_AllControls.Controls.Add(Me.FrameBottom)
        Me.Panel_AllControls.Controls.Add(Me.ButtonAddName)
        Me.Panel_AllControls.Controls.Add(Me.Label_Final)
        Me.Panel_AllControls.Controls.Add(Me.Label_Available)
        Me.Panel_AllControls.Controls.Add(Me.ButtonSelectAll)
        Me.Panel_AllControls.Controls.Add(Me.Button_UVNC)
        Me.Panel_AllControls.Controls.Add(Me.Label_search)
        Me.Panel_AllControls.Controls.Add(Me.Label2)
        Me.Panel_AllControls.Controls.Add(Me.ListBox2)
        Me.Panel_AllControls.Controls.Add(Me.ListBox1)
        Me.Panel_AllControls.Controls.Add(Me.block5)
        Me.Panel_AllControls.Controls.Add(Me.block4)
        Me.Panel_AllControls.Controls.Add(Me.block3)
        Me.Panel_AllControls.Controls.Add(Me.block2)
        Me.Panel_AllControls.Controls.Add(Me.block1)
        Me.Panel_AllControls.Controls.Add(Me.ButtonGetNames)
        Me.Panel_AllControls.Controls.Add(Me.Label7)
        Me.Panel_AllControls.Controls.Add(Me.Label8)
        Me.Panel_AllControls.Location = New System.Drawing.Point(0, 20)
        Me.Panel_AllControls.Name = "Panel_AllControls"
        Me.Panel_AllControls.Size = New System.Drawing.Size(802, 722)
        Me.Panel_AllControls.TabIndex = 205
        '
        'ListBoxCode1
        '
        Me.ListBoxCode1.FormattingEnabled = True
        Me.ListBoxCode1.Items.AddRange(New Object() {"6TE4E", "TPVZG", "AR87U", "G8LNA", "SZHSO", "I2ONO", "BOKQF", "2SAD1", "HG8WZ", "H4S3M", "VXTDJ", "HLUP4", "0AILF", "UGS20", "X7IV1", "LZT2H", "NJUB1", "M4GH7", "Q6THA", "H7WQF", "AMYCY", "WP7K6", "Q1IRQ", "OHS2Z", "8L3JZ", "OAVUM", "CXGBU", "RLF54", "JRYEK", "YS10E", "XOBA4", "17HPL", "ZUNYE", "CQ564", "N62DC", "MUEKC", "2V7OI", "FAYN6", "PUFYD", "AIV35"})
        Me.ListBoxCode1.Location = New System.Drawing.Point(627, 458)
        Me.ListBoxCode1.Name = "ListBoxCode1"
        Me.ListBoxCode1.Size = New System.Drawing.Size(66, 264)
        Me.ListBoxCode1.TabIndex = 255
        Me.ListBoxCode1.Visible = False
        '
        'ListBoxCode2
        '
        Me.ListBoxCode2.FormattingEnabled = True
        Me.ListBoxCode2.Items.AddRange(New Object() {"OPGRT", "P54VM", "54IRC", "MWS1E", "AK8KO", "EDEMW", "4CB16", "YE1AM", "6UEM2", "U878H", "QJEFH", "GEB1R", "AJAGQ", "KP7NA", "DWMZ4", "6V2EF", "ON25W", "ZR8ZI", "UPU4M", "VEYSB", "2HNV0", "OMJSH", "XWM3W", "NTXYP", "OJ4C6", "E8UAY", "PVDLH", "AGFHN", "IQST6", "DZBZI", "TA2VO", "7RT2K", "MXRIA", "IRVGN", "QLG6Z", "KE3N7", "40FO2", "R6JRW", "L5AT7", "AL64I"})
        Me.ListBoxCode2.Location = New System.Drawing.Point(541, 458)
        Me.ListBoxCode2.Name = "ListBoxCode2"
        Me.ListBoxCode2.Size = New System.Drawing.Size(66, 264)
        Me.ListBoxCode2.TabIndex = 254
        Me.ListBoxCode2.Visible = False
        '
        'ListBoxCode3
        '
        Me.ListBoxCode3.FormattingEnabled = True
        Me.ListBoxCode3.Items.AddRange(New Object() {"PR2PE", "KTUWM", "0XZXJ", "PV3F8", "58TMI", "487XE", "VT8Y3", "IRLMJ", "ELMJR", "ZLUIA", "JODPQ", "7PHIK", "U5S0H", "XA3A6", "KS1Z0", "WGD0E", "XMODL", "E4JMK", "BECBX", "I1UB2", "ZQUKZ", "0WNY2", "0MPDW", "HQPOC", "10RZ5", "GP0BS", "4VB6O", "G1EMU", "RUSYX", "8NP0L", "F8A78", "3OTL5", "LF7FL", "RXQPM", "D3UKG", "7GRPM", "V1SPC", "6QH6Y", "1JVGO", "UNFK6"})
        Me.ListBoxCode3.Location = New System.Drawing.Point(463, 458)
        Me.ListBoxCode3.Name = "ListBoxCode3"
        Me.ListBoxCode3.Size = New System.Drawing.Size(66, 264)
        Me.ListBoxCode3.TabIndex = 253
        Me.ListBoxCode3.Visible = False
        '
        'ListBoxCode4
        '
        Me.ListBoxCode4.FormattingEnabled = True
        Me.ListBoxCode4.Items.AddRange(New Object() {"2HP7F", "HF2D4", "BAZ2S", "NAHRW", "06PVR", "WSEZY", "RNWES", "BHWGT", "3GJSW", "SZ74U", "214QM", "412QS", "YACON", "WMUKR", "GMB61", "UX687", "5TIE5", "YRG1W", "INGW4", "3D3EA", "FXNOQ", "07X1H", "43RVF", "07SXE", "G2WI2", "FNC7Q", "21820", "4ZO7T", "S8ONT", "YBZCF", "LP48L", "AEUKM", "5YKNC", "3Y3J4", "HDZTW", "2H4JQ", "L5LRM", "D2O30", "EDUX2", "YBKY8"})
        Me.ListBoxCode4.Location = New System.Drawing.Point(389, 458)
        Me.ListBoxCode4.Name = "ListBoxCode4"
        Me.ListBoxCode4.Size = New System.Drawing.Size(66, 264)
        Me.ListBoxCode4.TabIndex = 252
        Me.ListBoxCode4.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(42, 234)
        Me.Label3.MaximumSize = New System.Drawing.Size(300, 0)
        Me.Label3.MinimumSize = New System.Drawing.Size(300, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(3)
        Me.Label3.Size = New System.Drawing.Size(300, 141)
        Me.Label3.TabIndex = 215
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'Button_CreateFolder
        '
        Me.Button_CreateFolder.AutoSize = True
        Me.Button_CreateFolder.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_CreateFolder.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_CreateFolder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CreateFolder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_CreateFolder.FlatAppearance.BorderSize = 0
        Me.Button_CreateFolder.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_CreateFolder.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CreateFolder.ForeColor = System.Drawing.Color.White
        Me.Button_CreateFolder.Location = New System.Drawing.Point(42, 62)
        Me.Button_CreateFolder.Name = "Button_CreateFolder"
        Me.Button_CreateFolder.Size = New System.Drawing.Size(125, 33)
        Me.Button_CreateFolder.TabIndex = 246
        Me.Button_CreateFolder.Text = "&Enter Name"
        Me.Button_CreateFolder.UseVisualStyleBackColor = False
        '
        'Label_6
        '
        Me.Label_6.AutoSize = True
        Me.Label_6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Label_6.Location = New System.Drawing.Point(3, 613)
        Me.Label_6.Name = "Label_6"
        Me.Label_6.Size = New System.Drawing.Size(31, 21)
        Me.Label_6.TabIndex = 245
        Me.Label_6.Text = "(4)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(42, 10)
        Me.Label1.MaximumSize = New System.Drawing.Size(300, 0)
        Me.Label1.MinimumSize = New System.Drawing.Size(300, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(3)
        Me.Label1.Size = New System.Drawing.Size(300, 27)
        Me.Label1.TabIndex = 244
        Me.Label1.Text = "Enter name of shared network folder."
        '
        'Button_SetLanguage
        '
        Me.Button_SetLanguage.AutoSize = True
        Me.Button_SetLanguage.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_SetLanguage.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_SetLanguage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SetLanguage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SetLanguage.FlatAppearance.BorderSize = 0
        Me.Button_SetLanguage.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_SetLanguage.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SetLanguage.ForeColor = System.Drawing.Color.White
        Me.Button_SetLanguage.Location = New System.Drawing.Point(449, 669)
        Me.Button_SetLanguage.Name = "Button_SetLanguage"
        Me.Button_SetLanguage.Size = New System.Drawing.Size(244, 33)
        Me.Button_SetLanguage.TabIndex = 242
        Me.Button_SetLanguage.Text = "&Change Default Language"
        Me.Button_SetLanguage.UseVisualStyleBackColor = False
        '
        'Label_Test
        '
        Me.Label_Test.AutoSize = True
        Me.Label_Test.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Test.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test.Location = New System.Drawing.Point(606, 666)
        Me.Label_Test.MinimumSize = New System.Drawing.Size(171, 25)
        Me.Label_Test.Name = "Label_Test"
        Me.Label_Test.Size = New System.Drawing.Size(171, 30)
        Me.Label_Test.TabIndex = 241
        Me.Label_Test.Text = "Label_Test"
        Me.Label_Test.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Test.UseCompatibleTextRendering = True
        Me.Label_Test.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(42, 440)
        Me.Label4.MaximumSize = New System.Drawing.Size(300, 0)
        Me.Label4.MinimumSize = New System.Drawing.Size(300, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(3)
        Me.Label4.Size = New System.Drawing.Size(300, 46)
        Me.Label4.TabIndex = 217
        Me.Label4.Text = "When the 'Final List' list is correct, click on the 'Create List' button below."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(42, 614)
        Me.Label6.MaximumSize = New System.Drawing.Size(300, 0)
        Me.Label6.MinimumSize = New System.Drawing.Size(300, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(3)
        Me.Label6.Size = New System.Drawing.Size(300, 46)
        Me.Label6.TabIndex = 235
        Me.Label6.Text = "Click on the button below to create a new UltraVNC password and encryption key."
        '
        'Label_5
        '
        Me.Label_5.AutoSize = True
        Me.Label_5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Label_5.Location = New System.Drawing.Point(3, 520)
        Me.Label_5.Name = "Label_5"
        Me.Label_5.Size = New System.Drawing.Size(31, 21)
        Me.Label_5.TabIndex = 234
        Me.Label_5.Text = "(3)"
        '
        'Button_VolSetup
        '
        Me.Button_VolSetup.AutoSize = True
        Me.Button_VolSetup.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_VolSetup.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_VolSetup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_VolSetup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_VolSetup.FlatAppearance.BorderSize = 0
        Me.Button_VolSetup.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_VolSetup.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_VolSetup.ForeColor = System.Drawing.Color.White
        Me.Button_VolSetup.Location = New System.Drawing.Point(42, 576)
        Me.Button_VolSetup.Name = "Button_VolSetup"
        Me.Button_VolSetup.Size = New System.Drawing.Size(125, 33)
        Me.Button_VolSetup.TabIndex = 233
        Me.Button_VolSetup.Text = "&Audio Setup"
        Me.Button_VolSetup.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(42, 517)
        Me.Label5.MaximumSize = New System.Drawing.Size(300, 0)
        Me.Label5.MinimumSize = New System.Drawing.Size(300, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(3)
        Me.Label5.Size = New System.Drawing.Size(300, 46)
        Me.Label5.TabIndex = 232
        Me.Label5.Text = "Click on the button below to set up the audio system."
        '
        'Label_4
        '
        Me.Label_4.AutoSize = True
        Me.Label_4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Label_4.Location = New System.Drawing.Point(3, 443)
        Me.Label_4.Name = "Label_4"
        Me.Label_4.Size = New System.Drawing.Size(40, 21)
        Me.Label_4.TabIndex = 231
        Me.Label_4.Text = "(2c)"
        '
        'ButtonCreateList
        '
        Me.ButtonCreateList.AutoSize = True
        Me.ButtonCreateList.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonCreateList.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ButtonCreateList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCreateList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCreateList.FlatAppearance.BorderSize = 0
        Me.ButtonCreateList.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCreateList.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCreateList.ForeColor = System.Drawing.Color.White
        Me.ButtonCreateList.Location = New System.Drawing.Point(42, 387)
        Me.ButtonCreateList.Name = "ButtonCreateList"
        Me.ButtonCreateList.Size = New System.Drawing.Size(114, 33)
        Me.ButtonCreateList.TabIndex = 230
        Me.ButtonCreateList.Text = "&Create" & Global.Microsoft.VisualBasic.ChrW(160) & "List"
        Me.ButtonCreateList.UseVisualStyleBackColor = False
        '
        'Label_3
        '
        Me.Label_3.AutoSize = True
        Me.Label_3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Label_3.Location = New System.Drawing.Point(3, 237)
        Me.Label_3.Name = "Label_3"
        Me.Label_3.Size = New System.Drawing.Size(41, 21)
        Me.Label_3.TabIndex = 229
        Me.Label_3.Text = "(2b)"
        '
        'Label_2
        '
        Me.Label_2.AutoSize = True
        Me.Label_2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Label_2.Location = New System.Drawing.Point(3, 107)
        Me.Label_2.Name = "Label_2"
        Me.Label_2.Size = New System.Drawing.Size(39, 21)
        Me.Label_2.TabIndex = 228
        Me.Label_2.Text = "(2a)"
        '
        'Label_1
        '
        Me.Label_1.AutoSize = True
        Me.Label_1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Label_1.Location = New System.Drawing.Point(3, 13)
        Me.Label_1.Name = "Label_1"
        Me.Label_1.Size = New System.Drawing.Size(31, 21)
        Me.Label_1.TabIndex = 227
        Me.Label_1.Text = "(1)"
        '
        'FrameRight
        '
        Me.FrameRight.BackColor = System.Drawing.Color.White
        Me.FrameRight.Enabled = False
        Me.FrameRight.FlatAppearance.BorderSize = 0
        Me.FrameRight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameRight.Location = New System.Drawing.Point(778, 157)
        Me.FrameRight.Name = "FrameRight"
        Me.FrameRight.Size = New System.Drawing.Size(3, 495)
        Me.FrameRight.TabIndex = 226
        Me.FrameRight.UseVisualStyleBackColor = False
        '
        'frameLeft
        '
        Me.frameLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.frameLeft.Enabled = False
        Me.frameLeft.FlatAppearance.BorderSize = 0
        Me.frameLeft.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.frameLeft.Location = New System.Drawing.Point(355, 159)
        Me.frameLeft.Name = "frameLeft"
        Me.frameLeft.Size = New System.Drawing.Size(3, 494)
        Me.frameLeft.TabIndex = 223
        Me.frameLeft.UseVisualStyleBackColor = False
        '
        'FrameTop
        '
        Me.FrameTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.FrameTop.Enabled = False
        Me.FrameTop.FlatAppearance.BorderSize = 0
        Me.FrameTop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameTop.Location = New System.Drawing.Point(355, 156)
        Me.FrameTop.Name = "FrameTop"
        Me.FrameTop.Size = New System.Drawing.Size(422, 3)
        Me.FrameTop.TabIndex = 224
        Me.FrameTop.UseVisualStyleBackColor = False
        '
        'FrameBottom
        '
        Me.FrameBottom.BackColor = System.Drawing.Color.White
        Me.FrameBottom.Enabled = False
        Me.FrameBottom.FlatAppearance.BorderSize = 0
        Me.FrameBottom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameBottom.Location = New System.Drawing.Point(358, 649)
        Me.FrameBottom.Name = "FrameBottom"
        Me.FrameBottom.Size = New System.Drawing.Size(420, 3)
        Me.FrameBottom.TabIndex = 225
        Me.FrameBottom.UseVisualStyleBackColor = False
        '
        'ButtonAddName
        '
        Me.ButtonAddName.AutoSize = True
        Me.ButtonAddName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonAddName.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ButtonAddName.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonAddName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAddName.FlatAppearance.BorderSize = 0
        Me.ButtonAddName.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Window
        Me.ButtonAddName.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Window
        Me.ButtonAddName.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonAddName.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddName.ForeColor = System.Drawing.Color.White
        Me.ButtonAddName.Location = New System.Drawing.Point(629, 33)
        Me.ButtonAddName.Name = "ButtonAddName"
        Me.ButtonAddName.Size = New System.Drawing.Size(112, 33)
        Me.ButtonAddName.TabIndex = 220
        Me.ButtonAddName.Text = "&Add" & Global.Microsoft.VisualBasic.ChrW(160) & "Name"
        Me.ButtonAddName.UseVisualStyleBackColor = False
        '
        'Label_Final
        '
        Me.Label_Final.AutoSize = True
        Me.Label_Final.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Final.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Label_Final.Location = New System.Drawing.Point(603, 162)
        Me.Label_Final.Name = "Label_Final"
        Me.Label_Final.Size = New System.Drawing.Size(91, 23)
        Me.Label_Final.TabIndex = 219
        Me.Label_Final.Text = "Final List"
        '
        'Label_Available
        '
        Me.Label_Available.AutoSize = True
        Me.Label_Available.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Available.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Label_Available.Location = New System.Drawing.Point(362, 162)
        Me.Label_Available.Name = "Label_Available"
        Me.Label_Available.Size = New System.Drawing.Size(190, 23)
        Me.Label_Available.TabIndex = 218
        Me.Label_Available.Text = "Computers Available"
        '
        'ButtonSelectAll
        '
        Me.ButtonSelectAll.AutoSize = True
        Me.ButtonSelectAll.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonSelectAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ButtonSelectAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonSelectAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSelectAll.FlatAppearance.BorderSize = 0
        Me.ButtonSelectAll.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSelectAll.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSelectAll.ForeColor = System.Drawing.Color.White
        Me.ButtonSelectAll.Location = New System.Drawing.Point(495, 33)
        Me.ButtonSelectAll.Name = "ButtonSelectAll"
        Me.ButtonSelectAll.Size = New System.Drawing.Size(98, 33)
        Me.ButtonSelectAll.TabIndex = 216
        Me.ButtonSelectAll.Text = "&Select" & Global.Microsoft.VisualBasic.ChrW(160) & "All"
        Me.ButtonSelectAll.UseVisualStyleBackColor = False
        '
        'Button_UVNC
        '
        Me.Button_UVNC.AutoSize = True
        Me.Button_UVNC.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_UVNC.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Button_UVNC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UVNC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UVNC.FlatAppearance.BorderSize = 0
        Me.Button_UVNC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_UVNC.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UVNC.ForeColor = System.Drawing.Color.White
        Me.Button_UVNC.Location = New System.Drawing.Point(42, 685)
        Me.Button_UVNC.Name = "Button_UVNC"
        Me.Button_UVNC.Size = New System.Drawing.Size(152, 33)
        Me.Button_UVNC.TabIndex = 236
        Me.Button_UVNC.Text = "&UVNC Security"
        Me.Button_UVNC.UseVisualStyleBackColor = False
        '
        'Label_search
        '
        Me.Label_search.AutoSize = True
        Me.Label_search.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_search.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_search.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Label_search.Location = New System.Drawing.Point(436, 86)
        Me.Label_search.Name = "Label_search"
        Me.Label_search.Size = New System.Drawing.Size(293, 20)
        Me.Label_search.TabIndex = 214
        Me.Label_search.Text = "Searching for computers on network ..."
        Me.Label_search.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(42, 105)
        Me.Label2.MaximumSize = New System.Drawing.Size(300, 0)
        Me.Label2.MinimumSize = New System.Drawing.Size(300, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(3)
        Me.Label2.Size = New System.Drawing.Size(300, 103)
        Me.Label2.TabIndex = 213
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'ListBox2
        '
        Me.ListBox2.AllowDrop = True
        Me.ListBox2.BackColor = System.Drawing.Color.LemonChiffon
        Me.ListBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 19
        Me.ListBox2.Location = New System.Drawing.Point(591, 195)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(174, 441)
        Me.ListBox2.Sorted = True
        Me.ListBox2.TabIndex = 212
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.LemonChiffon
        Me.ListBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 19
        Me.ListBox1.Location = New System.Drawing.Point(377, 195)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(174, 441)
        Me.ListBox1.TabIndex = 211
        '
        'block5
        '
        Me.block5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.block5.FlatAppearance.BorderSize = 0
        Me.block5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.block5.Location = New System.Drawing.Point(613, 120)
        Me.block5.Name = "block5"
        Me.block5.Size = New System.Drawing.Size(20, 20)
        Me.block5.TabIndex = 210
        Me.block5.UseVisualStyleBackColor = False
        Me.block5.Visible = False
        '
        'block4
        '
        Me.block4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.block4.FlatAppearance.BorderSize = 0
        Me.block4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.block4.Location = New System.Drawing.Point(587, 120)
        Me.block4.Name = "block4"
        Me.block4.Size = New System.Drawing.Size(20, 20)
        Me.block4.TabIndex = 209
        Me.block4.UseVisualStyleBackColor = False
        Me.block4.Visible = False
        '
        'block3
        '
        Me.block3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.block3.FlatAppearance.BorderSize = 0
        Me.block3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.block3.Location = New System.Drawing.Point(561, 120)
        Me.block3.Name = "block3"
        Me.block3.Size = New System.Drawing.Size(20, 20)
        Me.block3.TabIndex = 208
        Me.block3.UseVisualStyleBackColor = False
        Me.block3.Visible = False
        '
        'block2
        '
        Me.block2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.block2.FlatAppearance.BorderSize = 0
        Me.block2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.block2.Location = New System.Drawing.Point(535, 120)
        Me.block2.Name = "block2"
        Me.block2.Size = New System.Drawing.Size(20, 20)
        Me.block2.TabIndex = 207
        Me.block2.UseVisualStyleBackColor = False
        Me.block2.Visible = False
        '
        'block1
        '
        Me.block1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.block1.FlatAppearance.BorderSize = 0
        Me.block1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.block1.Location = New System.Drawing.Point(509, 120)
        Me.block1.Name = "block1"
        Me.block1.Size = New System.Drawing.Size(20, 20)
        Me.block1.TabIndex = 206
        Me.block1.UseVisualStyleBackColor = False
        Me.block1.Visible = False
        '
        'ButtonGetNames
        '
        Me.ButtonGetNames.AutoSize = True
        Me.ButtonGetNames.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonGetNames.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ButtonGetNames.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonGetNames.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonGetNames.FlatAppearance.BorderSize = 0
        Me.ButtonGetNames.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonGetNames.Font = New System.Drawing.Font("Georgia", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGetNames.ForeColor = System.Drawing.Color.White
        Me.ButtonGetNames.Location = New System.Drawing.Point(358, 33)
        Me.ButtonGetNames.Name = "ButtonGetNames"
        Me.ButtonGetNames.Size = New System.Drawing.Size(114, 33)
        Me.ButtonGetNames.TabIndex = 205
        Me.ButtonGetNames.Text = "&Computers"
        Me.ButtonGetNames.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Location = New System.Drawing.Point(373, 189)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(182, 453)
        Me.Label7.TabIndex = 221
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Location = New System.Drawing.Point(586, 189)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(182, 453)
        Me.Label8.TabIndex = 222
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Setup, Me.Help, Me.InternetVideo})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(806, 24)
        Me.MenuStrip1.TabIndex = 240
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Setup
        '
        Me.Setup.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeUVNC, Me.ModifyList, Me.RedefineCommon})
        Me.Setup.Name = "Setup"
        Me.Setup.Size = New System.Drawing.Size(88, 20)
        Me.Setup.Text = "&Modify Setup"
        '
        'ChangeUVNC
        '
        Me.ChangeUVNC.Name = "ChangeUVNC"
        Me.ChangeUVNC.Size = New System.Drawing.Size(217, 22)
        Me.ChangeUVNC.Text = "&UltraVNC security settings"
        '
        'ModifyList
        '
        Me.ModifyList.Name = "ModifyList"
        Me.ModifyList.Size = New System.Drawing.Size(217, 22)
        Me.ModifyList.Text = "&Create computer list"
        '
        'RedefineCommon
        '
        Me.RedefineCommon.Name = "RedefineCommon"
        Me.RedefineCommon.Size = New System.Drawing.Size(217, 22)
        Me.RedefineCommon.Text = "Redefine &Common Folder"
        '
        'Help
        '
        Me.Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetupEx, Me.FirewallEx, Me.HideFolderServer, Me.Sound, Me.HowToUse, Me.ExistingUVNC, Me.About})
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(45, 20)
        Me.Help.Text = "&Help"
        '
        'SetupEx
        '
        Me.SetupEx.Name = "SetupEx"
        Me.SetupEx.Size = New System.Drawing.Size(268, 22)
        Me.SetupEx.Text = "Setup"
        '
        'FirewallEx
        '
        Me.FirewallEx.Name = "FirewallEx"
        Me.FirewallEx.Size = New System.Drawing.Size(268, 22)
        Me.FirewallEx.Text = "Firewall settings"
        '
        'HideFolderServer
        '
        Me.HideFolderServer.Name = "HideFolderServer"
        Me.HideFolderServer.Size = New System.Drawing.Size(268, 22)
        Me.HideFolderServer.Text = "Hiding folder/server"
        '
        'Sound
        '
        Me.Sound.Name = "Sound"
        Me.Sound.Size = New System.Drawing.Size(268, 22)
        Me.Sound.Text = "&Sound"
        '
        'HowToUse
        '
        Me.HowToUse.Name = "HowToUse"
        Me.HowToUse.Size = New System.Drawing.Size(268, 22)
        Me.HowToUse.Text = "How to use Student-Screen-Monitor"
        '
        'ExistingUVNC
        '
        Me.ExistingUVNC.Name = "ExistingUVNC"
        Me.ExistingUVNC.Size = New System.Drawing.Size(268, 22)
        Me.ExistingUVNC.Text = "Using an existing UltraVNC system"
        '
        'About
        '
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(268, 22)
        Me.About.Text = "About Student-Screen-Monitor"
        '
        'InternetVideo
        '
        Me.InternetVideo.Name = "InternetVideo"
        Me.InternetVideo.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.InternetVideo.Size = New System.Drawing.Size(111, 20)
        Me.InternetVideo.Text = "Internet Video F1"
        '
        'Process_UVNC_Settings
        '
        Me.Process_UVNC_Settings.StartInfo.Domain = ""
        Me.Process_UVNC_Settings.StartInfo.LoadUserProfile = False
        Me.Process_UVNC_Settings.StartInfo.Password = Nothing
        Me.Process_UVNC_Settings.StartInfo.StandardErrorEncoding = Nothing
        Me.Process_UVNC_Settings.StartInfo.StandardOutputEncoding = Nothing
        Me.Process_UVNC_Settings.StartInfo.UserName = ""
        Me.Process_UVNC_Settings.SynchronizingObject = Me
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "*.clf"
        Me.OpenFileDialog1.Filter = "Student-Screen-Monitor (*.clf)|*.clf"
        Me.OpenFileDialog1.Title = "Click on a Student-Screen-Monitor key file (*.clf)..."
        '
        'Process_Updater
        '
        Me.Process_Updater.StartInfo.Domain = ""
        Me.Process_Updater.StartInfo.LoadUserProfile = False
        Me.Process_Updater.StartInfo.Password = Nothing
        Me.Process_Updater.StartInfo.StandardErrorEncoding = Nothing
        Me.Process_Updater.StartInfo.StandardOutputEncoding = Nothing
        Me.Process_Updater.StartInfo.UserName = ""
        Me.Process_Updater.SynchronizingObject = Me
        '
        'Process_RegisterOCX
        '
        Me.Process_RegisterOCX.StartInfo.Domain = ""
        Me.Process_RegisterOCX.StartInfo.FileName = "regsvr32.exe"
        Me.Process_RegisterOCX.StartInfo.LoadUserProfile = False
        Me.Process_RegisterOCX.StartInfo.Password = Nothing
        Me.Process_RegisterOCX.StartInfo.StandardErrorEncoding = Nothing
        Me.Process_RegisterOCX.StartInfo.StandardOutputEncoding = Nothing
        Me.Process_RegisterOCX.StartInfo.UserName = ""
        Me.Process_RegisterOCX.SynchronizingObject = Me
        '
        'ListBox_FR
        '
        Me.ListBox_FR.FormattingEnabled = True
        Me.ListBox_FR.Items.AddRange(New Object() {"FRANÇAIS", "Modifier la configuration", "UltraVNC Paramètres de sécurité", "Créer liste d'ordinateurs", "Redéfinir dossier commun", "Aide", "Installation", "Paramètres de pare-feu", "Masquer serveur/dossier", "Carte son USB externe", "Utilisation", "Utilisation d'un système UltraVNC déjà existant", "A propos de", "Ordinateurs", "Sélectionner tout", "+ nom", "Saisir nom de dossier", "Créer liste", "Configuration audio", "Sécurité UVNC", "Ordinateurs disponibles", "Liste définitive", "Saisir le nom du dossier réseau partagé.", "Saisir nom", resources.GetString("ListBox_FR.Items"), resources.GetString("ListBox_FR.Items1"), "Quand la liste définitive est correcte, cliquez sur le bouton 'Créer liste' ci dessous.", "Cliquez sur le bouton ci dessous pour configurer le système audio.", "Cliquez sur le bouton ci dessous pour créer un nouveau mot de passe UltraVNC et une clef de cryptage.", "Changer langue par défaut", "Recherche d'ordinateurs sur réseau …", resources.GetString("ListBox_FR.Items2"), "Voulez-vous supprimer l''icône d'installation" & Global.Microsoft.VisualBasic.ChrW(160) & "?", "Il est souhaitable d'installer Microsoft Service Pack 3 pour Windows XP ® (mise à jour gratuite) avant d'utiliser Student-Screen-Monitor.", "Il est souhaitable d'installer Microsoft Service Pack 2 et Service Pack 3 pour Windows XP ® (mises à jour gratuites) avant d'utiliser Student-Screen-Monitor.", "Il est souhaitable d'installer Microsoft Service Pack 1, Service Pack 2 et Service Pack 3 pour Windows XP ® (mises à jour gratuites) avant d'utiliser Student-Screen-Monitor.", resources.GetString("ListBox_FR.Items3"), resources.GetString("ListBox_FR.Items4"), "Continuer", "Fermer", "Explications", resources.GetString("ListBox_FR.Items5"), "Nouveau dossier", "Période d'essai terminée le $. Avez-vous acheté une clef ?", "Oui", "Non", "Version d'essai. Utilisable jusqu'au $. Avez-vous acheté une clef ?", "Cliquez sur votre fichier clef Student-Screen-Monitor (*.clf)", resources.GetString("ListBox_FR.Items6"), "Tapez l'adresse réseau des fichiers de sauvegarde Student-Screen-Monitor (ex." & Global.Microsoft.VisualBasic.ChrW(160) & ": \\MonServeur\SSM$) et ensuite cliquez sur 'OK'.", resources.GetString("ListBox_FR.Items7"), resources.GetString("ListBox_FR.Items8"), "40 ordinateurs maximum. Cliquez sur le nom d'un ordinateur pour le supprimer.", "La liste a été créée." & Global.Microsoft.VisualBasic.ChrW(160) & "Veuillez cliquer sur 'Configuration audio' pour continuer l'installation.", "Tapez le nom d'un ordinateur dans ce réseau. (Attention" & Global.Microsoft.VisualBasic.ChrW(160) & ": seulent des noms corrects d'ordinateurs existants fonctionneront.)", "Est-ce que vous utilisez le système UltraVNC fourni avec Student-Screen-Monitor" & Global.Microsoft.VisualBasic.ChrW(160) & "?", "Veuillez taper le mot de passe requis pour votre installation UltraVNC.", "Aucun mot de passe tapé. Le mot de passe actuel sera utilisé.", resources.GetString("ListBox_FR.Items9"), resources.GetString("ListBox_FR.Items10"), resources.GetString("ListBox_FR.Items11"), resources.GetString("ListBox_FR.Items12"), "Veuillez suivre les instructions (2a), (2b), et (2c) pour créer la liste des ordinateurs.", "Etes-vous sûr de vouloir redéfinir le dossier commun de Student-Screen-Monitor? Vous devez le faire sur CHAQUE ordinateur d'élève lié à cet ordinateur d'enseignant.", "Le systèm audio a été installé déjà. Voulez-vous modifier la configuration" & Global.Microsoft.VisualBasic.ChrW(160) & "?", "Cliquez sur 'Sécurité UVNC' pour terminer l'installation, si nécessaire.", resources.GetString("ListBox_FR.Items13"), resources.GetString("ListBox_FR.Items14"), "Etes-vous sûr de vouloir changer le mot de passe UltraVNC et/ou la clef de cryptage UltraVNC" & Global.Microsoft.VisualBasic.ChrW(160) & "? Si vous enregistrer des valeurs différentes vous devez le faire sur tous les ordinateurs des élèves.", resources.GetString("ListBox_FR.Items15"), resources.GetString("ListBox_FR.Items16"), "Annuler", "Veuillez confirmer ou changer la langue par défaut" & Global.Microsoft.VisualBasic.ChrW(160) & ":", "Une mise à jour pour Ixnelin est disponible. Cliquez sur 'OK' pour le télécharger.", "Clé de licence non valide.", resources.GetString("ListBox_FR.Items17"), resources.GetString("ListBox_FR.Items18"), "Erreur: le fichier n'a pas été copié.", "Erreur" & Global.Microsoft.VisualBasic.ChrW(160) & ": le nouveau mot de passe est introuvable. Veuillez recommencer ce processus.", "Erreur" & Global.Microsoft.VisualBasic.ChrW(160) & ": la nouvelle clé de cryptage est introuvable. Avez-vous cliquez sur le bouton 'Generate New Key' avant de cliquer sur le bouton 'OK'" & Global.Microsoft.VisualBasic.ChrW(160) & "? Veuillez recommencer ce processus.", resources.GetString("ListBox_FR.Items19"), resources.GetString("ListBox_FR.Items20"), "Cliquez sur l'onglet 'Security' dans la fenêtre 'UltraVNC Settings', cliquez sur le bouton 'Configuration' puis cliquez sur 'Suite' dans cette fenêtre d'aide.", "Vous devez taper le mot de passe.", "Voulez-vous changer la clé de cryptage" & Global.Microsoft.VisualBasic.ChrW(160) & "?", "Vous devez cliquer sur le bouton 'OK' dans la fenêtre 'UltraVNC Settings' avant de cliquer ici.", resources.GetString("ListBox_FR.Items21"), "Le nouveau mot de passe a été copié. Maintenant vous devez exécuter Student-Screen-Monitor Student Setup sur tous les ordinateurs d'élève pour mettre le system à jour (Configuration => UVNC).", "Panneau de configuration => Sécurité => Pare-feu Windows ® => Autoriser", "Panneau de configuration => Pare-feu Windows ® => Exceptions", resources.GetString("ListBox_FR.Items22"), "Certains systèmes de sécurité (ex. IACA) empêchent les utilisateurs d'écrire sur le disque dur local (normalement C). Est-ce ques les utiliateurs peuvent écrire sur le dique dur de cet ordinateur" & Global.Microsoft.VisualBasic.ChrW(160) & "?", "Voulez-vous vérifier la configuration UVNC ou la modifier" & Global.Microsoft.VisualBasic.ChrW(160) & "?", "Vérifier", "Modifier", "Version d'essai. Utilisable jusqu'au $.", "Student-Screen-Monitor sous licence à $ - 40 ordinateurs étudiants maximum."})
        Me.ListBox_FR.Location = New System.Drawing.Point(318, 365)
        Me.ListBox_FR.Name = "ListBox_FR"
        Me.ListBox_FR.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_FR.TabIndex = 249
        Me.ListBox_FR.Visible = False
        '
        'ListBox_EN
        '
        Me.ListBox_EN.FormattingEnabled = True
        Me.ListBox_EN.Items.AddRange(New Object() {"ENGLISH", "Modify Setup", "UltraVNC Security Settings", "Create computer list", "Redefine common folder", "Help", "Setup", "Firewall settings", "Hide Server/Folder", "External USB sound card", "Using", "Using an existing UltraVNC system", "About", "Computers", "Select all", "Add name", "Enter folder name", "Create list", "Audio setup", "UVNC Security", "Computers available", "Final list", "Enter the name of the shared network folder.", "Enter Name", resources.GetString("ListBox_EN.Items"), resources.GetString("ListBox_EN.Items1"), "When the 'Final List' list is correct, click on the 'Create List' button below.", "Click on the button below to set up the audio system.", "Click on the button below to create a new UltraVNC password and encryption key.", "Change default language", "Searching for computers on network ...", resources.GetString("ListBox_EN.Items2"), "Would you like to remove the setup icon?", "It is advisable to install Microsoft Service Pack 3 for Windows XP ® (free update) before you use Student-Screen-Monitor.", "It is advisable to install Microsoft Service Pack 2 and Service Pack 3 for Windows XP ® (free updates) before you use Student-Screen-Monitor.", "It is advisable to install Microsoft Service Pack 1 Service Pack 2 and Service Pack 3 for Windows XP ® (free updates) before you use Student-Screen-Monitor.", resources.GetString("ListBox_EN.Items3"), resources.GetString("ListBox_EN.Items4"), "Continue", "Close", "Explanations", resources.GetString("ListBox_EN.Items5"), "New folder", "Trial period over on $. Have you bought a key?", "Yes", "No", "Trial version. Valid until $. Have you bought a key?", "Click on your Branelio key file (*.clf)", resources.GetString("ListBox_EN.Items6"), "Type the Student-Screen-Monitor folder network address (e.g. \\MyServer\SSM$) and then click on 'OK'.", resources.GetString("ListBox_EN.Items7"), resources.GetString("ListBox_EN.Items8"), "40 computers maximum. Click on the name of a computer to remove it from the list.", "The list has been created." & Global.Microsoft.VisualBasic.ChrW(160) & "Please click on 'Audio Setup' to continue the setup.", "Type the name of a computer on this network. (Caution: only correct, existing computer names will function.)", "Are you using the UltraVNC system supplied with Student-Screen-Monitor?", "Please type the password required for your UltraVNC installation.", "No password has been entered. The existing password will be used.", resources.GetString("ListBox_EN.Items9"), resources.GetString("ListBox_EN.Items10"), resources.GetString("ListBox_EN.Items11"), resources.GetString("ListBox_EN.Items12"), "Please follow the instructions (2a), (2b), and (2c) to create the list of computers.", "Are you sure you wish to redefine the Student-Screen-Monitor common files folder? You will have to do this for EVERY student computer linked to this teacher computer.", "The audio system has already been set up. Do you want to modify the setup?", "Click on 'UVNC Security' to complete the setup if necessary.", resources.GetString("ListBox_EN.Items13"), resources.GetString("ListBox_EN.Items14"), "Are you sure you want to change the UltraVNC password and/or the UltraVNC encryption key? If you enter different values, you will to do this on all the student computers.", resources.GetString("ListBox_EN.Items15"), resources.GetString("ListBox_EN.Items16"), "Cancel", "Please confirm or change the default language:", "An update for Ixnelin is available. Click on 'OK' to download it.", "Invalid licence key", resources.GetString("ListBox_EN.Items17"), resources.GetString("ListBox_EN.Items18"), "Error: file was not copied.", "Error: cannot find the new password. Please repeat this process.", "Error: cannot find the new encryption key. Did you click on the 'Generate New Key' Button before you clicked on the 'OK' button? Please repeat this process.", "The new password and encryption key have been copied. You can now start installing Student-Screen-Monitor Student on all the student computers you wish to use (40 maximum).", resources.GetString("ListBox_EN.Items19"), "Click on the 'Security' tab in the 'UltraVNC Settings' window, click on the 'Configuration' button in the 'UltraVNC Settings' window then click on 'Next' in this 'Help' window.", "You must enter the password.", "Do you want to change the encryption key?", "You must click on the 'OK' button in the UltraVNC window before clicking here.", "The new password and encryption key have been copied. You  must now run Student-Screen-Monitor Student on all the student computers to update the system  (Setup => UVNC).", "The new password has been copied. You  must now run Student-Screen-Monitor Student on all the student computers to update the system  (Setup => UVNC).", "Control Panel => Security => Windows ® Firewall => Authorize", "Control Panel => Windows ® Firewall => Exceptions", "Folder $ cannot be used. You must uninstall this software and reinstall it using the default folder name provided by the setup programme: [Program Files]\Student-Screen-Monitor_Teacher", "Some security systems prevent users from writing on the local hard disk (usually C). Can users write on the hard disk of this computer?", "Do you want to check the UVNC setup or modify it?", "Check", "Modify", "Trial version. Valid until $.", "Student-Screen-Monitor licensed to $ - 40 student computers maximum."})
        Me.ListBox_EN.Location = New System.Drawing.Point(332, 338)
        Me.ListBox_EN.Name = "ListBox_EN"
        Me.ListBox_EN.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_EN.TabIndex = 247
        Me.ListBox_EN.Visible = False
        '
        'ListBox_IT
        '
        Me.ListBox_IT.FormattingEnabled = True
        Me.ListBox_IT.Items.AddRange(New Object() {"ITALIANO", "Modifica la configurazione", "UltraVNC impostazioni di sicurezza", "Crea elenco di computer", "Ridefinire cartella comune", "Aiuto", "Installazione", "Impostazioni del firewall", "Nascondere server/cartella", "Scheda audio USB esterna", "Uso", "Uso di un sistema UltraVNC già esistente", "Informazione su", "Computer", "Seleziona tutto", "Aggiungi nome", "Inseri nome di cartella", "Crea elenco", "Configura audio", "Sicurezza UVNC", "Computer disponibili", "Elenco definitivo", "Inseri il nome della cartella di rete condivisa.", "Inseri nome", resources.GetString("ListBox_IT.Items"), resources.GetString("ListBox_IT.Items1"), "Quando l'elenco definitivo è corretto, clicca sul pulsante 'Crea elenco' qui sotto.", "Clicca sul pulsante qui sotto per configurare il sistema audio.", "Clicca sul pulsante qui sotto per creare una nuova password UltraVNC e una chiave di crittografia.", "Cambia lingua predefinita", "Ricerca di computer in rete ...", resources.GetString("ListBox_IT.Items2"), "Vuoi cancellare l'icona d'installazione?", "Si consiglia di installare Microsoft Service Pack 3 per Windows XP ® (aggiornamento gratuito) prima di utilizzare Student-Screen-Monitor.", "Si consiglia di installare Microsoft Service Pack 2  e Service Pack 3 per Windows XP ® (aggiornamenti gratuiti) prima di utilizzare Student-Screen-Monitor.", "Si consiglia di installare Microsoft Service Pack 1, Service Pack 2 e Service Pack 3 per Windows XP ® (aggiornamenti gratuiti) prima di utilizzare Student-Screen-Monitor.", resources.GetString("ListBox_IT.Items3"), resources.GetString("ListBox_IT.Items4"), "Continua", "Chiudi", "Spiegazioni", resources.GetString("ListBox_IT.Items5"), "Nuova cartella", "Periodo di prova terminato il $. Hai comprato una chiave?", "Si", "No", "Versione di prova. Valida fino al $. Hai comprato una chiave?", "Clicca sul file chiave Student-Screen-Monitor (*.clf)", resources.GetString("ListBox_IT.Items6"), "Digita il nuovo indirizzo di rete Student-Screen-Monitor (ad esempio \\MioServer\SSM$) poi clicca su 'OK'.", resources.GetString("ListBox_IT.Items7"), "Quest cartella non è accessibile. Devi creare la cartella condivisa per Student-Screen-Monitor e assicurati che tutti gli utenti possano ci leggere e scrivere file. L'applicazione verrà chiusa.", "40 computer massimo. Clicca su un nome di computer per eliminarlo.", "L'elenco è stato creato." & Global.Microsoft.VisualBasic.ChrW(160) & "Si prega di fare clic su 'Configura audio' per continuare l'installazione.", "Digita il nome di un computer di questa rete. (Attenzione: nomi corretti di computer esistenti funzioneranno.)", "Si utilizza il sistema di UltraVNC fornito con Student-Screen-Monitor?", "Si prega di digitare la password richiesta per l'installazione di UltraVNC.", "Nessuna password è stata digitata. La password attuale verrà utilizzata.", resources.GetString("ListBox_IT.Items8"), resources.GetString("ListBox_IT.Items9"), resources.GetString("ListBox_IT.Items10"), resources.GetString("ListBox_IT.Items11"), "Si prega di seguire le istruzioni (2a), (2b), e (2c) per creare l'elenco dei computer.", "Sei sicuro di voler ridefinire la cartella comune di Student-Screen-Monitor? Devi farlo per OGNI computer di alunno collegato a questo computer d'insegnante.", "Il sistema audio è già installato. Vuoi cambiare la configurazione?", "Clicca su 'Sicurezza UVNC' per terminare l'installazione, se necessario.", resources.GetString("ListBox_IT.Items12"), resources.GetString("ListBox_IT.Items13"), "Sei sicuro di voler modificare la password UltraVNC e/o la chiave di crittografia UltraVNC? Se inserisci valori diversi, devi farlo su tutti i computer degli alunni.", resources.GetString("ListBox_IT.Items14"), resources.GetString("ListBox_IT.Items15"), "Annulla", "Conferma o cambia la lingua predefinita:", "Un aggiornamento per Ixnelin è disponibile. Clicca su 'OK' per scaricarlo", "Chiave di licenza non valida.", resources.GetString("ListBox_IT.Items16"), resources.GetString("ListBox_IT.Items17"), "Errore: il file non è stato copiato.", "Errore: la nuova password non è stata trovata. Si prega di ricominciare questo processo.", "Errore: la nuova chiave di crittografia non è stata trovata. Hai fatto clic sul pulsante 'Generate New Key' prima di fare clic sul pulsante 'OK'? Si prega di ricominciare questo processo.", resources.GetString("ListBox_IT.Items18"), resources.GetString("ListBox_IT.Items19"), "Clicca sulla scheda 'Security' nella finestra 'UltraVNC Settings', clicca sul pulsante 'Configuration' poi clicca sul pulsante 'Avanti' in questa finestra di aiuto.", "Devi digitare la password.", "Vuoi cambiare la chiave di crittografia?", "Devi fare clic sul pulsante 'OK' nella finestra 'UltrVNC Settings' prima di fare clic qui.", "La nuova password e la chiave di crottografia sono state copiate. Adesso devi eseguire Student-Screen-Monitor Student su tutti i computer di alunno per aggiornare il sistema (Configurazione => UVNC).", "La nuova password è stata copiata. Adesso devi eseguire Student-Screen-Monitor Student su tutti i computer di alunno per aggiornare il sistema (Configurazione => UVNC).", "Pannello di controllo => Protezione => Windows ® Firewall => Abilitare", "Pannello di controllo => Windows ® Firewall => Eccezioni", resources.GetString("ListBox_IT.Items20"), "Alcuni sistemi di sicurezza impediscono agli utenti di scrivere sul disco rigido locale (di solito C). Gli utenti possono scrivere sul disco rigido di questo computer?", "Vuoi controllare la configurazione UVNC o modificarla?", "Controllare", "Modificare", "Versione di prova. Valida fino al $.", "Student-Screen-Monitor concesso in licenza per $  -  40 computer massimo."})
        Me.ListBox_IT.Location = New System.Drawing.Point(360, 327)
        Me.ListBox_IT.Name = "ListBox_IT"
        Me.ListBox_IT.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_IT.TabIndex = 250
        Me.ListBox_IT.Visible = False
        '
        'ListBox_ES
        '
        Me.ListBox_ES.FormattingEnabled = True
        Me.ListBox_ES.Items.AddRange(New Object() {"ESPAÑOL", "Modificar la configuración", "UltraVNC Configuración de seguridad", "Creare lista de ordenadores", "Redefinir carpeta común", "Ayuda", "Instalación", "Configuración del Firewall", "Ocultar servidor/carpeta", "Tarjeta de sonido USB externa", "Uso", "Uso de un sistema de UltraVNC ya existente", "Acerca de", "Ordenadores", "Seleccionar todo", "+ nombre", "Escribir nombre de carpeta", "Crear lista", "Configurar audio", "Seguridad UVNC", "Ordenadores disponibles", "Lista definitiva", "Escribir el nombre de la carpeta de red compartida.", "Escribir nombre", resources.GetString("ListBox_ES.Items"), resources.GetString("ListBox_ES.Items1"), "Cuando la lista definitiva está correcta, haga clc en el botón 'Crear lista' de abajo.", "Haga clic en el botón de abajo para configurar el sistema de audio.", "Haga clic en el botón de abajo para crear una nueva contraseña de UltraVNC y una nueva clave de cifrado.", "Cambiar idioma predeterminado", "Buscando equipos de red ...", resources.GetString("ListBox_ES.Items2"), "¿Quiere elininar el icono de installación?", "Es aconsejable instalar Microsoft Service Pack 3 para Windows XP ® (actualización gratis) antes de utilizar Student-Screen-Monitor.", "Es aconsejable instalar Microsoft Service Pack 2 y Service Pack 3 para Windows XP ® (actualizaciónes gratis) antes de utilizar Student-Screen-Monitor.", "Es aconsejable instalar Microsoft Service Pack 1, Service Pack 2 y Service Pack 3 para Windows XP ® (actualizaciónes gratis) antes de utilizar Student-Screen-Monitor.", resources.GetString("ListBox_ES.Items3"), resources.GetString("ListBox_ES.Items4"), "Continuar", "Cerrar", "Explicaciones", resources.GetString("ListBox_ES.Items5"), "Nueva carpeta", "Período de prueba terminado $. ¿Ha comprado una clave?", "Si", "No", "Versión de prueba. Válida hasta el $. ¿Ha comprado una clave?", "Haga clic en su archivio clave Student-Screen-Monitor (*.clf)", resources.GetString("ListBox_ES.Items6"), "Escriba la nueva dirección de red Student-Screen-Monitor (por ejemplo \\MiServidor\SSM$), a continuación haga clic en el botón 'OK'.", resources.GetString("ListBox_ES.Items7"), "Esta carpeta no está diponible. Tine que crear la carpeta compartida de Student-Screen-Monitor y asegurarse que todos los usuarios puedan leer y escribir archivos en ella. La aplicación se cierrá.", "40 ordenadores-estudiantes máximo. Haga clic en un nombre para eliminarlo.", "La lista se ha creado." & Global.Microsoft.VisualBasic.ChrW(160) & "Por favor, haga clic en 'Configuración audio para continuar la instalación.", "Escriba el nombre de un equipo en esta red. (Precaución:. Sólo, nombres correctos de equipos existentes funcionarán correctamente.)", "¿Se utiliza el sistema UltraVNC suministrado con el estudiante-Screen-Monitor?", "Por favor escriba la contraseña necesaria para la instalación de UltraVNC.", "Ninguna contraseña se ha introducido. La contraseña actual se utilizará.", resources.GetString("ListBox_ES.Items8"), resources.GetString("ListBox_ES.Items9"), resources.GetString("ListBox_ES.Items10"), resources.GetString("ListBox_ES.Items11"), "Por favor, siga las instrucciones (2a), (2b), y (2c) para crear la lista de equipos.", "¿Está seguro de que desea volver a definir la carpeta común de Student-Screen-Monitor? Tiene que hacerlo en CADA equipo de estudiant conectado a este equipo de profesor.", "El sistema audio se ha ya instalado. ¿Quiere cambiar la configuración?", "Haga clic en 'Seguridad' para finalizar la configuración si es necesario.", resources.GetString("ListBox_ES.Items12"), resources.GetString("ListBox_ES.Items13"), "¿Está seguro de que desea cambiar la contraseña de UltraVNC y/o la clave de encriptación de UltraVNC? Si introduce valores diferentes, tiene que hacerlo en todas los ordenadores de los estudiantes.", resources.GetString("ListBox_ES.Items14"), resources.GetString("ListBox_ES.Items15"), "Cancellar", "Confirme o cambie la idioma predeterminada:", "Una actualización para Ixnelin está disponible. Haga clic en OK para descargar.", "Clave de licencia no válida.", resources.GetString("ListBox_ES.Items16"), resources.GetString("ListBox_ES.Items17"), "Error: el archivo no se copió.", "Error: no se encuentra la nueva contraseña. Por favor, haga este procedimiento de nuevo.", "Error: la nueva clave de cifrado no se encuentra.¿Ha hecho clic en el botón 'Generate New Key' antes de hace clic en el botón 'OK'? Por favor, haga este procedimiento de nuevo.", "La nueva contraseña y la clave de cifrado se han copiado. Ahora puede empezar la instalación de Student-Screen-Monitor Student en todos los equipos de estudiante que quiere utilizar (40 maximo).", resources.GetString("ListBox_ES.Items18"), "Haga clic en la ficha 'Security' en la ventana 'UltraVNC Settings', haga clic en el botón 'Configuration' pues haga clic en el botón 'Siguiente' en esta ventana de ayuda.", "Tiene que escribir la contraseña.", "Quiere cambiar la clave de cifrado?", "Tiene que hacer clic en el botón 'OK' en la ventana 'UltraVNC Settings' antes de hacer clic acquí.", resources.GetString("ListBox_ES.Items19"), "La nueva contraseña se ha copiado. Ahora  tiene que ejecutar Student-Screen-Monitor Student en todos los equipos de estudiante para actualizar el sistema (Configuración => UVNC).", "Panel de control => Seguridad => Firewall de Windows ® => Permitir", "Panel de control => Windows ® Firewall => Excepciones", resources.GetString("ListBox_ES.Items20"), "Algunos sistemas de seguridad impiden que los usuarios escriban en el disco duro local (normalmente C). ¿Los usuarios pueden escribir en el disco duro de este equipo?", "¿Quiere comprobar la configuración de UVNC o modificarla?", "Comprobar", "Modificar", "Versión de prueba. Válida hasta el $.", "Student-Screen-Monitor con licencia para $ - 40 computadoras máximo."})
        Me.ListBox_ES.Location = New System.Drawing.Point(372, 299)
        Me.ListBox_ES.Name = "ListBox_ES"
        Me.ListBox_ES.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_ES.TabIndex = 248
        Me.ListBox_ES.Visible = False
        '
        'ListBox_DE
        '
        Me.ListBox_DE.FormattingEnabled = True
        Me.ListBox_DE.Items.AddRange(New Object() {"DEUTSCH", "Einstellungen ändern", "Ultra-VNC Sicherheitseinstellungen", "Computerliste erstellen", "Gemeinsame Ordner neu definieren", "Hilfe", "Einrichtung", "Firewall-Einstellungen", "Server/Ordner verbergen", "Externe USB-Soundkarte", "Verwendung", "Mit einem bestehenden System UltraVNC", "Über", "Computer", "Alle wählen", "+ Name", "Ordner-Namen eingeben", "Liste erstellen", "Audio einrichten", "UVNC Sicherheit", "Verfügbar Computer", "Endgültige Liste", "Den Namen des freigegebenen Netzwerkordner eingeben.", "Namen eingeben", resources.GetString("ListBox_DE.Items"), resources.GetString("ListBox_DE.Items1"), "Wenn die endgültige Liste richtig ist, klicken Sie auf die 'Liste erstellen'-Schaltfläche unten.", "Klicken Sie auf die Schaltfläche unten, um das audiosystem einzurichten.", "Klicken Sie auf die Schaltfläche unten, um ein neues UVNC Passwort und ein neuen Verschlüsselungsschlüssel zu erstellen.", "Standardsprache ändern", "SSM suche nach Computern im Netzwerk ...", resources.GetString("ListBox_DE.Items2"), "Möchten Sie das Desktop-Setup-Symbol löschen?", "Bevor Sie Student-Screen-Monitor verwenden, ist es ratsam Microsoft Service Pack 3 für Windows XP ® (kostenloses Update) zu installieren.", "Bevor Sie Student-Screen-Monitor verwenden, ist es ratsam Microsoft Service Pack 2 und Service Pack 3 für Windows XP ® (kostenlose Update) zu installieren.", "Bevor Sie Student-Screen-Monitor verwenden, ist es ratsam Microsoft Service Pack 1, Service Pack 2 und Service Pack 3 für Windows XP ® (kostenlose Update) zu installieren.", resources.GetString("ListBox_DE.Items3"), resources.GetString("ListBox_DE.Items4"), "Weiter", "Schließen", "Anweisung", resources.GetString("ListBox_DE.Items5"), "Neu Ordner", "Probezeit vorbei um $. Haben Sie eine Schlüssel getkauft?", "Ja", "Nein", "Testversion. Gültig bis $. Haben Sie eine Schlüssel getkauft?", "Klicken sie auf Ihre Student-Screen-Monitor Schlüssel-Datei (*.clf)", resources.GetString("ListBox_DE.Items6"), "Tippen Sie die Adresse von dem Student-Screen-Monitor Ordner ein (z. b. \\MeinServer\SSM$) und dann Klicken Sie auf 'OK'.", resources.GetString("ListBox_DE.Items7"), resources.GetString("ListBox_DE.Items8"), "Maximum 40 Schüler-Computer. Klicken Sie auf einen namen um ihn zu löschen.", "Die Liste wurde erstellt." & Global.Microsoft.VisualBasic.ChrW(160) & "Bitte klicken Sie auf 'Audio einrichten' um die Installation fortzusetzen.", "Geben Sie den Namen eines Computers in diesem Netzwerk ein. (Achtung:. Nur richtig, bestehende Computer-Namen funktionieren.)", "Verwenden Sie das UltraVNC-System mit Student-Screen-Monitor mitgeliefert?", "Bitte geben Sie das Passwort erforderlich für Ihren UltraVNC Installation ein.", "Kein Passwort wurde eingegeben. Das bestehende Passwort wird verwendet.", resources.GetString("ListBox_DE.Items9"), resources.GetString("ListBox_DE.Items10"), resources.GetString("ListBox_DE.Items11"), resources.GetString("ListBox_DE.Items12"), "Bitte folgen Sie den Anweisungen (2a), (2b), und (2c), um die Liste der Computer zu erstellen.", "Sind Sie sicher, dass Sie den gemeinsame Ordner definieren wollen? Sie müssen diese für JEDEN Schüler-Computer im Zusammenhang mit dieser Lehrer-Computer tun.", "Das Audiosystem wurde schon installiert. Wollen Sie es ändern?", "Klicken Sie auf 'UVNC Sicherheit', um gegebenenfalls das Setup zu beenden.", resources.GetString("ListBox_DE.Items13"), resources.GetString("ListBox_DE.Items14"), "Sind Sie sicher, dass Sie die UltraVNC Passwort und/oder die UltraVNC Verschlüsselung ändere möchten? Wenn Sie verschiedene Werte eingeben, müssen Sie es auf allen Schüler-Computern tun.", resources.GetString("ListBox_DE.Items15"), resources.GetString("ListBox_DE.Items16"), "Abbrechen", "Bitte die Standardsprache bestätigen oder ändern:", "Ein Update für Ixnelin zur Verfügung steht. Klicken Sie auf OK, um es herunterzuladen.", "Ungültiger Lizenzschlüssel.", resources.GetString("ListBox_DE.Items17"), resources.GetString("ListBox_DE.Items18"), "Fehler: Datei wurde nicht kopiert.", "Fehler: Das neu Password wird nicht gefunden. Bitte den Vorgang erneut starten.", resources.GetString("ListBox_DE.Items19"), "Das neue Passwort und den Verschlüsselungsschlüssel wurden kopiert. Jetzt können Sie die Installierung von Student-Screen-Monitor Student auf alle Schülercomputer (Maximum 40) beginnen.", resources.GetString("ListBox_DE.Items20"), "Klicken Sie auf die 'Security'-Registerkarte im 'UltraVNC Settings'-Fenster, klicken Sie auf die 'Configuration'-Schaltfläche dann klicken Sie auf die Schaltfläche 'Weiter' in diesem Hilfefenster.", "Sie mussen das Passwort eingeben.", "Möchten Sie den Verschlüsselung Schlüssel ändern?", "Bevor Sie hier klicken, müssen Sie auf die Schaltfläche 'OK' im 'UltraVNC Settings'-Fenster, klicken.", resources.GetString("ListBox_DE.Items21"), "Das neue Passwort wurde kopiert. Jetzt müssen Sie Student-Screen-Monitor Student auf alle Schülercomputer ausführen (Einrichtung => UVNC) um das System zu aktualisieren.", "Systemsteuerung => Sicherheit => Windows ® Firewall => Zulassen", "Systemsteuerung => Windows ® Firewall => Ausnahmen", resources.GetString("ListBox_DE.Items22"), "Einige Sicherheitssysteme verhindern, dass Benutzer auf der lokalen Festplatte (meist C) schreiben. Können Benutzer auf der Festplatte dieses Computers schreiben?", "Möchten Sie das UVNC-Setup überprüfen oder das ändern?", "Überprüfen", "Ändern", "Testversion. Gültig bis $.", "Student-Screen-Monitor für $ lizenziert - maximal 40 Studentencomputer."})
        Me.ListBox_DE.Location = New System.Drawing.Point(389, 280)
        Me.ListBox_DE.Name = "ListBox_DE"
        Me.ListBox_DE.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_DE.TabIndex = 251
        Me.ListBox_DE.Visible = False
        '
        'Timer_CheckCode
        '
        Me.Timer_CheckCode.Interval = 1000
        '
        'ComputerList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(806, 742)
        Me.Controls.Add(Me.ListBox_FR)
        Me.Controls.Add(Me.ListBox_EN)
        Me.Controls.Add(Me.ListBox_IT)
        Me.Controls.Add(Me.ListBox_ES)
        Me.Controls.Add(Me.ListBox_DE)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel_AllControls)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 0)
        Me.MaximizeBox = False
        Me.Name = "ComputerList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Student-Screen-Monitor Teacher Setup"
        Me.Panel_AllControls.ResumeLayout(False)
        Me.Panel_AllControls.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
