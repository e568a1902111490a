Partial Class RecordingHelp
    Inherits System.Windows.Forms.Form

    'NOTE: the following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel_Help = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label_info2 = New System.Windows.Forms.Label()
        Me.Label_Next1 = New System.Windows.Forms.Label()
        Me.Button_Next1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button_Back1 = New System.Windows.Forms.Button()
        Me.Label_Back1 = New System.Windows.Forms.Label()
        Me.Label_Next2 = New System.Windows.Forms.Label()
        Me.Button_Next2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button_Back2 = New System.Windows.Forms.Button()
        Me.Label_Back2 = New System.Windows.Forms.Label()
        Me.Label_Next3 = New System.Windows.Forms.Label()
        Me.Button_Next3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button_Back3 = New System.Windows.Forms.Button()
        Me.Label_Back3 = New System.Windows.Forms.Label()
        Me.Label_Next4 = New System.Windows.Forms.Label()
        Me.Button_Next4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button_Back4 = New System.Windows.Forms.Button()
        Me.Label_Back4 = New System.Windows.Forms.Label()
        Me.Label_Next5 = New System.Windows.Forms.Label()
        Me.Button_Next5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button_Back5 = New System.Windows.Forms.Button()
        Me.Label_Back5 = New System.Windows.Forms.Label()
        Me.Label_Next6 = New System.Windows.Forms.Label()
        Me.Button_Next6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button_Back6 = New System.Windows.Forms.Button()
        Me.Label_Back6 = New System.Windows.Forms.Label()
        Me.Label_Next7 = New System.Windows.Forms.Label()
        Me.Button_Next7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button_Back7 = New System.Windows.Forms.Button()
        Me.Label_Back7 = New System.Windows.Forms.Label()
        Me.Label_Next8 = New System.Windows.Forms.Label()
        Me.Button_Next8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button_Back8 = New System.Windows.Forms.Button()
        Me.Label_Back8 = New System.Windows.Forms.Label()
        Me.Label_Next9 = New System.Windows.Forms.Label()
        Me.Button_Next9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button_Back9 = New System.Windows.Forms.Button()
        Me.Label_Back9 = New System.Windows.Forms.Label()
        Me.Label_Next10 = New System.Windows.Forms.Label()
        Me.Button_Next10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button_Back10 = New System.Windows.Forms.Button()
        Me.Label_Back10 = New System.Windows.Forms.Label()
        Me.Label_Next11 = New System.Windows.Forms.Label()
        Me.Button_Next11 = New System.Windows.Forms.Button()
        Me.Panel_XPHelp1 = New System.Windows.Forms.Panel()
        Me.Button_XP1 = New System.Windows.Forms.Button()
        Me.Label_XP1 = New System.Windows.Forms.Label()
        Me.Label_info = New System.Windows.Forms.Label()
        Me.Label_XPNext1 = New System.Windows.Forms.Label()
        Me.Button_XPNext1 = New System.Windows.Forms.Button()
        Me.Button_XP2 = New System.Windows.Forms.Button()
        Me.Label_XP2 = New System.Windows.Forms.Label()
        Me.Button_XPBack1 = New System.Windows.Forms.Button()
        Me.Label_XPBack1 = New System.Windows.Forms.Label()
        Me.Label_XPNext2 = New System.Windows.Forms.Label()
        Me.Button_XPNext2 = New System.Windows.Forms.Button()
        Me.Button_XP3 = New System.Windows.Forms.Button()
        Me.Label_XP3 = New System.Windows.Forms.Label()
        Me.Button_XPBack2 = New System.Windows.Forms.Button()
        Me.Label_XPBack2 = New System.Windows.Forms.Label()
        Me.Label_XPNext3 = New System.Windows.Forms.Label()
        Me.Button_XPNext3 = New System.Windows.Forms.Button()
        Me.Button_XP4 = New System.Windows.Forms.Button()
        Me.Label_XP4 = New System.Windows.Forms.Label()
        Me.Button_XPBack3 = New System.Windows.Forms.Button()
        Me.Label_XPBack3 = New System.Windows.Forms.Label()
        Me.Label_XPNext4 = New System.Windows.Forms.Label()
        Me.Button_XPNext4 = New System.Windows.Forms.Button()
        Me.Button_XP5 = New System.Windows.Forms.Button()
        Me.Label_XP5 = New System.Windows.Forms.Label()
        Me.Button_XPBack4 = New System.Windows.Forms.Button()
        Me.Label_XPBack4 = New System.Windows.Forms.Label()
        Me.Label_XPNext5 = New System.Windows.Forms.Label()
        Me.Button_XPNext5 = New System.Windows.Forms.Button()
        Me.Button_XP6 = New System.Windows.Forms.Button()
        Me.Label_XP6 = New System.Windows.Forms.Label()
        Me.Button_XPBack5 = New System.Windows.Forms.Button()
        Me.Label_XPBack5 = New System.Windows.Forms.Label()
        Me.Label_XPNext6 = New System.Windows.Forms.Label()
        Me.Button_XPNext6 = New System.Windows.Forms.Button()
        Me.Button_XP7 = New System.Windows.Forms.Button()
        Me.Label_XP7 = New System.Windows.Forms.Label()
        Me.Button_XPGoStart = New System.Windows.Forms.Button()
        Me.Label_XPGoStart = New System.Windows.Forms.Label()
        Me.Label_XPNext7 = New System.Windows.Forms.Label()
        Me.Button_XPNext7 = New System.Windows.Forms.Button()
        Me.Panel_XPHelp2 = New System.Windows.Forms.Panel()
        Me.Button_XR1 = New System.Windows.Forms.Button()
        Me.Label_XR1 = New System.Windows.Forms.Label()
        Me.Label_info3 = New System.Windows.Forms.Label()
        Me.Label_XRNext1 = New System.Windows.Forms.Label()
        Me.Button_XRNext1 = New System.Windows.Forms.Button()
        Me.Button_XR2 = New System.Windows.Forms.Button()
        Me.Label_XR2 = New System.Windows.Forms.Label()
        Me.Button_XRBack1 = New System.Windows.Forms.Button()
        Me.Label_XRBack1 = New System.Windows.Forms.Label()
        Me.Label_XRNext2 = New System.Windows.Forms.Label()
        Me.Button_XRNext2 = New System.Windows.Forms.Button()
        Me.Button_XR3 = New System.Windows.Forms.Button()
        Me.Label_XR3 = New System.Windows.Forms.Label()
        Me.Button_XRBack2 = New System.Windows.Forms.Button()
        Me.Label_XRBack2 = New System.Windows.Forms.Label()
        Me.Label_XRNext3 = New System.Windows.Forms.Label()
        Me.Button_XRNext3 = New System.Windows.Forms.Button()
        Me.Button_XR4 = New System.Windows.Forms.Button()
        Me.Label_XR4 = New System.Windows.Forms.Label()
        Me.Button_XRBack3 = New System.Windows.Forms.Button()
        Me.Label_XRBack3 = New System.Windows.Forms.Label()
        Me.Label_XRNext4 = New System.Windows.Forms.Label()
        Me.Button_XRNext4 = New System.Windows.Forms.Button()
        Me.Button_XR5 = New System.Windows.Forms.Button()
        Me.Label_XR5 = New System.Windows.Forms.Label()
        Me.Button_XRBack4 = New System.Windows.Forms.Button()
        Me.Label_XRBack4 = New System.Windows.Forms.Label()
        Me.Label_XRNext5 = New System.Windows.Forms.Label()
        Me.Button_XRNext5 = New System.Windows.Forms.Button()
        Me.Button_XR6 = New System.Windows.Forms.Button()
        Me.Label_XR6 = New System.Windows.Forms.Label()
        Me.Button_XRBack5 = New System.Windows.Forms.Button()
        Me.Label_XRBack5 = New System.Windows.Forms.Label()
        Me.Label_XRNext6 = New System.Windows.Forms.Label()
        Me.Button_XRNext6 = New System.Windows.Forms.Button()
        Me.Button_XR7 = New System.Windows.Forms.Button()
        Me.Label_XR7 = New System.Windows.Forms.Label()
        Me.Button_XRGoStart = New System.Windows.Forms.Button()
        Me.Label_XRGoStart = New System.Windows.Forms.Label()
        Me.Label_XRNext7 = New System.Windows.Forms.Label()
        Me.Button_XRNext7 = New System.Windows.Forms.Button()
        Me.Panel_UVNCHelp = New System.Windows.Forms.Panel()
        Me.Button_UVNC1 = New System.Windows.Forms.Button()
        Me.Label_UVNC1 = New System.Windows.Forms.Label()
        Me.Label_UVNCNext1 = New System.Windows.Forms.Label()
        Me.Button_UVNCNext1 = New System.Windows.Forms.Button()
        Me.Button_UVNC2 = New System.Windows.Forms.Button()
        Me.Label_UVNC2 = New System.Windows.Forms.Label()
        Me.Button_UVNCBack1 = New System.Windows.Forms.Button()
        Me.Label_UVNCBack1 = New System.Windows.Forms.Label()
        Me.Label_UVNCNext2 = New System.Windows.Forms.Label()
        Me.Button_UVNCNext2 = New System.Windows.Forms.Button()
        Me.Button_UVNC3 = New System.Windows.Forms.Button()
        Me.Label_UVNC3 = New System.Windows.Forms.Label()
        Me.Button_UVNCBack2 = New System.Windows.Forms.Button()
        Me.Label_UVNCBack2 = New System.Windows.Forms.Label()
        Me.Label_UVNCNext3 = New System.Windows.Forms.Label()
        Me.Button_UVNCNext3 = New System.Windows.Forms.Button()
        Me.Panel_Unblock = New System.Windows.Forms.Panel()
        Me.Label_Unblock = New System.Windows.Forms.Label()
        Me.Button_FirewallBlocking = New System.Windows.Forms.Button()
        Me.Button_Exceptions = New System.Windows.Forms.Button()
        Me.Label_Exceptions = New System.Windows.Forms.Label()
        Me.Button_UnblockClose = New System.Windows.Forms.Button()
        Me.Panel_HideServer = New System.Windows.Forms.Panel()
        Me.Label_HideServer = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button_HideServerClose = New System.Windows.Forms.Button()
        Me.Timer_Position = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_SetSecondWindow = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_GetSecondWindow = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_UVNCWindow2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_CheckCode = New System.Windows.Forms.Timer(Me.components)
        Me.Process_SSMT = New System.Diagnostics.Process()
        Me.Panel_Help.SuspendLayout()
        Me.Panel_XPHelp1.SuspendLayout()
        Me.Panel_XPHelp2.SuspendLayout()
        Me.Panel_UVNCHelp.SuspendLayout()
        Me.Panel_Unblock.SuspendLayout()
        Me.Panel_HideServer.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Help
        '
        Me.Panel_Help.Controls.Add(Me.Button_Next11)
        Me.Panel_Help.Controls.Add(Me.Label_Next11)
        Me.Panel_Help.Controls.Add(Me.Label_Back10)
        Me.Panel_Help.Controls.Add(Me.Button_Back10)
        Me.Panel_Help.Controls.Add(Me.Label11)
        Me.Panel_Help.Controls.Add(Me.Button11)
        Me.Panel_Help.Controls.Add(Me.Button_Next10)
        Me.Panel_Help.Controls.Add(Me.Label_Next10)
        Me.Panel_Help.Controls.Add(Me.Label_Back9)
        Me.Panel_Help.Controls.Add(Me.Button_Back9)
        Me.Panel_Help.Controls.Add(Me.Label10)
        Me.Panel_Help.Controls.Add(Me.Button10)
        Me.Panel_Help.Controls.Add(Me.Button_Next9)
        Me.Panel_Help.Controls.Add(Me.Label_Next9)
        Me.Panel_Help.Controls.Add(Me.Label_Back8)
        Me.Panel_Help.Controls.Add(Me.Button_Back8)
        Me.Panel_Help.Controls.Add(Me.Label9)
        Me.Panel_Help.Controls.Add(Me.Button9)
        Me.Panel_Help.Controls.Add(Me.Button_Next8)
        Me.Panel_Help.Controls.Add(Me.Label_Next8)
        Me.Panel_Help.Controls.Add(Me.Label_Back7)
        Me.Panel_Help.Controls.Add(Me.Button_Back7)
        Me.Panel_Help.Controls.Add(Me.Label8)
        Me.Panel_Help.Controls.Add(Me.Button8)
        Me.Panel_Help.Controls.Add(Me.Button_Next7)
        Me.Panel_Help.Controls.Add(Me.Label_Next7)
        Me.Panel_Help.Controls.Add(Me.Label_Back6)
        Me.Panel_Help.Controls.Add(Me.Button_Back6)
        Me.Panel_Help.Controls.Add(Me.Label7)
        Me.Panel_Help.Controls.Add(Me.Button7)
        Me.Panel_Help.Controls.Add(Me.Button_Next6)
        Me.Panel_Help.Controls.Add(Me.Label_Next6)
        Me.Panel_Help.Controls.Add(Me.Label_Back5)
        Me.Panel_Help.Controls.Add(Me.Button_Back5)
        Me.Panel_Help.Controls.Add(Me.Label6)
        Me.Panel_Help.Controls.Add(Me.Button6)
        Me.Panel_Help.Controls.Add(Me.Button_Next5)
        Me.Panel_Help.Controls.Add(Me.Label_Next5)
        Me.Panel_Help.Controls.Add(Me.Label_Back4)
        Me.Panel_Help.Controls.Add(Me.Button_Back4)
        Me.Panel_Help.Controls.Add(Me.Label5)
        Me.Panel_Help.Controls.Add(Me.Button5)
        Me.Panel_Help.Controls.Add(Me.Button_Next4)
        Me.Panel_Help.Controls.Add(Me.Label_Next4)
        Me.Panel_Help.Controls.Add(Me.Label_Back3)
        Me.Panel_Help.Controls.Add(Me.Button_Back3)
        Me.Panel_Help.Controls.Add(Me.Label4)
        Me.Panel_Help.Controls.Add(Me.Button4)
        Me.Panel_Help.Controls.Add(Me.Button_Next3)
        Me.Panel_Help.Controls.Add(Me.Label_Next3)
        Me.Panel_Help.Controls.Add(Me.Label_Back2)
        Me.Panel_Help.Controls.Add(Me.Button_Back2)
        Me.Panel_Help.Controls.Add(Me.Label3)
        Me.Panel_Help.Controls.Add(Me.Button3)
        Me.Panel_Help.Controls.Add(Me.Button_Next2)
        Me.Panel_Help.Controls.Add(Me.Label_Next2)
        Me.Panel_Help.Controls.Add(Me.Label_Back1)
        Me.Panel_Help.Controls.Add(Me.Button_Back1)
        Me.Panel_Help.Controls.Add(Me.Label2)
        Me.Panel_Help.Controls.Add(Me.Button2)
        Me.Panel_Help.Controls.Add(Me.Button_Next1)
        Me.Panel_Help.Controls.Add(Me.Label_Next1)
        Me.Panel_Help.Controls.Add(Me.Label_info2)
        Me.Panel_Help.Controls.Add(Me.Label1)
        Me.Panel_Help.Controls.Add(Me.Button1)
        Me.Panel_Help.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Help.Name = "Panel_Help"
        Me.Panel_Help.Size = New System.Drawing.Size(6985, 268)
        Me.Panel_Help.TabIndex = 175
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(10, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(290, 200)
        Me.Button1.TabIndex = 1
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(310, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(315, 200)
        Me.Label1.TabIndex = 2
        '
        'Label_info2
        '
        Me.Label_info2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_info2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_info2.Location = New System.Drawing.Point(10, 218)
        Me.Label_info2.Name = "Label_info2"
        Me.Label_info2.Size = New System.Drawing.Size(495, 40)
        Me.Label_info2.TabIndex = 3
        '
        'Label_Next1
        '
        Me.Label_Next1.AutoSize = True
        Me.Label_Next1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Next1.Location = New System.Drawing.Point(520, 228)
        Me.Label_Next1.Name = "Label_Next1"
        Me.Label_Next1.Size = New System.Drawing.Size(40, 16)
        Me.Label_Next1.TabIndex = 4
        '
        'Button_Next1
        '
        Me.Button_Next1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next1.Image = My.Resources.Resources.Right
        Me.Button_Next1.Location = New System.Drawing.Point(580, 218)
        Me.Button_Next1.Name = "Button_Next1"
        Me.Button_Next1.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next1.TabIndex = 5
        Me.Button_Next1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(645, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(290, 200)
        Me.Button2.TabIndex = 6
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(945, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(315, 200)
        Me.Label2.TabIndex = 7
        '
        'Button_Back1
        '
        Me.Button_Back1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back1.Image = My.Resources.Resources.Left
        Me.Button_Back1.Location = New System.Drawing.Point(645, 218)
        Me.Button_Back1.Name = "Button_Back1"
        Me.Button_Back1.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back1.TabIndex = 8
        Me.Button_Back1.UseVisualStyleBackColor = False
        '
        'Label_Back1
        '
        Me.Label_Back1.AutoSize = True
        Me.Label_Back1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Back1.Location = New System.Drawing.Point(690, 228)
        Me.Label_Back1.Name = "Label_Back1"
        Me.Label_Back1.Size = New System.Drawing.Size(40, 16)
        Me.Label_Back1.TabIndex = 9
        '
        'Label_Next2
        '
        Me.Label_Next2.AutoSize = True
        Me.Label_Next2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Next2.Location = New System.Drawing.Point(1155, 228)
        Me.Label_Next2.Name = "Label_Next2"
        Me.Label_Next2.Size = New System.Drawing.Size(40, 16)
        Me.Label_Next2.TabIndex = 10
        '
        'Button_Next2
        '
        Me.Button_Next2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next2.Image = My.Resources.Resources.Right
        Me.Button_Next2.Location = New System.Drawing.Point(1215, 218)
        Me.Button_Next2.Name = "Button_Next2"
        Me.Button_Next2.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next2.TabIndex = 11
        Me.Button_Next2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(1280, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(290, 200)
        Me.Button3.TabIndex = 12
        Me.Button3.TabStop = False
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label3.Location = New System.Drawing.Point(1580, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(315, 200)
        Me.Label3.TabIndex = 13
        '
        'Button_Back2
        '
        Me.Button_Back2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back2.Image = My.Resources.Resources.Left
        Me.Button_Back2.Location = New System.Drawing.Point(1280, 218)
        Me.Button_Back2.Name = "Button_Back2"
        Me.Button_Back2.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back2.TabIndex = 14
        Me.Button_Back2.UseVisualStyleBackColor = False
        '
        'Label_Back2
        '
        Me.Label_Back2.AutoSize = True
        Me.Label_Back2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Back2.Location = New System.Drawing.Point(1325, 228)
        Me.Label_Back2.Name = "Label_Back2"
        Me.Label_Back2.Size = New System.Drawing.Size(40, 16)
        Me.Label_Back2.TabIndex = 15
        '
        'Label_Next3
        '
        Me.Label_Next3.AutoSize = True
        Me.Label_Next3.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Next3.Location = New System.Drawing.Point(1790, 228)
        Me.Label_Next3.Name = "Label_Next3"
        Me.Label_Next3.Size = New System.Drawing.Size(40, 16)
        Me.Label_Next3.TabIndex = 16
        '
        'Button_Next3
        '
        Me.Button_Next3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next3.Image = My.Resources.Resources.Right
        Me.Button_Next3.Location = New System.Drawing.Point(1850, 218)
        Me.Button_Next3.Name = "Button_Next3"
        Me.Button_Next3.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next3.TabIndex = 17
        Me.Button_Next3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(1915, 10)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(290, 200)
        Me.Button4.TabIndex = 18
        Me.Button4.TabStop = False
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label4.Location = New System.Drawing.Point(2215, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(315, 200)
        Me.Label4.TabIndex = 19
        '
        'Button_Back3
        '
        Me.Button_Back3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back3.Image = My.Resources.Resources.Left
        Me.Button_Back3.Location = New System.Drawing.Point(1915, 218)
        Me.Button_Back3.Name = "Button_Back3"
        Me.Button_Back3.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back3.TabIndex = 20
        Me.Button_Back3.UseVisualStyleBackColor = False
        '
        'Label_Back3
        '
        Me.Label_Back3.AutoSize = True
        Me.Label_Back3.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Back3.Location = New System.Drawing.Point(1960, 228)
        Me.Label_Back3.Name = "Label_Back3"
        Me.Label_Back3.Size = New System.Drawing.Size(40, 16)
        Me.Label_Back3.TabIndex = 21
        '
        'Label_Next4
        '
        Me.Label_Next4.AutoSize = True
        Me.Label_Next4.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Next4.Location = New System.Drawing.Point(2425, 228)
        Me.Label_Next4.Name = "Label_Next4"
        Me.Label_Next4.Size = New System.Drawing.Size(40, 16)
        Me.Label_Next4.TabIndex = 22
        '
        'Button_Next4
        '
        Me.Button_Next4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next4.Image = My.Resources.Resources.Right
        Me.Button_Next4.Location = New System.Drawing.Point(2485, 218)
        Me.Button_Next4.Name = "Button_Next4"
        Me.Button_Next4.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next4.TabIndex = 23
        Me.Button_Next4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(2550, 10)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(290, 200)
        Me.Button5.TabIndex = 24
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label5.Location = New System.Drawing.Point(2850, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(315, 200)
        Me.Label5.TabIndex = 25
        '
        'Button_Back4
        '
        Me.Button_Back4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back4.Image = My.Resources.Resources.Left
        Me.Button_Back4.Location = New System.Drawing.Point(2550, 218)
        Me.Button_Back4.Name = "Button_Back4"
        Me.Button_Back4.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back4.TabIndex = 26
        Me.Button_Back4.UseVisualStyleBackColor = False
        '
        'Label_Back4
        '
        Me.Label_Back4.AutoSize = True
        Me.Label_Back4.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Back4.Location = New System.Drawing.Point(2595, 228)
        Me.Label_Back4.Name = "Label_Back4"
        Me.Label_Back4.Size = New System.Drawing.Size(40, 16)
        Me.Label_Back4.TabIndex = 27
        '
        'Label_Next5
        '
        Me.Label_Next5.AutoSize = True
        Me.Label_Next5.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Next5.Location = New System.Drawing.Point(3060, 228)
        Me.Label_Next5.Name = "Label_Next5"
        Me.Label_Next5.Size = New System.Drawing.Size(40, 16)
        Me.Label_Next5.TabIndex = 28
        '
        'Button_Next5
        '
        Me.Button_Next5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next5.Image = My.Resources.Resources.Right
        Me.Button_Next5.Location = New System.Drawing.Point(3120, 218)
        Me.Button_Next5.Name = "Button_Next5"
        Me.Button_Next5.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next5.TabIndex = 29
        Me.Button_Next5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(3185, 10)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(290, 200)
        Me.Button6.TabIndex = 30
        Me.Button6.TabStop = False
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label6.Location = New System.Drawing.Point(3485, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(315, 200)
        Me.Label6.TabIndex = 31
        '
        'Button_Back5
        '
        Me.Button_Back5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back5.Image = My.Resources.Resources.Left
        Me.Button_Back5.Location = New System.Drawing.Point(3185, 218)
        Me.Button_Back5.Name = "Button_Back5"
        Me.Button_Back5.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back5.TabIndex = 32
        Me.Button_Back5.UseVisualStyleBackColor = False
        '
        'Label_Back5
        '
        Me.Label_Back5.AutoSize = True
        Me.Label_Back5.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Back5.Location = New System.Drawing.Point(3230, 228)
        Me.Label_Back5.Name = "Label_Back5"
        Me.Label_Back5.Size = New System.Drawing.Size(40, 16)
        Me.Label_Back5.TabIndex = 33
        '
        'Label_Next6
        '
        Me.Label_Next6.AutoSize = True
        Me.Label_Next6.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Next6.Location = New System.Drawing.Point(3695, 228)
        Me.Label_Next6.Name = "Label_Next6"
        Me.Label_Next6.Size = New System.Drawing.Size(40, 16)
        Me.Label_Next6.TabIndex = 34
        '
        'Button_Next6
        '
        Me.Button_Next6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next6.Image = My.Resources.Resources.Right
        Me.Button_Next6.Location = New System.Drawing.Point(3755, 218)
        Me.Button_Next6.Name = "Button_Next6"
        Me.Button_Next6.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next6.TabIndex = 35
        Me.Button_Next6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(3820, 10)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(290, 200)
        Me.Button7.TabIndex = 36
        Me.Button7.TabStop = False
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label7.Location = New System.Drawing.Point(4120, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(315, 200)
        Me.Label7.TabIndex = 37
        '
        'Button_Back6
        '
        Me.Button_Back6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back6.Image = My.Resources.Resources.Left
        Me.Button_Back6.Location = New System.Drawing.Point(3820, 218)
        Me.Button_Back6.Name = "Button_Back6"
        Me.Button_Back6.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back6.TabIndex = 38
        Me.Button_Back6.UseVisualStyleBackColor = False
        '
        'Label_Back6
        '
        Me.Label_Back6.AutoSize = True
        Me.Label_Back6.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Back6.Location = New System.Drawing.Point(3865, 228)
        Me.Label_Back6.Name = "Label_Back6"
        Me.Label_Back6.Size = New System.Drawing.Size(40, 16)
        Me.Label_Back6.TabIndex = 39
        '
        'Label_Next7
        '
        Me.Label_Next7.AutoSize = True
        Me.Label_Next7.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Next7.Location = New System.Drawing.Point(4330, 228)
        Me.Label_Next7.Name = "Label_Next7"
        Me.Label_Next7.Size = New System.Drawing.Size(40, 16)
        Me.Label_Next7.TabIndex = 40
        '
        'Button_Next7
        '
        Me.Button_Next7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next7.Image = My.Resources.Resources.Right
        Me.Button_Next7.Location = New System.Drawing.Point(4390, 218)
        Me.Button_Next7.Name = "Button_Next7"
        Me.Button_Next7.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next7.TabIndex = 41
        Me.Button_Next7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(4455, 10)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(290, 200)
        Me.Button8.TabIndex = 42
        Me.Button8.TabStop = False
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label8.Location = New System.Drawing.Point(4755, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(315, 200)
        Me.Label8.TabIndex = 43
        '
        'Button_Back7
        '
        Me.Button_Back7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back7.Image = My.Resources.Resources.Left
        Me.Button_Back7.Location = New System.Drawing.Point(4455, 218)
        Me.Button_Back7.Name = "Button_Back7"
        Me.Button_Back7.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back7.TabIndex = 44
        Me.Button_Back7.UseVisualStyleBackColor = False
        '
        'Label_Back7
        '
        Me.Label_Back7.AutoSize = True
        Me.Label_Back7.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Back7.Location = New System.Drawing.Point(4500, 228)
        Me.Label_Back7.Name = "Label_Back7"
        Me.Label_Back7.Size = New System.Drawing.Size(40, 16)
        Me.Label_Back7.TabIndex = 45
        '
        'Label_Next8
        '
        Me.Label_Next8.AutoSize = True
        Me.Label_Next8.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next8.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Next8.Location = New System.Drawing.Point(4965, 228)
        Me.Label_Next8.Name = "Label_Next8"
        Me.Label_Next8.Size = New System.Drawing.Size(40, 16)
        Me.Label_Next8.TabIndex = 46
        '
        'Button_Next8
        '
        Me.Button_Next8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next8.Image = My.Resources.Resources.Right
        Me.Button_Next8.Location = New System.Drawing.Point(5025, 218)
        Me.Button_Next8.Name = "Button_Next8"
        Me.Button_Next8.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next8.TabIndex = 47
        Me.Button_Next8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(5090, 10)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(290, 200)
        Me.Button9.TabIndex = 48
        Me.Button9.TabStop = False
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label9.Location = New System.Drawing.Point(5390, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(315, 200)
        Me.Label9.TabIndex = 49
        '
        'Button_Back8
        '
        Me.Button_Back8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back8.Image = My.Resources.Resources.Left
        Me.Button_Back8.Location = New System.Drawing.Point(5090, 218)
        Me.Button_Back8.Name = "Button_Back8"
        Me.Button_Back8.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back8.TabIndex = 50
        Me.Button_Back8.UseVisualStyleBackColor = False
        '
        'Label_Back8
        '
        Me.Label_Back8.AutoSize = True
        Me.Label_Back8.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back8.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Back8.Location = New System.Drawing.Point(5135, 228)
        Me.Label_Back8.Name = "Label_Back8"
        Me.Label_Back8.Size = New System.Drawing.Size(40, 16)
        Me.Label_Back8.TabIndex = 51
        '
        'Label_Next9
        '
        Me.Label_Next9.AutoSize = True
        Me.Label_Next9.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next9.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Next9.Location = New System.Drawing.Point(5600, 228)
        Me.Label_Next9.Name = "Label_Next9"
        Me.Label_Next9.Size = New System.Drawing.Size(40, 16)
        Me.Label_Next9.TabIndex = 52
        '
        'Button_Next9
        '
        Me.Button_Next9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next9.Image = My.Resources.Resources.Right
        Me.Button_Next9.Location = New System.Drawing.Point(5660, 218)
        Me.Button_Next9.Name = "Button_Next9"
        Me.Button_Next9.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next9.TabIndex = 53
        Me.Button_Next9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Location = New System.Drawing.Point(5725, 10)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(290, 200)
        Me.Button10.TabIndex = 54
        Me.Button10.TabStop = False
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label10.Location = New System.Drawing.Point(6025, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(315, 200)
        Me.Label10.TabIndex = 55
        '
        'Button_Back9
        '
        Me.Button_Back9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back9.Image = My.Resources.Resources.Left
        Me.Button_Back9.Location = New System.Drawing.Point(5725, 218)
        Me.Button_Back9.Name = "Button_Back9"
        Me.Button_Back9.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back9.TabIndex = 56
        Me.Button_Back9.UseVisualStyleBackColor = False
        '
        'Label_Back9
        '
        Me.Label_Back9.AutoSize = True
        Me.Label_Back9.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back9.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Back9.Location = New System.Drawing.Point(5770, 228)
        Me.Label_Back9.Name = "Label_Back9"
        Me.Label_Back9.Size = New System.Drawing.Size(40, 16)
        Me.Label_Back9.TabIndex = 57
        '
        'Label_Next10
        '
        Me.Label_Next10.AutoSize = True
        Me.Label_Next10.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next10.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Next10.Location = New System.Drawing.Point(6235, 228)
        Me.Label_Next10.Name = "Label_Next10"
        Me.Label_Next10.Size = New System.Drawing.Size(40, 16)
        Me.Label_Next10.TabIndex = 58
        '
        'Button_Next10
        '
        Me.Button_Next10.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next10.Image = My.Resources.Resources.Right
        Me.Button_Next10.Location = New System.Drawing.Point(6295, 218)
        Me.Button_Next10.Name = "Button_Next10"
        Me.Button_Next10.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next10.TabIndex = 59
        Me.Button_Next10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(6360, 10)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(290, 200)
        Me.Button11.TabIndex = 60
        Me.Button11.TabStop = False
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label11.Location = New System.Drawing.Point(6660, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(315, 200)
        Me.Label11.TabIndex = 61
        '
        'Button_Back10
        '
        Me.Button_Back10.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Back10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Back10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Back10.Image = My.Resources.Resources.Left
        Me.Button_Back10.Location = New System.Drawing.Point(6360, 218)
        Me.Button_Back10.Name = "Button_Back10"
        Me.Button_Back10.Size = New System.Drawing.Size(40, 35)
        Me.Button_Back10.TabIndex = 62
        Me.Button_Back10.UseVisualStyleBackColor = False
        '
        'Label_Back10
        '
        Me.Label_Back10.AutoSize = True
        Me.Label_Back10.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Back10.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Back10.Location = New System.Drawing.Point(6405, 228)
        Me.Label_Back10.Name = "Label_Back10"
        Me.Label_Back10.Size = New System.Drawing.Size(40, 16)
        Me.Label_Back10.TabIndex = 63
        '
        'Label_Next11
        '
        Me.Label_Next11.AutoSize = True
        Me.Label_Next11.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next11.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Next11.Location = New System.Drawing.Point(6870, 228)
        Me.Label_Next11.Name = "Label_Next11"
        Me.Label_Next11.Size = New System.Drawing.Size(40, 16)
        Me.Label_Next11.TabIndex = 64
        '
        'Button_Next11
        '
        Me.Button_Next11.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next11.Image = My.Resources.Resources.Right
        Me.Button_Next11.Location = New System.Drawing.Point(6930, 218)
        Me.Button_Next11.Name = "Button_Next11"
        Me.Button_Next11.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next11.TabIndex = 65
        Me.Button_Next11.UseVisualStyleBackColor = False
        '
        'Panel_XPHelp1
        '
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPNext7)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPNext7)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPGoStart)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPGoStart)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XP7)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XP7)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPNext6)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPNext6)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPBack5)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPBack5)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XP6)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XP6)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPNext5)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPNext5)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPBack4)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPBack4)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XP5)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XP5)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPNext4)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPNext4)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPBack3)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPBack3)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XP4)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XP4)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPNext3)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPNext3)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPBack2)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPBack2)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XP3)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XP3)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPNext2)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPNext2)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPBack1)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPBack1)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XP2)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XP2)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XPNext1)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XPNext1)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_info)
        Me.Panel_XPHelp1.Controls.Add(Me.Label_XP1)
        Me.Panel_XPHelp1.Controls.Add(Me.Button_XP1)
        Me.Panel_XPHelp1.Location = New System.Drawing.Point(0, 0)
        Me.Panel_XPHelp1.Name = "Panel_XPHelp1"
        Me.Panel_XPHelp1.Size = New System.Drawing.Size(4445, 268)
        Me.Panel_XPHelp1.TabIndex = 176
        Me.Panel_XPHelp1.Visible = False
        '
        'Button_XP1
        '
        Me.Button_XP1.BackColor = System.Drawing.Color.White
        Me.Button_XP1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XP1.FlatAppearance.BorderSize = 0
        Me.Button_XP1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XP1.Location = New System.Drawing.Point(10, 10)
        Me.Button_XP1.Name = "Button_XP1"
        Me.Button_XP1.Size = New System.Drawing.Size(290, 200)
        Me.Button_XP1.TabIndex = 66
        Me.Button_XP1.TabStop = False
        Me.Button_XP1.UseVisualStyleBackColor = False
        '
        'Label_XP1
        '
        Me.Label_XP1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XP1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XP1.Location = New System.Drawing.Point(310, 10)
        Me.Label_XP1.Name = "Label_XP1"
        Me.Label_XP1.Size = New System.Drawing.Size(315, 200)
        Me.Label_XP1.TabIndex = 67
        '
        'Label_info
        '
        Me.Label_info.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_info.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_info.Location = New System.Drawing.Point(10, 218)
        Me.Label_info.Name = "Label_info"
        Me.Label_info.Size = New System.Drawing.Size(495, 40)
        Me.Label_info.TabIndex = 68
        '
        'Label_XPNext1
        '
        Me.Label_XPNext1.AutoSize = True
        Me.Label_XPNext1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPNext1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XPNext1.Location = New System.Drawing.Point(520, 228)
        Me.Label_XPNext1.Name = "Label_XPNext1"
        Me.Label_XPNext1.Size = New System.Drawing.Size(40, 16)
        Me.Label_XPNext1.TabIndex = 69
        '
        'Button_XPNext1
        '
        Me.Button_XPNext1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPNext1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPNext1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPNext1.Image = My.Resources.Resources.Right
        Me.Button_XPNext1.Location = New System.Drawing.Point(580, 218)
        Me.Button_XPNext1.Name = "Button_XPNext1"
        Me.Button_XPNext1.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPNext1.TabIndex = 70
        Me.Button_XPNext1.UseVisualStyleBackColor = False
        '
        'Button_XP2
        '
        Me.Button_XP2.BackColor = System.Drawing.Color.White
        Me.Button_XP2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XP2.FlatAppearance.BorderSize = 0
        Me.Button_XP2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XP2.Location = New System.Drawing.Point(645, 10)
        Me.Button_XP2.Name = "Button_XP2"
        Me.Button_XP2.Size = New System.Drawing.Size(290, 200)
        Me.Button_XP2.TabIndex = 71
        Me.Button_XP2.TabStop = False
        Me.Button_XP2.UseVisualStyleBackColor = False
        '
        'Label_XP2
        '
        Me.Label_XP2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XP2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XP2.Location = New System.Drawing.Point(945, 10)
        Me.Label_XP2.Name = "Label_XP2"
        Me.Label_XP2.Size = New System.Drawing.Size(315, 200)
        Me.Label_XP2.TabIndex = 72
        '
        'Button_XPBack1
        '
        Me.Button_XPBack1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPBack1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPBack1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPBack1.Image = My.Resources.Resources.Left
        Me.Button_XPBack1.Location = New System.Drawing.Point(645, 218)
        Me.Button_XPBack1.Name = "Button_XPBack1"
        Me.Button_XPBack1.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPBack1.TabIndex = 73
        Me.Button_XPBack1.UseVisualStyleBackColor = False
        '
        'Label_XPBack1
        '
        Me.Label_XPBack1.AutoSize = True
        Me.Label_XPBack1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPBack1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XPBack1.Location = New System.Drawing.Point(690, 228)
        Me.Label_XPBack1.Name = "Label_XPBack1"
        Me.Label_XPBack1.Size = New System.Drawing.Size(40, 16)
        Me.Label_XPBack1.TabIndex = 74
        '
        'Label_XPNext2
        '
        Me.Label_XPNext2.AutoSize = True
        Me.Label_XPNext2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPNext2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XPNext2.Location = New System.Drawing.Point(1155, 228)
        Me.Label_XPNext2.Name = "Label_XPNext2"
        Me.Label_XPNext2.Size = New System.Drawing.Size(40, 16)
        Me.Label_XPNext2.TabIndex = 75
        '
        'Button_XPNext2
        '
        Me.Button_XPNext2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPNext2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPNext2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPNext2.Image = My.Resources.Resources.Right
        Me.Button_XPNext2.Location = New System.Drawing.Point(1215, 218)
        Me.Button_XPNext2.Name = "Button_XPNext2"
        Me.Button_XPNext2.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPNext2.TabIndex = 76
        Me.Button_XPNext2.UseVisualStyleBackColor = False
        '
        'Button_XP3
        '
        Me.Button_XP3.BackColor = System.Drawing.Color.White
        Me.Button_XP3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XP3.FlatAppearance.BorderSize = 0
        Me.Button_XP3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XP3.Location = New System.Drawing.Point(1280, 10)
        Me.Button_XP3.Name = "Button_XP3"
        Me.Button_XP3.Size = New System.Drawing.Size(290, 200)
        Me.Button_XP3.TabIndex = 77
        Me.Button_XP3.TabStop = False
        Me.Button_XP3.UseVisualStyleBackColor = False
        '
        'Label_XP3
        '
        Me.Label_XP3.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XP3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XP3.Location = New System.Drawing.Point(1580, 10)
        Me.Label_XP3.Name = "Label_XP3"
        Me.Label_XP3.Size = New System.Drawing.Size(315, 200)
        Me.Label_XP3.TabIndex = 78
        '
        'Button_XPBack2
        '
        Me.Button_XPBack2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPBack2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPBack2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPBack2.Image = My.Resources.Resources.Left
        Me.Button_XPBack2.Location = New System.Drawing.Point(1280, 218)
        Me.Button_XPBack2.Name = "Button_XPBack2"
        Me.Button_XPBack2.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPBack2.TabIndex = 79
        Me.Button_XPBack2.UseVisualStyleBackColor = False
        '
        'Label_XPBack2
        '
        Me.Label_XPBack2.AutoSize = True
        Me.Label_XPBack2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPBack2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XPBack2.Location = New System.Drawing.Point(1325, 228)
        Me.Label_XPBack2.Name = "Label_XPBack2"
        Me.Label_XPBack2.Size = New System.Drawing.Size(40, 16)
        Me.Label_XPBack2.TabIndex = 80
        '
        'Label_XPNext3
        '
        Me.Label_XPNext3.AutoSize = True
        Me.Label_XPNext3.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPNext3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XPNext3.Location = New System.Drawing.Point(1790, 228)
        Me.Label_XPNext3.Name = "Label_XPNext3"
        Me.Label_XPNext3.Size = New System.Drawing.Size(40, 16)
        Me.Label_XPNext3.TabIndex = 81
        '
        'Button_XPNext3
        '
        Me.Button_XPNext3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPNext3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPNext3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPNext3.Image = My.Resources.Resources.Right
        Me.Button_XPNext3.Location = New System.Drawing.Point(1850, 218)
        Me.Button_XPNext3.Name = "Button_XPNext3"
        Me.Button_XPNext3.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPNext3.TabIndex = 82
        Me.Button_XPNext3.UseVisualStyleBackColor = False
        '
        'Button_XP4
        '
        Me.Button_XP4.BackColor = System.Drawing.Color.White
        Me.Button_XP4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XP4.FlatAppearance.BorderSize = 0
        Me.Button_XP4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XP4.Location = New System.Drawing.Point(1915, 10)
        Me.Button_XP4.Name = "Button_XP4"
        Me.Button_XP4.Size = New System.Drawing.Size(290, 200)
        Me.Button_XP4.TabIndex = 83
        Me.Button_XP4.TabStop = False
        Me.Button_XP4.UseVisualStyleBackColor = False
        '
        'Label_XP4
        '
        Me.Label_XP4.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XP4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XP4.Location = New System.Drawing.Point(2215, 10)
        Me.Label_XP4.Name = "Label_XP4"
        Me.Label_XP4.Size = New System.Drawing.Size(315, 200)
        Me.Label_XP4.TabIndex = 84
        '
        'Button_XPBack3
        '
        Me.Button_XPBack3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPBack3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPBack3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPBack3.Image = My.Resources.Resources.Left
        Me.Button_XPBack3.Location = New System.Drawing.Point(1915, 218)
        Me.Button_XPBack3.Name = "Button_XPBack3"
        Me.Button_XPBack3.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPBack3.TabIndex = 85
        Me.Button_XPBack3.UseVisualStyleBackColor = False
        '
        'Label_XPBack3
        '
        Me.Label_XPBack3.AutoSize = True
        Me.Label_XPBack3.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPBack3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XPBack3.Location = New System.Drawing.Point(1960, 228)
        Me.Label_XPBack3.Name = "Label_XPBack3"
        Me.Label_XPBack3.Size = New System.Drawing.Size(40, 16)
        Me.Label_XPBack3.TabIndex = 86
        '
        'Label_XPNext4
        '
        Me.Label_XPNext4.AutoSize = True
        Me.Label_XPNext4.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPNext4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XPNext4.Location = New System.Drawing.Point(2425, 228)
        Me.Label_XPNext4.Name = "Label_XPNext4"
        Me.Label_XPNext4.Size = New System.Drawing.Size(40, 16)
        Me.Label_XPNext4.TabIndex = 87
        '
        'Button_XPNext4
        '
        Me.Button_XPNext4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPNext4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPNext4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPNext4.Image = My.Resources.Resources.Right
        Me.Button_XPNext4.Location = New System.Drawing.Point(2485, 218)
        Me.Button_XPNext4.Name = "Button_XPNext4"
        Me.Button_XPNext4.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPNext4.TabIndex = 88
        Me.Button_XPNext4.UseVisualStyleBackColor = False
        '
        'Button_XP5
        '
        Me.Button_XP5.BackColor = System.Drawing.Color.White
        Me.Button_XP5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XP5.FlatAppearance.BorderSize = 0
        Me.Button_XP5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XP5.Location = New System.Drawing.Point(2550, 10)
        Me.Button_XP5.Name = "Button_XP5"
        Me.Button_XP5.Size = New System.Drawing.Size(290, 200)
        Me.Button_XP5.TabIndex = 89
        Me.Button_XP5.TabStop = False
        Me.Button_XP5.UseVisualStyleBackColor = False
        '
        'Label_XP5
        '
        Me.Label_XP5.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XP5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XP5.Location = New System.Drawing.Point(2850, 10)
        Me.Label_XP5.Name = "Label_XP5"
        Me.Label_XP5.Size = New System.Drawing.Size(315, 200)
        Me.Label_XP5.TabIndex = 90
        '
        'Button_XPBack4
        '
        Me.Button_XPBack4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPBack4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPBack4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPBack4.Image = My.Resources.Resources.Left
        Me.Button_XPBack4.Location = New System.Drawing.Point(2550, 218)
        Me.Button_XPBack4.Name = "Button_XPBack4"
        Me.Button_XPBack4.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPBack4.TabIndex = 91
        Me.Button_XPBack4.UseVisualStyleBackColor = False
        '
        'Label_XPBack4
        '
        Me.Label_XPBack4.AutoSize = True
        Me.Label_XPBack4.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPBack4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XPBack4.Location = New System.Drawing.Point(2595, 228)
        Me.Label_XPBack4.Name = "Label_XPBack4"
        Me.Label_XPBack4.Size = New System.Drawing.Size(40, 16)
        Me.Label_XPBack4.TabIndex = 92
        '
        'Label_XPNext5
        '
        Me.Label_XPNext5.AutoSize = True
        Me.Label_XPNext5.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPNext5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XPNext5.Location = New System.Drawing.Point(3060, 228)
        Me.Label_XPNext5.Name = "Label_XPNext5"
        Me.Label_XPNext5.Size = New System.Drawing.Size(40, 16)
        Me.Label_XPNext5.TabIndex = 93
        '
        'Button_XPNext5
        '
        Me.Button_XPNext5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPNext5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPNext5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPNext5.Image = My.Resources.Resources.Right
        Me.Button_XPNext5.Location = New System.Drawing.Point(3120, 218)
        Me.Button_XPNext5.Name = "Button_XPNext5"
        Me.Button_XPNext5.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPNext5.TabIndex = 94
        Me.Button_XPNext5.UseVisualStyleBackColor = False
        '
        'Button_XP6
        '
        Me.Button_XP6.BackColor = System.Drawing.Color.White
        Me.Button_XP6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XP6.FlatAppearance.BorderSize = 0
        Me.Button_XP6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XP6.Location = New System.Drawing.Point(3185, 10)
        Me.Button_XP6.Name = "Button_XP6"
        Me.Button_XP6.Size = New System.Drawing.Size(290, 200)
        Me.Button_XP6.TabIndex = 95
        Me.Button_XP6.TabStop = False
        Me.Button_XP6.UseVisualStyleBackColor = False
        '
        'Label_XP6
        '
        Me.Label_XP6.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XP6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XP6.Location = New System.Drawing.Point(3485, 10)
        Me.Label_XP6.Name = "Label_XP6"
        Me.Label_XP6.Size = New System.Drawing.Size(315, 200)
        Me.Label_XP6.TabIndex = 96
        '
        'Button_XPBack5
        '
        Me.Button_XPBack5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPBack5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPBack5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPBack5.Image = My.Resources.Resources.Left
        Me.Button_XPBack5.Location = New System.Drawing.Point(3185, 218)
        Me.Button_XPBack5.Name = "Button_XPBack5"
        Me.Button_XPBack5.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPBack5.TabIndex = 97
        Me.Button_XPBack5.UseVisualStyleBackColor = False
        '
        'Label_XPBack5
        '
        Me.Label_XPBack5.AutoSize = True
        Me.Label_XPBack5.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPBack5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XPBack5.Location = New System.Drawing.Point(3230, 228)
        Me.Label_XPBack5.Name = "Label_XPBack5"
        Me.Label_XPBack5.Size = New System.Drawing.Size(40, 16)
        Me.Label_XPBack5.TabIndex = 98
        '
        'Label_XPNext6
        '
        Me.Label_XPNext6.AutoSize = True
        Me.Label_XPNext6.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPNext6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XPNext6.Location = New System.Drawing.Point(3695, 228)
        Me.Label_XPNext6.Name = "Label_XPNext6"
        Me.Label_XPNext6.Size = New System.Drawing.Size(40, 16)
        Me.Label_XPNext6.TabIndex = 99
        '
        'Button_XPNext6
        '
        Me.Button_XPNext6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPNext6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPNext6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPNext6.Image = My.Resources.Resources.Right
        Me.Button_XPNext6.Location = New System.Drawing.Point(3755, 218)
        Me.Button_XPNext6.Name = "Button_XPNext6"
        Me.Button_XPNext6.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPNext6.TabIndex = 100
        Me.Button_XPNext6.UseVisualStyleBackColor = False
        '
        'Button_XP7
        '
        Me.Button_XP7.BackColor = System.Drawing.Color.White
        Me.Button_XP7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XP7.FlatAppearance.BorderSize = 0
        Me.Button_XP7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XP7.Location = New System.Drawing.Point(3820, 10)
        Me.Button_XP7.Name = "Button_XP7"
        Me.Button_XP7.Size = New System.Drawing.Size(290, 200)
        Me.Button_XP7.TabIndex = 101
        Me.Button_XP7.TabStop = False
        Me.Button_XP7.UseVisualStyleBackColor = False
        '
        'Label_XP7
        '
        Me.Label_XP7.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XP7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XP7.Location = New System.Drawing.Point(4120, 10)
        Me.Label_XP7.Name = "Label_XP7"
        Me.Label_XP7.Size = New System.Drawing.Size(315, 200)
        Me.Label_XP7.TabIndex = 102
        '
        'Button_XPGoStart
        '
        Me.Button_XPGoStart.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPGoStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPGoStart.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPGoStart.Image = My.Resources.Resources.Left
        Me.Button_XPGoStart.Location = New System.Drawing.Point(3820, 218)
        Me.Button_XPGoStart.Name = "Button_XPGoStart"
        Me.Button_XPGoStart.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPGoStart.TabIndex = 103
        Me.Button_XPGoStart.UseVisualStyleBackColor = False
        '
        'Label_XPGoStart
        '
        Me.Label_XPGoStart.AutoSize = True
        Me.Label_XPGoStart.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPGoStart.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XPGoStart.Location = New System.Drawing.Point(3865, 228)
        Me.Label_XPGoStart.Name = "Label_XPGoStart"
        Me.Label_XPGoStart.Size = New System.Drawing.Size(40, 16)
        Me.Label_XPGoStart.TabIndex = 104
        '
        'Label_XPNext7
        '
        Me.Label_XPNext7.AutoSize = True
        Me.Label_XPNext7.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XPNext7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XPNext7.Location = New System.Drawing.Point(4330, 228)
        Me.Label_XPNext7.Name = "Label_XPNext7"
        Me.Label_XPNext7.Size = New System.Drawing.Size(40, 16)
        Me.Label_XPNext7.TabIndex = 105
        '
        'Button_XPNext7
        '
        Me.Button_XPNext7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XPNext7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XPNext7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XPNext7.Image = My.Resources.Resources.Right
        Me.Button_XPNext7.Location = New System.Drawing.Point(4390, 218)
        Me.Button_XPNext7.Name = "Button_XPNext7"
        Me.Button_XPNext7.Size = New System.Drawing.Size(40, 35)
        Me.Button_XPNext7.TabIndex = 106
        Me.Button_XPNext7.UseVisualStyleBackColor = False
        '
        'Panel_XPHelp2
        '
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRNext7)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRNext7)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRGoStart)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRGoStart)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XR7)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XR7)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRNext6)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRNext6)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRBack5)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRBack5)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XR6)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XR6)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRNext5)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRNext5)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRBack4)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRBack4)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XR5)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XR5)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRNext4)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRNext4)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRBack3)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRBack3)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XR4)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XR4)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRNext3)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRNext3)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRBack2)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRBack2)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XR3)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XR3)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRNext2)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRNext2)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRBack1)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRBack1)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XR2)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XR2)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XRNext1)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XRNext1)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_info3)
        Me.Panel_XPHelp2.Controls.Add(Me.Label_XR1)
        Me.Panel_XPHelp2.Controls.Add(Me.Button_XR1)
        Me.Panel_XPHelp2.Location = New System.Drawing.Point(0, 0)
        Me.Panel_XPHelp2.Name = "Panel_XPHelp2"
        Me.Panel_XPHelp2.Size = New System.Drawing.Size(4445, 268)
        Me.Panel_XPHelp2.TabIndex = 177
        Me.Panel_XPHelp2.Visible = False
        '
        'Button_XR1
        '
        Me.Button_XR1.BackColor = System.Drawing.Color.White
        Me.Button_XR1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XR1.FlatAppearance.BorderSize = 0
        Me.Button_XR1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XR1.Location = New System.Drawing.Point(10, 10)
        Me.Button_XR1.Name = "Button_XR1"
        Me.Button_XR1.Size = New System.Drawing.Size(290, 200)
        Me.Button_XR1.TabIndex = 107
        Me.Button_XR1.TabStop = False
        Me.Button_XR1.UseVisualStyleBackColor = False
        '
        'Label_XR1
        '
        Me.Label_XR1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XR1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XR1.Location = New System.Drawing.Point(310, 10)
        Me.Label_XR1.Name = "Label_XR1"
        Me.Label_XR1.Size = New System.Drawing.Size(315, 200)
        Me.Label_XR1.TabIndex = 108
        '
        'Label_info3
        '
        Me.Label_info3.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_info3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_info3.Location = New System.Drawing.Point(10, 218)
        Me.Label_info3.Name = "Label_info3"
        Me.Label_info3.Size = New System.Drawing.Size(495, 40)
        Me.Label_info3.TabIndex = 109
        '
        'Label_XRNext1
        '
        Me.Label_XRNext1.AutoSize = True
        Me.Label_XRNext1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRNext1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XRNext1.Location = New System.Drawing.Point(520, 228)
        Me.Label_XRNext1.Name = "Label_XRNext1"
        Me.Label_XRNext1.Size = New System.Drawing.Size(40, 16)
        Me.Label_XRNext1.TabIndex = 110
        '
        'Button_XRNext1
        '
        Me.Button_XRNext1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRNext1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRNext1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRNext1.Image = My.Resources.Resources.Right
        Me.Button_XRNext1.Location = New System.Drawing.Point(580, 218)
        Me.Button_XRNext1.Name = "Button_XRNext1"
        Me.Button_XRNext1.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRNext1.TabIndex = 111
        Me.Button_XRNext1.UseVisualStyleBackColor = False
        '
        'Button_XR2
        '
        Me.Button_XR2.BackColor = System.Drawing.Color.White
        Me.Button_XR2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XR2.FlatAppearance.BorderSize = 0
        Me.Button_XR2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XR2.Location = New System.Drawing.Point(645, 10)
        Me.Button_XR2.Name = "Button_XR2"
        Me.Button_XR2.Size = New System.Drawing.Size(290, 200)
        Me.Button_XR2.TabIndex = 112
        Me.Button_XR2.TabStop = False
        Me.Button_XR2.UseVisualStyleBackColor = False
        '
        'Label_XR2
        '
        Me.Label_XR2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XR2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XR2.Location = New System.Drawing.Point(945, 10)
        Me.Label_XR2.Name = "Label_XR2"
        Me.Label_XR2.Size = New System.Drawing.Size(315, 200)
        Me.Label_XR2.TabIndex = 113
        '
        'Button_XRBack1
        '
        Me.Button_XRBack1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRBack1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRBack1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRBack1.Image = My.Resources.Resources.Left
        Me.Button_XRBack1.Location = New System.Drawing.Point(645, 218)
        Me.Button_XRBack1.Name = "Button_XRBack1"
        Me.Button_XRBack1.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRBack1.TabIndex = 114
        Me.Button_XRBack1.UseVisualStyleBackColor = False
        '
        'Label_XRBack1
        '
        Me.Label_XRBack1.AutoSize = True
        Me.Label_XRBack1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRBack1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XRBack1.Location = New System.Drawing.Point(690, 228)
        Me.Label_XRBack1.Name = "Label_XRBack1"
        Me.Label_XRBack1.Size = New System.Drawing.Size(40, 16)
        Me.Label_XRBack1.TabIndex = 115
        '
        'Label_XRNext2
        '
        Me.Label_XRNext2.AutoSize = True
        Me.Label_XRNext2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRNext2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XRNext2.Location = New System.Drawing.Point(1155, 228)
        Me.Label_XRNext2.Name = "Label_XRNext2"
        Me.Label_XRNext2.Size = New System.Drawing.Size(40, 16)
        Me.Label_XRNext2.TabIndex = 116
        '
        'Button_XRNext2
        '
        Me.Button_XRNext2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRNext2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRNext2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRNext2.Image = My.Resources.Resources.Right
        Me.Button_XRNext2.Location = New System.Drawing.Point(1215, 218)
        Me.Button_XRNext2.Name = "Button_XRNext2"
        Me.Button_XRNext2.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRNext2.TabIndex = 117
        Me.Button_XRNext2.UseVisualStyleBackColor = False
        '
        'Button_XR3
        '
        Me.Button_XR3.BackColor = System.Drawing.Color.White
        Me.Button_XR3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XR3.FlatAppearance.BorderSize = 0
        Me.Button_XR3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XR3.Location = New System.Drawing.Point(1280, 10)
        Me.Button_XR3.Name = "Button_XR3"
        Me.Button_XR3.Size = New System.Drawing.Size(290, 200)
        Me.Button_XR3.TabIndex = 118
        Me.Button_XR3.TabStop = False
        Me.Button_XR3.UseVisualStyleBackColor = False
        '
        'Label_XR3
        '
        Me.Label_XR3.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XR3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XR3.Location = New System.Drawing.Point(1580, 10)
        Me.Label_XR3.Name = "Label_XR3"
        Me.Label_XR3.Size = New System.Drawing.Size(315, 200)
        Me.Label_XR3.TabIndex = 119
        '
        'Button_XRBack2
        '
        Me.Button_XRBack2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRBack2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRBack2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRBack2.Image = My.Resources.Resources.Left
        Me.Button_XRBack2.Location = New System.Drawing.Point(1280, 218)
        Me.Button_XRBack2.Name = "Button_XRBack2"
        Me.Button_XRBack2.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRBack2.TabIndex = 120
        Me.Button_XRBack2.UseVisualStyleBackColor = False
        '
        'Label_XRBack2
        '
        Me.Label_XRBack2.AutoSize = True
        Me.Label_XRBack2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRBack2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XRBack2.Location = New System.Drawing.Point(1325, 228)
        Me.Label_XRBack2.Name = "Label_XRBack2"
        Me.Label_XRBack2.Size = New System.Drawing.Size(40, 16)
        Me.Label_XRBack2.TabIndex = 121
        '
        'Label_XRNext3
        '
        Me.Label_XRNext3.AutoSize = True
        Me.Label_XRNext3.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRNext3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XRNext3.Location = New System.Drawing.Point(1790, 228)
        Me.Label_XRNext3.Name = "Label_XRNext3"
        Me.Label_XRNext3.Size = New System.Drawing.Size(40, 16)
        Me.Label_XRNext3.TabIndex = 122
        '
        'Button_XRNext3
        '
        Me.Button_XRNext3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRNext3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRNext3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRNext3.Image = My.Resources.Resources.Right
        Me.Button_XRNext3.Location = New System.Drawing.Point(1850, 218)
        Me.Button_XRNext3.Name = "Button_XRNext3"
        Me.Button_XRNext3.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRNext3.TabIndex = 123
        Me.Button_XRNext3.UseVisualStyleBackColor = False
        '
        'Button_XR4
        '
        Me.Button_XR4.BackColor = System.Drawing.Color.White
        Me.Button_XR4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XR4.FlatAppearance.BorderSize = 0
        Me.Button_XR4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XR4.Location = New System.Drawing.Point(1915, 10)
        Me.Button_XR4.Name = "Button_XR4"
        Me.Button_XR4.Size = New System.Drawing.Size(290, 200)
        Me.Button_XR4.TabIndex = 124
        Me.Button_XR4.TabStop = False
        Me.Button_XR4.UseVisualStyleBackColor = False
        '
        'Label_XR4
        '
        Me.Label_XR4.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XR4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XR4.Location = New System.Drawing.Point(2215, 10)
        Me.Label_XR4.Name = "Label_XR4"
        Me.Label_XR4.Size = New System.Drawing.Size(315, 200)
        Me.Label_XR4.TabIndex = 125
        '
        'Button_XRBack3
        '
        Me.Button_XRBack3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRBack3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRBack3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRBack3.Image = My.Resources.Resources.Left
        Me.Button_XRBack3.Location = New System.Drawing.Point(1915, 218)
        Me.Button_XRBack3.Name = "Button_XRBack3"
        Me.Button_XRBack3.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRBack3.TabIndex = 126
        Me.Button_XRBack3.UseVisualStyleBackColor = False
        '
        'Label_XRBack3
        '
        Me.Label_XRBack3.AutoSize = True
        Me.Label_XRBack3.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRBack3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XRBack3.Location = New System.Drawing.Point(1960, 228)
        Me.Label_XRBack3.Name = "Label_XRBack3"
        Me.Label_XRBack3.Size = New System.Drawing.Size(40, 16)
        Me.Label_XRBack3.TabIndex = 127
        '
        'Label_XRNext4
        '
        Me.Label_XRNext4.AutoSize = True
        Me.Label_XRNext4.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRNext4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XRNext4.Location = New System.Drawing.Point(2425, 228)
        Me.Label_XRNext4.Name = "Label_XRNext4"
        Me.Label_XRNext4.Size = New System.Drawing.Size(40, 16)
        Me.Label_XRNext4.TabIndex = 128
        '
        'Button_XRNext4
        '
        Me.Button_XRNext4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRNext4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRNext4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRNext4.Image = My.Resources.Resources.Right
        Me.Button_XRNext4.Location = New System.Drawing.Point(2485, 218)
        Me.Button_XRNext4.Name = "Button_XRNext4"
        Me.Button_XRNext4.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRNext4.TabIndex = 129
        Me.Button_XRNext4.UseVisualStyleBackColor = False
        '
        'Button_XR5
        '
        Me.Button_XR5.BackColor = System.Drawing.Color.White
        Me.Button_XR5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XR5.FlatAppearance.BorderSize = 0
        Me.Button_XR5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XR5.Location = New System.Drawing.Point(2550, 10)
        Me.Button_XR5.Name = "Button_XR5"
        Me.Button_XR5.Size = New System.Drawing.Size(290, 200)
        Me.Button_XR5.TabIndex = 130
        Me.Button_XR5.TabStop = False
        Me.Button_XR5.UseVisualStyleBackColor = False
        '
        'Label_XR5
        '
        Me.Label_XR5.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XR5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XR5.Location = New System.Drawing.Point(2850, 10)
        Me.Label_XR5.Name = "Label_XR5"
        Me.Label_XR5.Size = New System.Drawing.Size(315, 200)
        Me.Label_XR5.TabIndex = 131
        '
        'Button_XRBack4
        '
        Me.Button_XRBack4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRBack4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRBack4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRBack4.Image = My.Resources.Resources.Left
        Me.Button_XRBack4.Location = New System.Drawing.Point(2550, 218)
        Me.Button_XRBack4.Name = "Button_XRBack4"
        Me.Button_XRBack4.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRBack4.TabIndex = 132
        Me.Button_XRBack4.UseVisualStyleBackColor = False
        '
        'Label_XRBack4
        '
        Me.Label_XRBack4.AutoSize = True
        Me.Label_XRBack4.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRBack4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XRBack4.Location = New System.Drawing.Point(2595, 228)
        Me.Label_XRBack4.Name = "Label_XRBack4"
        Me.Label_XRBack4.Size = New System.Drawing.Size(40, 16)
        Me.Label_XRBack4.TabIndex = 133
        '
        'Label_XRNext5
        '
        Me.Label_XRNext5.AutoSize = True
        Me.Label_XRNext5.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRNext5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XRNext5.Location = New System.Drawing.Point(3060, 228)
        Me.Label_XRNext5.Name = "Label_XRNext5"
        Me.Label_XRNext5.Size = New System.Drawing.Size(40, 16)
        Me.Label_XRNext5.TabIndex = 134
        '
        'Button_XRNext5
        '
        Me.Button_XRNext5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRNext5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRNext5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRNext5.Image = My.Resources.Resources.Right
        Me.Button_XRNext5.Location = New System.Drawing.Point(3120, 218)
        Me.Button_XRNext5.Name = "Button_XRNext5"
        Me.Button_XRNext5.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRNext5.TabIndex = 135
        Me.Button_XRNext5.UseVisualStyleBackColor = False
        '
        'Button_XR6
        '
        Me.Button_XR6.BackColor = System.Drawing.Color.White
        Me.Button_XR6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XR6.FlatAppearance.BorderSize = 0
        Me.Button_XR6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XR6.Location = New System.Drawing.Point(3185, 10)
        Me.Button_XR6.Name = "Button_XR6"
        Me.Button_XR6.Size = New System.Drawing.Size(290, 200)
        Me.Button_XR6.TabIndex = 136
        Me.Button_XR6.TabStop = False
        Me.Button_XR6.UseVisualStyleBackColor = False
        '
        'Label_XR6
        '
        Me.Label_XR6.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XR6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XR6.Location = New System.Drawing.Point(3485, 10)
        Me.Label_XR6.Name = "Label_XR6"
        Me.Label_XR6.Size = New System.Drawing.Size(315, 200)
        Me.Label_XR6.TabIndex = 137
        '
        'Button_XRBack5
        '
        Me.Button_XRBack5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRBack5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRBack5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRBack5.Image = My.Resources.Resources.Left
        Me.Button_XRBack5.Location = New System.Drawing.Point(3185, 218)
        Me.Button_XRBack5.Name = "Button_XRBack5"
        Me.Button_XRBack5.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRBack5.TabIndex = 138
        Me.Button_XRBack5.UseVisualStyleBackColor = False
        '
        'Label_XRBack5
        '
        Me.Label_XRBack5.AutoSize = True
        Me.Label_XRBack5.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRBack5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XRBack5.Location = New System.Drawing.Point(3230, 228)
        Me.Label_XRBack5.Name = "Label_XRBack5"
        Me.Label_XRBack5.Size = New System.Drawing.Size(40, 16)
        Me.Label_XRBack5.TabIndex = 139
        '
        'Label_XRNext6
        '
        Me.Label_XRNext6.AutoSize = True
        Me.Label_XRNext6.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRNext6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XRNext6.Location = New System.Drawing.Point(3695, 228)
        Me.Label_XRNext6.Name = "Label_XRNext6"
        Me.Label_XRNext6.Size = New System.Drawing.Size(40, 16)
        Me.Label_XRNext6.TabIndex = 140
        '
        'Button_XRNext6
        '
        Me.Button_XRNext6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRNext6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRNext6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRNext6.Image = My.Resources.Resources.Right
        Me.Button_XRNext6.Location = New System.Drawing.Point(3755, 218)
        Me.Button_XRNext6.Name = "Button_XRNext6"
        Me.Button_XRNext6.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRNext6.TabIndex = 141
        Me.Button_XRNext6.UseVisualStyleBackColor = False
        '
        'Button_XR7
        '
        Me.Button_XR7.BackColor = System.Drawing.Color.White
        Me.Button_XR7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_XR7.FlatAppearance.BorderSize = 0
        Me.Button_XR7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_XR7.Location = New System.Drawing.Point(3820, 10)
        Me.Button_XR7.Name = "Button_XR7"
        Me.Button_XR7.Size = New System.Drawing.Size(290, 200)
        Me.Button_XR7.TabIndex = 142
        Me.Button_XR7.TabStop = False
        Me.Button_XR7.UseVisualStyleBackColor = False
        '
        'Label_XR7
        '
        Me.Label_XR7.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XR7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XR7.Location = New System.Drawing.Point(4120, 10)
        Me.Label_XR7.Name = "Label_XR7"
        Me.Label_XR7.Size = New System.Drawing.Size(315, 200)
        Me.Label_XR7.TabIndex = 143
        '
        'Button_XRGoStart
        '
        Me.Button_XRGoStart.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRGoStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRGoStart.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRGoStart.Image = My.Resources.Resources.Left
        Me.Button_XRGoStart.Location = New System.Drawing.Point(3820, 218)
        Me.Button_XRGoStart.Name = "Button_XRGoStart"
        Me.Button_XRGoStart.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRGoStart.TabIndex = 144
        Me.Button_XRGoStart.UseVisualStyleBackColor = False
        '
        'Label_XRGoStart
        '
        Me.Label_XRGoStart.AutoSize = True
        Me.Label_XRGoStart.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRGoStart.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XRGoStart.Location = New System.Drawing.Point(3865, 228)
        Me.Label_XRGoStart.Name = "Label_XRGoStart"
        Me.Label_XRGoStart.Size = New System.Drawing.Size(40, 16)
        Me.Label_XRGoStart.TabIndex = 145
        '
        'Label_XRNext7
        '
        Me.Label_XRNext7.AutoSize = True
        Me.Label_XRNext7.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_XRNext7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_XRNext7.Location = New System.Drawing.Point(4330, 228)
        Me.Label_XRNext7.Name = "Label_XRNext7"
        Me.Label_XRNext7.Size = New System.Drawing.Size(40, 16)
        Me.Label_XRNext7.TabIndex = 146
        '
        'Button_XRNext7
        '
        Me.Button_XRNext7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_XRNext7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_XRNext7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_XRNext7.Image = My.Resources.Resources.Right
        Me.Button_XRNext7.Location = New System.Drawing.Point(4390, 218)
        Me.Button_XRNext7.Name = "Button_XRNext7"
        Me.Button_XRNext7.Size = New System.Drawing.Size(40, 35)
        Me.Button_XRNext7.TabIndex = 147
        Me.Button_XRNext7.UseVisualStyleBackColor = False
        '
        'Panel_UVNCHelp
        '
        Me.Panel_UVNCHelp.Controls.Add(Me.Button_UVNCNext3)
        Me.Panel_UVNCHelp.Controls.Add(Me.Label_UVNCNext3)
        Me.Panel_UVNCHelp.Controls.Add(Me.Label_UVNCBack2)
        Me.Panel_UVNCHelp.Controls.Add(Me.Button_UVNCBack2)
        Me.Panel_UVNCHelp.Controls.Add(Me.Label_UVNC3)
        Me.Panel_UVNCHelp.Controls.Add(Me.Button_UVNC3)
        Me.Panel_UVNCHelp.Controls.Add(Me.Button_UVNCNext2)
        Me.Panel_UVNCHelp.Controls.Add(Me.Label_UVNCNext2)
        Me.Panel_UVNCHelp.Controls.Add(Me.Label_UVNCBack1)
        Me.Panel_UVNCHelp.Controls.Add(Me.Button_UVNCBack1)
        Me.Panel_UVNCHelp.Controls.Add(Me.Label_UVNC2)
        Me.Panel_UVNCHelp.Controls.Add(Me.Button_UVNC2)
        Me.Panel_UVNCHelp.Controls.Add(Me.Button_UVNCNext1)
        Me.Panel_UVNCHelp.Controls.Add(Me.Label_UVNCNext1)
        Me.Panel_UVNCHelp.Controls.Add(Me.Label_UVNC1)
        Me.Panel_UVNCHelp.Controls.Add(Me.Button_UVNC1)
        Me.Panel_UVNCHelp.Location = New System.Drawing.Point(0, 0)
        Me.Panel_UVNCHelp.Name = "Panel_UVNCHelp"
        Me.Panel_UVNCHelp.Size = New System.Drawing.Size(1905, 268)
        Me.Panel_UVNCHelp.TabIndex = 178
        Me.Panel_UVNCHelp.Visible = False
        '
        'Button_UVNC1
        '
        Me.Button_UVNC1.BackColor = System.Drawing.Color.White
        Me.Button_UVNC1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UVNC1.FlatAppearance.BorderSize = 0
        Me.Button_UVNC1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UVNC1.Location = New System.Drawing.Point(10, 10)
        Me.Button_UVNC1.Name = "Button_UVNC1"
        Me.Button_UVNC1.Size = New System.Drawing.Size(290, 200)
        Me.Button_UVNC1.TabIndex = 148
        Me.Button_UVNC1.TabStop = False
        Me.Button_UVNC1.UseVisualStyleBackColor = False
        '
        'Label_UVNC1
        '
        Me.Label_UVNC1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_UVNC1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_UVNC1.Location = New System.Drawing.Point(310, 10)
        Me.Label_UVNC1.Name = "Label_UVNC1"
        Me.Label_UVNC1.Size = New System.Drawing.Size(315, 200)
        Me.Label_UVNC1.TabIndex = 149
        '
        'Label_UVNCNext1
        '
        Me.Label_UVNCNext1.AutoSize = True
        Me.Label_UVNCNext1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_UVNCNext1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_UVNCNext1.Location = New System.Drawing.Point(520, 228)
        Me.Label_UVNCNext1.Name = "Label_UVNCNext1"
        Me.Label_UVNCNext1.Size = New System.Drawing.Size(40, 16)
        Me.Label_UVNCNext1.TabIndex = 150
        '
        'Button_UVNCNext1
        '
        Me.Button_UVNCNext1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_UVNCNext1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UVNCNext1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_UVNCNext1.Image = My.Resources.Resources.Right
        Me.Button_UVNCNext1.Location = New System.Drawing.Point(580, 218)
        Me.Button_UVNCNext1.Name = "Button_UVNCNext1"
        Me.Button_UVNCNext1.Size = New System.Drawing.Size(40, 35)
        Me.Button_UVNCNext1.TabIndex = 151
        Me.Button_UVNCNext1.UseVisualStyleBackColor = False
        '
        'Button_UVNC2
        '
        Me.Button_UVNC2.BackColor = System.Drawing.Color.White
        Me.Button_UVNC2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UVNC2.FlatAppearance.BorderSize = 0
        Me.Button_UVNC2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UVNC2.Location = New System.Drawing.Point(645, 10)
        Me.Button_UVNC2.Name = "Button_UVNC2"
        Me.Button_UVNC2.Size = New System.Drawing.Size(290, 200)
        Me.Button_UVNC2.TabIndex = 152
        Me.Button_UVNC2.TabStop = False
        Me.Button_UVNC2.UseVisualStyleBackColor = False
        '
        'Label_UVNC2
        '
        Me.Label_UVNC2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_UVNC2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_UVNC2.Location = New System.Drawing.Point(945, 10)
        Me.Label_UVNC2.Name = "Label_UVNC2"
        Me.Label_UVNC2.Size = New System.Drawing.Size(315, 200)
        Me.Label_UVNC2.TabIndex = 153
        '
        'Button_UVNCBack1
        '
        Me.Button_UVNCBack1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_UVNCBack1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UVNCBack1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_UVNCBack1.Image = My.Resources.Resources.Left
        Me.Button_UVNCBack1.Location = New System.Drawing.Point(645, 218)
        Me.Button_UVNCBack1.Name = "Button_UVNCBack1"
        Me.Button_UVNCBack1.Size = New System.Drawing.Size(40, 35)
        Me.Button_UVNCBack1.TabIndex = 154
        Me.Button_UVNCBack1.UseVisualStyleBackColor = False
        '
        'Label_UVNCBack1
        '
        Me.Label_UVNCBack1.AutoSize = True
        Me.Label_UVNCBack1.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_UVNCBack1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_UVNCBack1.Location = New System.Drawing.Point(690, 228)
        Me.Label_UVNCBack1.Name = "Label_UVNCBack1"
        Me.Label_UVNCBack1.Size = New System.Drawing.Size(40, 16)
        Me.Label_UVNCBack1.TabIndex = 155
        '
        'Label_UVNCNext2
        '
        Me.Label_UVNCNext2.AutoSize = True
        Me.Label_UVNCNext2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_UVNCNext2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_UVNCNext2.Location = New System.Drawing.Point(1155, 228)
        Me.Label_UVNCNext2.Name = "Label_UVNCNext2"
        Me.Label_UVNCNext2.Size = New System.Drawing.Size(40, 16)
        Me.Label_UVNCNext2.TabIndex = 156
        '
        'Button_UVNCNext2
        '
        Me.Button_UVNCNext2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_UVNCNext2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UVNCNext2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_UVNCNext2.Image = My.Resources.Resources.Right
        Me.Button_UVNCNext2.Location = New System.Drawing.Point(1215, 218)
        Me.Button_UVNCNext2.Name = "Button_UVNCNext2"
        Me.Button_UVNCNext2.Size = New System.Drawing.Size(40, 35)
        Me.Button_UVNCNext2.TabIndex = 157
        Me.Button_UVNCNext2.UseVisualStyleBackColor = False
        '
        'Button_UVNC3
        '
        Me.Button_UVNC3.BackColor = System.Drawing.Color.White
        Me.Button_UVNC3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UVNC3.FlatAppearance.BorderSize = 0
        Me.Button_UVNC3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UVNC3.Location = New System.Drawing.Point(1280, 10)
        Me.Button_UVNC3.Name = "Button_UVNC3"
        Me.Button_UVNC3.Size = New System.Drawing.Size(290, 200)
        Me.Button_UVNC3.TabIndex = 158
        Me.Button_UVNC3.TabStop = False
        Me.Button_UVNC3.UseVisualStyleBackColor = False
        '
        'Label_UVNC3
        '
        Me.Label_UVNC3.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_UVNC3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_UVNC3.Location = New System.Drawing.Point(1580, 10)
        Me.Label_UVNC3.Name = "Label_UVNC3"
        Me.Label_UVNC3.Size = New System.Drawing.Size(315, 200)
        Me.Label_UVNC3.TabIndex = 159
        '
        'Button_UVNCBack2
        '
        Me.Button_UVNCBack2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_UVNCBack2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UVNCBack2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_UVNCBack2.Image = My.Resources.Resources.Left
        Me.Button_UVNCBack2.Location = New System.Drawing.Point(1280, 218)
        Me.Button_UVNCBack2.Name = "Button_UVNCBack2"
        Me.Button_UVNCBack2.Size = New System.Drawing.Size(40, 35)
        Me.Button_UVNCBack2.TabIndex = 160
        Me.Button_UVNCBack2.UseVisualStyleBackColor = False
        '
        'Label_UVNCBack2
        '
        Me.Label_UVNCBack2.AutoSize = True
        Me.Label_UVNCBack2.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_UVNCBack2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_UVNCBack2.Location = New System.Drawing.Point(1325, 228)
        Me.Label_UVNCBack2.Name = "Label_UVNCBack2"
        Me.Label_UVNCBack2.Size = New System.Drawing.Size(40, 16)
        Me.Label_UVNCBack2.TabIndex = 161
        '
        'Label_UVNCNext3
        '
        Me.Label_UVNCNext3.AutoSize = True
        Me.Label_UVNCNext3.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_UVNCNext3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_UVNCNext3.Location = New System.Drawing.Point(1790, 228)
        Me.Label_UVNCNext3.Name = "Label_UVNCNext3"
        Me.Label_UVNCNext3.Size = New System.Drawing.Size(40, 16)
        Me.Label_UVNCNext3.TabIndex = 162
        '
        'Button_UVNCNext3
        '
        Me.Button_UVNCNext3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_UVNCNext3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UVNCNext3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_UVNCNext3.Image = My.Resources.Resources.Right
        Me.Button_UVNCNext3.Location = New System.Drawing.Point(1850, 218)
        Me.Button_UVNCNext3.Name = "Button_UVNCNext3"
        Me.Button_UVNCNext3.Size = New System.Drawing.Size(40, 35)
        Me.Button_UVNCNext3.TabIndex = 163
        Me.Button_UVNCNext3.UseVisualStyleBackColor = False
        '
        'Panel_Unblock
        '
        Me.Panel_Unblock.Controls.Add(Me.Button_UnblockClose)
        Me.Panel_Unblock.Controls.Add(Me.Label_Exceptions)
        Me.Panel_Unblock.Controls.Add(Me.Button_Exceptions)
        Me.Panel_Unblock.Controls.Add(Me.Button_FirewallBlocking)
        Me.Panel_Unblock.Controls.Add(Me.Label_Unblock)
        Me.Panel_Unblock.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Unblock.Name = "Panel_Unblock"
        Me.Panel_Unblock.Size = New System.Drawing.Size(625, 268)
        Me.Panel_Unblock.TabIndex = 179
        Me.Panel_Unblock.Visible = False
        '
        'Label_Unblock
        '
        Me.Label_Unblock.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unblock.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Unblock.Location = New System.Drawing.Point(10, 5)
        Me.Label_Unblock.Name = "Label_Unblock"
        Me.Label_Unblock.Size = New System.Drawing.Size(610, 30)
        Me.Label_Unblock.TabIndex = 164
        Me.Label_Unblock.Text = "If the firewall blocks the program, allow it (left) or add it to the exceptions (right)."
        '
        'Button_FirewallBlocking
        '
        Me.Button_FirewallBlocking.BackColor = System.Drawing.Color.White
        Me.Button_FirewallBlocking.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_FirewallBlocking.FlatAppearance.BorderSize = 0
        Me.Button_FirewallBlocking.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_FirewallBlocking.Location = New System.Drawing.Point(10, 40)
        Me.Button_FirewallBlocking.Name = "Button_FirewallBlocking"
        Me.Button_FirewallBlocking.Size = New System.Drawing.Size(300, 170)
        Me.Button_FirewallBlocking.TabIndex = 165
        Me.Button_FirewallBlocking.TabStop = False
        Me.Button_FirewallBlocking.UseVisualStyleBackColor = False
        '
        'Button_Exceptions
        '
        Me.Button_Exceptions.BackColor = System.Drawing.Color.White
        Me.Button_Exceptions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Exceptions.FlatAppearance.BorderSize = 0
        Me.Button_Exceptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Exceptions.Location = New System.Drawing.Point(320, 40)
        Me.Button_Exceptions.Name = "Button_Exceptions"
        Me.Button_Exceptions.Size = New System.Drawing.Size(300, 170)
        Me.Button_Exceptions.TabIndex = 166
        Me.Button_Exceptions.TabStop = False
        Me.Button_Exceptions.UseVisualStyleBackColor = False
        '
        'Label_Exceptions
        '
        Me.Label_Exceptions.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Exceptions.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Exceptions.Location = New System.Drawing.Point(320, 213)
        Me.Label_Exceptions.Name = "Label_Exceptions"
        Me.Label_Exceptions.Size = New System.Drawing.Size(205, 52)
        Me.Label_Exceptions.TabIndex = 167
        '
        'Button_UnblockClose
        '
        Me.Button_UnblockClose.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_UnblockClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UnblockClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_UnblockClose.Location = New System.Drawing.Point(530, 222)
        Me.Button_UnblockClose.Name = "Button_UnblockClose"
        Me.Button_UnblockClose.Size = New System.Drawing.Size(90, 35)
        Me.Button_UnblockClose.TabIndex = 168
        Me.Button_UnblockClose.Text = "OK"
        Me.Button_UnblockClose.UseVisualStyleBackColor = False
        '
        'Panel_HideServer
        '
        Me.Panel_HideServer.Controls.Add(Me.Button_HideServerClose)
        Me.Panel_HideServer.Controls.Add(Me.Label15)
        Me.Panel_HideServer.Controls.Add(Me.Button15)
        Me.Panel_HideServer.Controls.Add(Me.Label14)
        Me.Panel_HideServer.Controls.Add(Me.Button14)
        Me.Panel_HideServer.Controls.Add(Me.Label_HideServer)
        Me.Panel_HideServer.Location = New System.Drawing.Point(0, 0)
        Me.Panel_HideServer.Name = "Panel_HideServer"
        Me.Panel_HideServer.Size = New System.Drawing.Size(625, 268)
        Me.Panel_HideServer.TabIndex = 180
        Me.Panel_HideServer.Visible = False
        '
        'Label_HideServer
        '
        Me.Label_HideServer.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HideServer.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_HideServer.Location = New System.Drawing.Point(10, 5)
        Me.Label_HideServer.Name = "Label_HideServer"
        Me.Label_HideServer.Size = New System.Drawing.Size(610, 60)
        Me.Label_HideServer.TabIndex = 169
        Me.Label_HideServer.Text = "How to hide the server and the common folder from the students' computers."
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Location = New System.Drawing.Point(10, 70)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(300, 120)
        Me.Button14.TabIndex = 170
        Me.Button14.TabStop = False
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label14.Location = New System.Drawing.Point(10, 195)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(300, 20)
        Me.Label14.TabIndex = 171
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Location = New System.Drawing.Point(320, 70)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(300, 120)
        Me.Button15.TabIndex = 172
        Me.Button15.TabStop = False
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Georgia", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label15.Location = New System.Drawing.Point(320, 195)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(300, 20)
        Me.Label15.TabIndex = 173
        '
        'Button_HideServerClose
        '
        Me.Button_HideServerClose.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_HideServerClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HideServerClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_HideServerClose.Location = New System.Drawing.Point(530, 222)
        Me.Button_HideServerClose.Name = "Button_HideServerClose"
        Me.Button_HideServerClose.Size = New System.Drawing.Size(90, 35)
        Me.Button_HideServerClose.TabIndex = 174
        Me.Button_HideServerClose.Text = "OK"
        Me.Button_HideServerClose.UseVisualStyleBackColor = False
        '
        'Timer_Position
        '
        Me.Timer_Position.Enabled = True
        Me.Timer_Position.Interval = 50
        '
        'Timer_SetSecondWindow
        '
        Me.Timer_SetSecondWindow.Interval = 500
        '
        'Timer_GetSecondWindow
        '
        Me.Timer_GetSecondWindow.Interval = 1000
        '
        'Timer_UVNCWindow2
        '
        Me.Timer_UVNCWindow2.Enabled = True
        Me.Timer_UVNCWindow2.Interval = 1000
        '
        'Timer_CheckCode
        '
        Me.Timer_CheckCode.Interval = 1000
        '
        'Process_SSMT
        '
        Me.Process_SSMT.StartInfo.Domain = ""
        Me.Process_SSMT.StartInfo.LoadUserProfile = False
        Me.Process_SSMT.StartInfo.Password = Nothing
        Me.Process_SSMT.StartInfo.StandardErrorEncoding = Nothing
        Me.Process_SSMT.StartInfo.StandardOutputEncoding = Nothing
        Me.Process_SSMT.StartInfo.UserName = ""
        Me.Process_SSMT.SynchronizingObject = Me
        '
        'RecordingHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(631, 290)
        Me.Controls.Add(Me.Panel_HideServer)
        Me.Controls.Add(Me.Panel_Unblock)
        Me.Controls.Add(Me.Panel_UVNCHelp)
        Me.Controls.Add(Me.Panel_XPHelp2)
        Me.Controls.Add(Me.Panel_XPHelp1)
        Me.Controls.Add(Me.Panel_Help)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(10, 440)
        Me.MaximizeBox = False
        Me.Name = "RecordingHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Help"
        Me.TopMost = True
        Me.Panel_Help.ResumeLayout(False)
        Me.Panel_Help.PerformLayout()
        Me.Panel_XPHelp1.ResumeLayout(False)
        Me.Panel_XPHelp1.PerformLayout()
        Me.Panel_XPHelp2.ResumeLayout(False)
        Me.Panel_XPHelp2.PerformLayout()
        Me.Panel_UVNCHelp.ResumeLayout(False)
        Me.Panel_UVNCHelp.PerformLayout()
        Me.Panel_Unblock.ResumeLayout(False)
        Me.Panel_Unblock.PerformLayout()
        Me.Panel_HideServer.ResumeLayout(False)
        Me.Panel_HideServer.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label_XP3 As System.Windows.Forms.Label
    Friend WithEvents Button_XPNext3 As System.Windows.Forms.Button
    Friend WithEvents Button_XPBack3 As System.Windows.Forms.Button
    Friend WithEvents Label_XPNext3 As System.Windows.Forms.Label
    Friend WithEvents Label_XPBack3 As System.Windows.Forms.Label
    Friend WithEvents Button_XP4 As System.Windows.Forms.Button
    Friend WithEvents Label_XP4 As System.Windows.Forms.Label
    Friend WithEvents Button_XPNext4 As System.Windows.Forms.Button
    Friend WithEvents Label_XPNext4 As System.Windows.Forms.Label
    Friend WithEvents Button_XPBack4 As System.Windows.Forms.Button
    Friend WithEvents Label_XPBack4 As System.Windows.Forms.Label
    Friend WithEvents Button_XP5 As System.Windows.Forms.Button
    Friend WithEvents Button_XPNext5 As System.Windows.Forms.Button
    Friend WithEvents Label_XPNext5 As System.Windows.Forms.Label
    Friend WithEvents Label_XP5 As System.Windows.Forms.Label
    Friend WithEvents Button_XPBack5 As System.Windows.Forms.Button
    Friend WithEvents Label_XPBack5 As System.Windows.Forms.Label
    Friend WithEvents Button_XP6 As System.Windows.Forms.Button
    Friend WithEvents Button_XPNext6 As System.Windows.Forms.Button
    Friend WithEvents Label_XPNext6 As System.Windows.Forms.Label
    Friend WithEvents Label_XP6 As System.Windows.Forms.Label
    Friend WithEvents Button_XPGoStart As System.Windows.Forms.Button
    Friend WithEvents Label_XPGoStart As System.Windows.Forms.Label
    Friend WithEvents Button_XP7 As System.Windows.Forms.Button
    Friend WithEvents Label_XP7 As System.Windows.Forms.Label
    Friend WithEvents Button_XPNext7 As System.Windows.Forms.Button
    Friend WithEvents Label_XPNext7 As System.Windows.Forms.Label
    Friend WithEvents Panel_XPHelp1 As System.Windows.Forms.Panel
    Friend WithEvents Panel_XPHelp2 As System.Windows.Forms.Panel
    Friend WithEvents Label_XR1 As System.Windows.Forms.Label
    Friend WithEvents Label_XRNext7 As System.Windows.Forms.Label
    Friend WithEvents Button_XR1 As System.Windows.Forms.Button
    Friend WithEvents Button_XRNext7 As System.Windows.Forms.Button
    Friend WithEvents Label_XR7 As System.Windows.Forms.Label
    Friend WithEvents Button_XR7 As System.Windows.Forms.Button
    Friend WithEvents Label_XRGoStart As System.Windows.Forms.Label
    Friend WithEvents Button_XRGoStart As System.Windows.Forms.Button
    Friend WithEvents Label_XR6 As System.Windows.Forms.Label
    Friend WithEvents Label_XRNext6 As System.Windows.Forms.Label
    Friend WithEvents Button_XRNext6 As System.Windows.Forms.Button
    Friend WithEvents Button_XR6 As System.Windows.Forms.Button
    Friend WithEvents Label_XRBack5 As System.Windows.Forms.Label
    Friend WithEvents Button_XRBack5 As System.Windows.Forms.Button
    Friend WithEvents Label_XR5 As System.Windows.Forms.Label
    Friend WithEvents Label_XRNext5 As System.Windows.Forms.Label
    Friend WithEvents Button_XRNext5 As System.Windows.Forms.Button
    Friend WithEvents Button_XR5 As System.Windows.Forms.Button
    Friend WithEvents Label_XRBack4 As System.Windows.Forms.Label
    Friend WithEvents Button_XRBack4 As System.Windows.Forms.Button
    Friend WithEvents Label_XRNext4 As System.Windows.Forms.Label
    Friend WithEvents Button_XRNext4 As System.Windows.Forms.Button
    Friend WithEvents Label_XR4 As System.Windows.Forms.Label
    Friend WithEvents Button_XR4 As System.Windows.Forms.Button
    Friend WithEvents Label_XRBack3 As System.Windows.Forms.Label
    Friend WithEvents Label_XRNext3 As System.Windows.Forms.Label
    Friend WithEvents Button_XRBack3 As System.Windows.Forms.Button
    Friend WithEvents Button_XRNext3 As System.Windows.Forms.Button
    Friend WithEvents Label_XR3 As System.Windows.Forms.Label
    Friend WithEvents Label_XRBack2 As System.Windows.Forms.Label
    Friend WithEvents Button_XRBack2 As System.Windows.Forms.Button
    Friend WithEvents Button_XR3 As System.Windows.Forms.Button
    Friend WithEvents Label_XRBack1 As System.Windows.Forms.Label

End Class
