<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Volume_Controls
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
        Me.Label_Speaker = New System.Windows.Forms.Label()
        Me.TrackBar_Speaker = New System.Windows.Forms.TrackBar()
        Me.Label_Microphone = New System.Windows.Forms.Label()
        Me.TrackBar_Microphone = New System.Windows.Forms.TrackBar()
        Me.Button_SoundWindow = New System.Windows.Forms.Button()
        Me.Timer_VolWindow = New System.Windows.Forms.Timer(Me.components)
        Me.WaveIn = New AxVCProX.AxvcproWaveInDeviceX()
        CType(Me.TrackBar_Speaker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Microphone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WaveIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_Speaker
        '
        Me.Label_Speaker.AutoSize = True
        Me.Label_Speaker.Location = New System.Drawing.Point(12, 9)
        Me.Label_Speaker.Name = "Label_Speaker"
        Me.Label_Speaker.Size = New System.Drawing.Size(42, 13)
        Me.Label_Speaker.TabIndex = 0
        Me.Label_Speaker.Text = "Volume"
        '
        'TrackBar_Speaker
        '
        Me.TrackBar_Speaker.Location = New System.Drawing.Point(12, 25)
        Me.TrackBar_Speaker.Maximum = 100
        Me.TrackBar_Speaker.Name = "TrackBar_Speaker"
        Me.TrackBar_Speaker.Size = New System.Drawing.Size(236, 45)
        Me.TrackBar_Speaker.TabIndex = 1
        Me.TrackBar_Speaker.TickFrequency = 10
        '
        'Label_Microphone
        '
        Me.Label_Microphone.AutoSize = True
        Me.Label_Microphone.Location = New System.Drawing.Point(12, 73)
        Me.Label_Microphone.Name = "Label_Microphone"
        Me.Label_Microphone.Size = New System.Drawing.Size(63, 13)
        Me.Label_Microphone.TabIndex = 2
        Me.Label_Microphone.Text = "Microphone"
        '
        'TrackBar_Microphone
        '
        Me.TrackBar_Microphone.Location = New System.Drawing.Point(12, 89)
        Me.TrackBar_Microphone.Maximum = 100
        Me.TrackBar_Microphone.Name = "TrackBar_Microphone"
        Me.TrackBar_Microphone.Size = New System.Drawing.Size(236, 45)
        Me.TrackBar_Microphone.TabIndex = 3
        Me.TrackBar_Microphone.TickFrequency = 10
        '
        'Button_SoundWindow
        '
        Me.Button_SoundWindow.AutoSize = True
        Me.Button_SoundWindow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SoundWindow.Location = New System.Drawing.Point(12, 140)
        Me.Button_SoundWindow.Name = "Button_SoundWindow"
        Me.Button_SoundWindow.Size = New System.Drawing.Size(236, 23)
        Me.Button_SoundWindow.TabIndex = 4
        Me.Button_SoundWindow.UseVisualStyleBackColor = True
        '
        'Timer_VolWindow
        '
        Me.Timer_VolWindow.Interval = 500
        '
        'WaveIn
        '
        Me.WaveIn.Enabled = True
        Me.WaveIn.Location = New System.Drawing.Point(12, 170)
        Me.WaveIn.Name = "WaveIn"
        Me.WaveIn.Size = New System.Drawing.Size(213, 33)
        Me.WaveIn.TabIndex = 5
        Me.WaveIn.Visible = False
        '
        'Volume_Controls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 175)
        Me.Controls.Add(Me.WaveIn)
        Me.Controls.Add(Me.Button_SoundWindow)
        Me.Controls.Add(Me.TrackBar_Microphone)
        Me.Controls.Add(Me.Label_Microphone)
        Me.Controls.Add(Me.TrackBar_Speaker)
        Me.Controls.Add(Me.Label_Speaker)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Volume_Controls"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Volume Controls"
        Me.TopMost = True
        CType(Me.TrackBar_Speaker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Microphone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WaveIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Speaker As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Speaker As System.Windows.Forms.TrackBar
    Friend WithEvents Label_Microphone As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Microphone As System.Windows.Forms.TrackBar
    Friend WithEvents Button_SoundWindow As System.Windows.Forms.Button
    Friend WithEvents Timer_VolWindow As System.Windows.Forms.Timer
    Public WithEvents WaveIn As AxVCProX.AxvcproWaveInDeviceX
End Class
