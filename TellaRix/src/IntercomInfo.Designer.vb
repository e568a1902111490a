<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IntercomInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label_Mode = New System.Windows.Forms.Label()
        Me.Timer_CloseWindow = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_Splash = New System.Windows.Forms.Panel()
        Me.Button_Close = New System.Windows.Forms.Button()
        Me.Label_ClickToStart = New System.Windows.Forms.Label()
        Me.Label_Details = New System.Windows.Forms.Label()
        Me.Label_Title = New System.Windows.Forms.Label()
        Me.ButtonTopRight = New System.Windows.Forms.Button()
        Me.ButtonBottomLeft = New System.Windows.Forms.Button()
        Me.Button_Background = New System.Windows.Forms.Button()
        Me.Panel_Splash.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_Mode
        '
        Me.Label_Mode.AutoSize = True
        Me.Label_Mode.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Mode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Mode.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mode.Location = New System.Drawing.Point(54, 85)
        Me.Label_Mode.MaximumSize = New System.Drawing.Size(700, 10000)
        Me.Label_Mode.Name = "Label_Mode"
        Me.Label_Mode.Padding = New System.Windows.Forms.Padding(20)
        Me.Label_Mode.Size = New System.Drawing.Size(40, 61)
        Me.Label_Mode.TabIndex = 1
        Me.Label_Mode.Visible = False
        '
        'Timer_CloseWindow
        '
        Me.Timer_CloseWindow.Interval = 6000
        '
        'Panel_Splash
        '
        Me.Panel_Splash.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel_Splash.Controls.Add(Me.Button_Close)
        Me.Panel_Splash.Controls.Add(Me.Label_ClickToStart)
        Me.Panel_Splash.Controls.Add(Me.Label_Details)
        Me.Panel_Splash.Controls.Add(Me.Label_Title)
        Me.Panel_Splash.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel_Splash.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Panel_Splash.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Splash.Name = "Panel_Splash"
        Me.Panel_Splash.Size = New System.Drawing.Size(790, 390)
        Me.Panel_Splash.TabIndex = 219
        Me.Panel_Splash.Visible = False
        '
        'Button_Close
        '
        Me.Button_Close.FlatAppearance.BorderSize = 0
        Me.Button_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Close.Image = My.Resources.Resources.Close
        Me.Button_Close.Location = New System.Drawing.Point(758, 0)
        Me.Button_Close.Name = "Button_Close"
        Me.Button_Close.Size = New System.Drawing.Size(30, 32)
        Me.Button_Close.TabIndex = 4
        Me.Button_Close.UseVisualStyleBackColor = True
        '
        'Label_ClickToStart
        '
        Me.Label_ClickToStart.AutoSize = True
        Me.Label_ClickToStart.Font = New System.Drawing.Font("Georgia", 26.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ClickToStart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Label_ClickToStart.Location = New System.Drawing.Point(108, 287)
        Me.Label_ClickToStart.Name = "Label_ClickToStart"
        Me.Label_ClickToStart.Size = New System.Drawing.Size(303, 41)
        Me.Label_ClickToStart.TabIndex = 2
        Me.Label_ClickToStart.Text = "Click here to start."
        '
        'Label_Details
        '
        Me.Label_Details.AutoSize = True
        Me.Label_Details.Font = New System.Drawing.Font("Georgia", 26.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Details.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Label_Details.Location = New System.Drawing.Point(108, 95)
        Me.Label_Details.MaximumSize = New System.Drawing.Size(600, 1000)
        Me.Label_Details.Name = "Label_Details"
        Me.Label_Details.Size = New System.Drawing.Size(225, 41)
        Me.Label_Details.TabIndex = 1
        Me.Label_Details.Text = "Trial Version"
        Me.Label_Details.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Title
        '
        Me.Label_Title.AutoSize = True
        Me.Label_Title.Font = New System.Drawing.Font("Georgia", 26.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Label_Title.Location = New System.Drawing.Point(108, 39)
        Me.Label_Title.Name = "Label_Title"
        Me.Label_Title.Size = New System.Drawing.Size(402, 41)
        Me.Label_Title.TabIndex = 0
        Me.Label_Title.Text = "Student-Screen-Monitor"
        '
        'ButtonTopRight
        '
        Me.ButtonTopRight.BackColor = System.Drawing.Color.Red
        Me.ButtonTopRight.Enabled = False
        Me.ButtonTopRight.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.ButtonTopRight.FlatAppearance.BorderSize = 0
        Me.ButtonTopRight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonTopRight.Location = New System.Drawing.Point(790, 0)
        Me.ButtonTopRight.Name = "ButtonTopRight"
        Me.ButtonTopRight.Size = New System.Drawing.Size(12, 10)
        Me.ButtonTopRight.TabIndex = 220
        Me.ButtonTopRight.UseVisualStyleBackColor = False
        '
        'ButtonBottomLeft
        '
        Me.ButtonBottomLeft.BackColor = System.Drawing.Color.Red
        Me.ButtonBottomLeft.Enabled = False
        Me.ButtonBottomLeft.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.ButtonBottomLeft.FlatAppearance.BorderSize = 0
        Me.ButtonBottomLeft.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBottomLeft.Location = New System.Drawing.Point(-2, 390)
        Me.ButtonBottomLeft.Name = "ButtonBottomLeft"
        Me.ButtonBottomLeft.Size = New System.Drawing.Size(12, 10)
        Me.ButtonBottomLeft.TabIndex = 221
        Me.ButtonBottomLeft.UseVisualStyleBackColor = False
        '
        'Button_Background
        '
        Me.Button_Background.BackColor = System.Drawing.Color.Transparent
        Me.Button_Background.BackgroundImage = My.Resources.Resources.background2
        Me.Button_Background.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Background.FlatAppearance.BorderSize = 0
        Me.Button_Background.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Background.Location = New System.Drawing.Point(0, 0)
        Me.Button_Background.Name = "Button_Background"
        Me.Button_Background.Size = New System.Drawing.Size(800, 400)
        Me.Button_Background.TabIndex = 222
        Me.Button_Background.UseVisualStyleBackColor = False
        '
        'IntercomInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(800, 400)
        Me.Controls.Add(Me.Label_Mode)
        Me.Controls.Add(Me.ButtonBottomLeft)
        Me.Controls.Add(Me.ButtonTopRight)
        Me.Controls.Add(Me.Panel_Splash)
        Me.Controls.Add(Me.Button_Background)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "IntercomInfo"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IntercomInfo"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Red
        Me.Panel_Splash.ResumeLayout(False)
        Me.Panel_Splash.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Mode As System.Windows.Forms.Label
    Friend WithEvents Timer_CloseWindow As System.Windows.Forms.Timer
    Friend WithEvents Panel_Splash As System.Windows.Forms.Panel
    Friend WithEvents Label_ClickToStart As System.Windows.Forms.Label
    Friend WithEvents Label_Details As System.Windows.Forms.Label
    Friend WithEvents Label_Title As System.Windows.Forms.Label
    Friend WithEvents ButtonTopRight As System.Windows.Forms.Button
    Friend WithEvents ButtonBottomLeft As System.Windows.Forms.Button
    Friend WithEvents Button_Background As System.Windows.Forms.Button
    Friend WithEvents Button_Close As System.Windows.Forms.Button
End Class
