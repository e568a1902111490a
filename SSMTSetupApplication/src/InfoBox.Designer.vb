<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InfoBox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InfoBox))
        Me.Label_VELRENIA_Presentation = New System.Windows.Forms.Label()
        Me.Button_OK = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.Label_Speex_Link = New System.Windows.Forms.Label()
        Me.Label_CallButler_Link = New System.Windows.Forms.Label()
        Me.Label_AutoIt_License = New System.Windows.Forms.Label()
        Me.Label_AutoIt_Link = New System.Windows.Forms.Label()
        Me.Label_Under_Lesser_GNU = New System.Windows.Forms.Label()
        Me.Label_UVNC_Link = New System.Windows.Forms.Label()
        Me.Label_WinApi_Link = New System.Windows.Forms.Label()
        Me.Label_Under_GNU = New System.Windows.Forms.Label()
        Me.Label_Acknowledgements = New System.Windows.Forms.Label()
        Me.Label_NAudio = New System.Windows.Forms.Label()
        Me.Label_MSPublic = New System.Windows.Forms.Label()
        Me.Label_UnderBSD = New System.Windows.Forms.Label()
        Me.TextBox_BSD = New System.Windows.Forms.TextBox()
        Me.TextBox_MSPublic = New System.Windows.Forms.TextBox()
        Me.TextBox_GNU = New System.Windows.Forms.TextBox()
        Me.TextBox_Lesser_GNU = New System.Windows.Forms.TextBox()
        Me.TextBox_Blurb = New System.Windows.Forms.TextBox()
        Me.TextBox_Acknowledgements = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label_VELRENIA_Presentation
        '
        Me.Label_VELRENIA_Presentation.AutoSize = True
        Me.Label_VELRENIA_Presentation.Location = New System.Drawing.Point(15, 9)
        Me.Label_VELRENIA_Presentation.MaximumSize = New System.Drawing.Size(380, 400)
        Me.Label_VELRENIA_Presentation.Name = "Label_VELRENIA_Presentation"
        Me.Label_VELRENIA_Presentation.Size = New System.Drawing.Size(379, 65)
        Me.Label_VELRENIA_Presentation.TabIndex = 4
        Me.Label_VELRENIA_Presentation.Text = resources.GetString("Label_VELRENIA_Presentation.Text")
        '
        'Button_OK
        '
        Me.Button_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_OK.Location = New System.Drawing.Point(163, 381)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(75, 23)
        Me.Button_OK.TabIndex = 3
        Me.Button_OK.Text = "&OK"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.AutoSize = True
        Me.ButtonClose.Location = New System.Drawing.Point(150, 12)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(100, 23)
        Me.ButtonClose.TabIndex = 12
        Me.ButtonClose.Text = "&Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        Me.ButtonClose.Visible = False
        '
        'Label_Speex_Link
        '
        Me.Label_Speex_Link.AutoSize = True
        Me.Label_Speex_Link.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Speex_Link.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label_Speex_Link.Location = New System.Drawing.Point(122, 205)
        Me.Label_Speex_Link.Name = "Label_Speex_Link"
        Me.Label_Speex_Link.Size = New System.Drawing.Size(117, 13)
        Me.Label_Speex_Link.TabIndex = 28
        Me.Label_Speex_Link.Text = "http://opus-codec.org/"
        '
        'Label_CallButler_Link
        '
        Me.Label_CallButler_Link.AutoSize = True
        Me.Label_CallButler_Link.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_CallButler_Link.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label_CallButler_Link.Location = New System.Drawing.Point(122, 180)
        Me.Label_CallButler_Link.Name = "Label_CallButler_Link"
        Me.Label_CallButler_Link.Size = New System.Drawing.Size(212, 13)
        Me.Label_CallButler_Link.TabIndex = 27
        Me.Label_CallButler_Link.Text = "https://archive.codeplex.com/?p=callbutler"
        '
        'Label_AutoIt_License
        '
        Me.Label_AutoIt_License.AutoSize = True
        Me.Label_AutoIt_License.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_AutoIt_License.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label_AutoIt_License.Location = New System.Drawing.Point(122, 305)
        Me.Label_AutoIt_License.Name = "Label_AutoIt_License"
        Me.Label_AutoIt_License.Size = New System.Drawing.Size(267, 13)
        Me.Label_AutoIt_License.TabIndex = 26
        Me.Label_AutoIt_License.Text = "https://www.autoitscript.com/autoit3/docs/license.htm"
        '
        'Label_AutoIt_Link
        '
        Me.Label_AutoIt_Link.AutoSize = True
        Me.Label_AutoIt_Link.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_AutoIt_Link.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label_AutoIt_Link.Location = New System.Drawing.Point(122, 287)
        Me.Label_AutoIt_Link.Name = "Label_AutoIt_Link"
        Me.Label_AutoIt_Link.Size = New System.Drawing.Size(201, 13)
        Me.Label_AutoIt_Link.TabIndex = 25
        Me.Label_AutoIt_Link.Text = "https://www.autoitscript.com/site/autoit/"
        '
        'Label_Under_Lesser_GNU
        '
        Me.Label_Under_Lesser_GNU.AutoSize = True
        Me.Label_Under_Lesser_GNU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Under_Lesser_GNU.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label_Under_Lesser_GNU.Location = New System.Drawing.Point(122, 158)
        Me.Label_Under_Lesser_GNU.Name = "Label_Under_Lesser_GNU"
        Me.Label_Under_Lesser_GNU.Size = New System.Drawing.Size(137, 13)
        Me.Label_Under_Lesser_GNU.TabIndex = 23
        Me.Label_Under_Lesser_GNU.Text = "Under Lesser GNU License"
        '
        'Label_UVNC_Link
        '
        Me.Label_UVNC_Link.AutoSize = True
        Me.Label_UVNC_Link.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_UVNC_Link.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label_UVNC_Link.Location = New System.Drawing.Point(122, 246)
        Me.Label_UVNC_Link.Name = "Label_UVNC_Link"
        Me.Label_UVNC_Link.Size = New System.Drawing.Size(117, 13)
        Me.Label_UVNC_Link.TabIndex = 22
        Me.Label_UVNC_Link.Text = "http://www.uvnc.com/"
        '
        'Label_WinApi_Link
        '
        Me.Label_WinApi_Link.AutoSize = True
        Me.Label_WinApi_Link.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_WinApi_Link.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label_WinApi_Link.Location = New System.Drawing.Point(122, 143)
        Me.Label_WinApi_Link.Name = "Label_WinApi_Link"
        Me.Label_WinApi_Link.Size = New System.Drawing.Size(158, 13)
        Me.Label_WinApi_Link.TabIndex = 21
        Me.Label_WinApi_Link.Text = "http://mwinapi.sourceforge.net/"
        '
        'Label_Under_GNU
        '
        Me.Label_Under_GNU.AutoSize = True
        Me.Label_Under_GNU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_Under_GNU.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label_Under_GNU.Location = New System.Drawing.Point(122, 261)
        Me.Label_Under_GNU.Name = "Label_Under_GNU"
        Me.Label_Under_GNU.Size = New System.Drawing.Size(103, 13)
        Me.Label_Under_GNU.TabIndex = 24
        Me.Label_Under_GNU.Text = "Under GNU License"
        '
        'Label_Acknowledgements
        '
        Me.Label_Acknowledgements.Location = New System.Drawing.Point(15, 77)
        Me.Label_Acknowledgements.Name = "Label_Acknowledgements"
        Me.Label_Acknowledgements.Size = New System.Drawing.Size(369, 301)
        Me.Label_Acknowledgements.TabIndex = 20
        Me.Label_Acknowledgements.Text = resources.GetString("Label_Acknowledgements.Text")
        '
        'Label_NAudio
        '
        Me.Label_NAudio.AutoSize = True
        Me.Label_NAudio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_NAudio.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label_NAudio.Location = New System.Drawing.Point(122, 329)
        Me.Label_NAudio.Name = "Label_NAudio"
        Me.Label_NAudio.Size = New System.Drawing.Size(202, 13)
        Me.Label_NAudio.TabIndex = 30
        Me.Label_NAudio.Text = "https://archive.codeplex.com/?p=naudio"
        '
        'Label_MSPublic
        '
        Me.Label_MSPublic.AutoSize = True
        Me.Label_MSPublic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_MSPublic.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label_MSPublic.Location = New System.Drawing.Point(122, 348)
        Me.Label_MSPublic.Name = "Label_MSPublic"
        Me.Label_MSPublic.Size = New System.Drawing.Size(154, 13)
        Me.Label_MSPublic.TabIndex = 31
        Me.Label_MSPublic.Text = "Under Microsoft Public License"
        '
        'Label_UnderBSD
        '
        Me.Label_UnderBSD.AutoSize = True
        Me.Label_UnderBSD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_UnderBSD.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label_UnderBSD.Location = New System.Drawing.Point(122, 224)
        Me.Label_UnderBSD.Name = "Label_UnderBSD"
        Me.Label_UnderBSD.Size = New System.Drawing.Size(101, 13)
        Me.Label_UnderBSD.TabIndex = 32
        Me.Label_UnderBSD.Text = "Under BSD License"
        '
        'TextBox_BSD
        '
        Me.TextBox_BSD.Location = New System.Drawing.Point(13, 40)
        Me.TextBox_BSD.Multiline = True
        Me.TextBox_BSD.Name = "TextBox_BSD"
        Me.TextBox_BSD.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_BSD.Size = New System.Drawing.Size(374, 335)
        Me.TextBox_BSD.TabIndex = 35
        Me.TextBox_BSD.Text = resources.GetString("TextBox_BSD.Text")
        Me.TextBox_BSD.Visible = False
        '
        'TextBox_MSPublic
        '
        Me.TextBox_MSPublic.Location = New System.Drawing.Point(13, 40)
        Me.TextBox_MSPublic.Multiline = True
        Me.TextBox_MSPublic.Name = "TextBox_MSPublic"
        Me.TextBox_MSPublic.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_MSPublic.Size = New System.Drawing.Size(374, 335)
        Me.TextBox_MSPublic.TabIndex = 36
        Me.TextBox_MSPublic.Text = resources.GetString("TextBox_MSPublic.Text")
        Me.TextBox_MSPublic.Visible = False
        '
        'TextBox_GNU
        '
        Me.TextBox_GNU.Location = New System.Drawing.Point(13, 40)
        Me.TextBox_GNU.Multiline = True
        Me.TextBox_GNU.Name = "TextBox_GNU"
        Me.TextBox_GNU.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_GNU.Size = New System.Drawing.Size(374, 335)
        Me.TextBox_GNU.TabIndex = 37
        Me.TextBox_GNU.Text = resources.GetString("TextBox_GNU.Text")
        Me.TextBox_GNU.Visible = False
        '
        'TextBox_Lesser_GNU
        '
        Me.TextBox_Lesser_GNU.Location = New System.Drawing.Point(13, 40)
        Me.TextBox_Lesser_GNU.Multiline = True
        Me.TextBox_Lesser_GNU.Name = "TextBox_Lesser_GNU"
        Me.TextBox_Lesser_GNU.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Lesser_GNU.Size = New System.Drawing.Size(374, 335)
        Me.TextBox_Lesser_GNU.TabIndex = 38
        Me.TextBox_Lesser_GNU.Text = resources.GetString("TextBox_Lesser_GNU.Text")
        Me.TextBox_Lesser_GNU.Visible = False
        '
        'TextBox_Blurb
        '
        Me.TextBox_Blurb.Location = New System.Drawing.Point(150, 197)
        Me.TextBox_Blurb.Multiline = True
        Me.TextBox_Blurb.Name = "TextBox_Blurb"
        Me.TextBox_Blurb.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Blurb.TabIndex = 41
        Me.TextBox_Blurb.Text = resources.GetString("TextBox_Blurb.Text")
        Me.TextBox_Blurb.Visible = False
        '
        'TextBox_Acknowledgements
        '
        Me.TextBox_Acknowledgements.Location = New System.Drawing.Point(158, 205)
        Me.TextBox_Acknowledgements.Multiline = True
        Me.TextBox_Acknowledgements.Name = "TextBox_Acknowledgements"
        Me.TextBox_Acknowledgements.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Acknowledgements.TabIndex = 42
        Me.TextBox_Acknowledgements.Text = resources.GetString("TextBox_Acknowledgements.Text")
        Me.TextBox_Acknowledgements.Visible = False
        '
        'InfoBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(401, 414)
        Me.Controls.Add(Me.TextBox_Lesser_GNU)
        Me.Controls.Add(Me.TextBox_GNU)
        Me.Controls.Add(Me.TextBox_MSPublic)
        Me.Controls.Add(Me.TextBox_BSD)
        Me.Controls.Add(Me.Label_UnderBSD)
        Me.Controls.Add(Me.Label_MSPublic)
        Me.Controls.Add(Me.Label_NAudio)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.Label_Speex_Link)
        Me.Controls.Add(Me.Label_CallButler_Link)
        Me.Controls.Add(Me.Label_AutoIt_License)
        Me.Controls.Add(Me.Label_AutoIt_Link)
        Me.Controls.Add(Me.Label_Under_Lesser_GNU)
        Me.Controls.Add(Me.Label_UVNC_Link)
        Me.Controls.Add(Me.Label_WinApi_Link)
        Me.Controls.Add(Me.Label_Under_GNU)
        Me.Controls.Add(Me.Label_Acknowledgements)
        Me.Controls.Add(Me.Button_OK)
        Me.Controls.Add(Me.Label_VELRENIA_Presentation)
        Me.Controls.Add(Me.TextBox_Blurb)
        Me.Controls.Add(Me.TextBox_Acknowledgements)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InfoBox"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Student-Screen-Monitor Copyright © 2019 Ixnelin"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_VELRENIA_Presentation As System.Windows.Forms.Label
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As Button
    Friend WithEvents Label_Speex_Link As Label
    Friend WithEvents Label_CallButler_Link As Label
    Friend WithEvents Label_AutoIt_License As Label
    Friend WithEvents Label_AutoIt_Link As Label
    Friend WithEvents Label_Under_Lesser_GNU As Label
    Friend WithEvents Label_UVNC_Link As Label
    Friend WithEvents Label_WinApi_Link As Label
    Friend WithEvents Label_Under_GNU As Label
    Friend WithEvents Label_Acknowledgements As Label
    Friend WithEvents Label_NAudio As Label
    Friend WithEvents Label_MSPublic As Label
    Friend WithEvents Label_UnderBSD As Label
    Friend WithEvents TextBox_BSD As TextBox
    Friend WithEvents TextBox_MSPublic As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_GNU As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Lesser_GNU As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Blurb As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Acknowledgements As System.Windows.Forms.TextBox
End Class
