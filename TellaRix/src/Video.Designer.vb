<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Video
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
        Me.ButtonVideoOff = New System.Windows.Forms.Button()
        Me.ButtonVideo = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ButtonVideoOff
        '
        Me.ButtonVideoOff.BackgroundImage = My.Resources.Resources.No_UVNC
        Me.ButtonVideoOff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonVideoOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonVideoOff.FlatAppearance.BorderSize = 0
        Me.ButtonVideoOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVideoOff.Location = New System.Drawing.Point(0, 0)
        Me.ButtonVideoOff.Name = "ButtonVideoOff"
        Me.ButtonVideoOff.Size = New System.Drawing.Size(80, 60)
        Me.ButtonVideoOff.TabIndex = 1
        Me.ButtonVideoOff.UseVisualStyleBackColor = True
        Me.ButtonVideoOff.Visible = False
        '
        'ButtonVideo
        '
        Me.ButtonVideo.BackgroundImage = My.Resources.Resources.UVNC
        Me.ButtonVideo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonVideo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonVideo.FlatAppearance.BorderSize = 0
        Me.ButtonVideo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVideo.Location = New System.Drawing.Point(0, 0)
        Me.ButtonVideo.Name = "ButtonVideo"
        Me.ButtonVideo.Size = New System.Drawing.Size(80, 60)
        Me.ButtonVideo.TabIndex = 0
        Me.ButtonVideo.UseVisualStyleBackColor = True
        '
        'Video
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(80, 60)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonVideoOff)
        Me.Controls.Add(Me.ButtonVideo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Video"
        Me.Opacity = 0.0R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Video"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonVideoOff As System.Windows.Forms.Button
    Friend WithEvents ButtonVideo As System.Windows.Forms.Button
End Class
