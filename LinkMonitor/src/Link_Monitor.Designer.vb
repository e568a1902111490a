<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Link_Monitor
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel_Progress = New System.Windows.Forms.Panel()
        Me.Label_Total = New System.Windows.Forms.Label()
        Me.Label_Attempts = New System.Windows.Forms.Label()
        Me.block10 = New System.Windows.Forms.Button()
        Me.block9 = New System.Windows.Forms.Button()
        Me.block8 = New System.Windows.Forms.Button()
        Me.block7 = New System.Windows.Forms.Button()
        Me.block6 = New System.Windows.Forms.Button()
        Me.block5 = New System.Windows.Forms.Button()
        Me.block4 = New System.Windows.Forms.Button()
        Me.block3 = New System.Windows.Forms.Button()
        Me.block2 = New System.Windows.Forms.Button()
        Me.block1 = New System.Windows.Forms.Button()
        Me.Label_Progress = New System.Windows.Forms.Label()
        Me.TimerProgress = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_Progress.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Progress
        '
        Me.Panel_Progress.Controls.Add(Me.Label_Total)
        Me.Panel_Progress.Controls.Add(Me.Label_Attempts)
        Me.Panel_Progress.Controls.Add(Me.block10)
        Me.Panel_Progress.Controls.Add(Me.block9)
        Me.Panel_Progress.Controls.Add(Me.block8)
        Me.Panel_Progress.Controls.Add(Me.block7)
        Me.Panel_Progress.Controls.Add(Me.block6)
        Me.Panel_Progress.Controls.Add(Me.block5)
        Me.Panel_Progress.Controls.Add(Me.block4)
        Me.Panel_Progress.Controls.Add(Me.block3)
        Me.Panel_Progress.Controls.Add(Me.block2)
        Me.Panel_Progress.Controls.Add(Me.block1)
        Me.Panel_Progress.Controls.Add(Me.Label_Progress)
        Me.Panel_Progress.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Progress.Name = "Panel_Progress"
        Me.Panel_Progress.Size = New System.Drawing.Size(303, 61)
        Me.Panel_Progress.TabIndex = 255
        '
        'Label_Total
        '
        Me.Label_Total.AutoSize = True
        Me.Label_Total.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Total.Location = New System.Drawing.Point(278, 39)
        Me.Label_Total.Name = "Label_Total"
        Me.Label_Total.Size = New System.Drawing.Size(25, 14)
        Me.Label_Total.TabIndex = 264
        Me.Label_Total.Text = "/ 10"
        '
        'Label_Attempts
        '
        Me.Label_Attempts.AutoSize = True
        Me.Label_Attempts.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Attempts.Location = New System.Drawing.Point(268, 39)
        Me.Label_Attempts.Name = "Label_Attempts"
        Me.Label_Attempts.Size = New System.Drawing.Size(13, 14)
        Me.Label_Attempts.TabIndex = 265
        Me.Label_Attempts.Text = "5"
        '
        'block10
        '
        Me.block10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.block10.FlatAppearance.BorderSize = 0
        Me.block10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.block10.Location = New System.Drawing.Point(258, 11)
        Me.block10.Name = "block10"
        Me.block10.Size = New System.Drawing.Size(20, 20)
        Me.block10.TabIndex = 263
        Me.block10.UseVisualStyleBackColor = False
        Me.block10.Visible = False
        '
        'block9
        '
        Me.block9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.block9.FlatAppearance.BorderSize = 0
        Me.block9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.block9.Location = New System.Drawing.Point(232, 11)
        Me.block9.Name = "block9"
        Me.block9.Size = New System.Drawing.Size(20, 20)
        Me.block9.TabIndex = 262
        Me.block9.UseVisualStyleBackColor = False
        Me.block9.Visible = False
        '
        'block8
        '
        Me.block8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.block8.FlatAppearance.BorderSize = 0
        Me.block8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.block8.Location = New System.Drawing.Point(206, 11)
        Me.block8.Name = "block8"
        Me.block8.Size = New System.Drawing.Size(20, 20)
        Me.block8.TabIndex = 261
        Me.block8.UseVisualStyleBackColor = False
        Me.block8.Visible = False
        '
        'block7
        '
        Me.block7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.block7.FlatAppearance.BorderSize = 0
        Me.block7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.block7.Location = New System.Drawing.Point(180, 11)
        Me.block7.Name = "block7"
        Me.block7.Size = New System.Drawing.Size(20, 20)
        Me.block7.TabIndex = 260
        Me.block7.UseVisualStyleBackColor = False
        Me.block7.Visible = False
        '
        'block6
        '
        Me.block6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.block6.FlatAppearance.BorderSize = 0
        Me.block6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.block6.Location = New System.Drawing.Point(154, 11)
        Me.block6.Name = "block6"
        Me.block6.Size = New System.Drawing.Size(20, 20)
        Me.block6.TabIndex = 259
        Me.block6.UseVisualStyleBackColor = False
        Me.block6.Visible = False
        '
        'block5
        '
        Me.block5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.block5.FlatAppearance.BorderSize = 0
        Me.block5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.block5.Location = New System.Drawing.Point(128, 11)
        Me.block5.Name = "block5"
        Me.block5.Size = New System.Drawing.Size(20, 20)
        Me.block5.TabIndex = 258
        Me.block5.UseVisualStyleBackColor = False
        Me.block5.Visible = False
        '
        'block4
        '
        Me.block4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.block4.FlatAppearance.BorderSize = 0
        Me.block4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.block4.Location = New System.Drawing.Point(102, 11)
        Me.block4.Name = "block4"
        Me.block4.Size = New System.Drawing.Size(20, 20)
        Me.block4.TabIndex = 257
        Me.block4.UseVisualStyleBackColor = False
        Me.block4.Visible = False
        '
        'block3
        '
        Me.block3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.block3.FlatAppearance.BorderSize = 0
        Me.block3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.block3.Location = New System.Drawing.Point(76, 11)
        Me.block3.Name = "block3"
        Me.block3.Size = New System.Drawing.Size(20, 20)
        Me.block3.TabIndex = 256
        Me.block3.UseVisualStyleBackColor = False
        Me.block3.Visible = False
        '
        'block2
        '
        Me.block2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.block2.FlatAppearance.BorderSize = 0
        Me.block2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.block2.Location = New System.Drawing.Point(50, 11)
        Me.block2.Name = "block2"
        Me.block2.Size = New System.Drawing.Size(20, 20)
        Me.block2.TabIndex = 255
        Me.block2.UseVisualStyleBackColor = False
        Me.block2.Visible = False
        '
        'block1
        '
        Me.block1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.block1.FlatAppearance.BorderSize = 0
        Me.block1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.block1.Location = New System.Drawing.Point(24, 11)
        Me.block1.Name = "block1"
        Me.block1.Size = New System.Drawing.Size(20, 20)
        Me.block1.TabIndex = 254
        Me.block1.UseVisualStyleBackColor = False
        Me.block1.Visible = False
        '
        'Label_Progress
        '
        Me.Label_Progress.Location = New System.Drawing.Point(6, 39)
        Me.Label_Progress.Name = "Label_Progress"
        Me.Label_Progress.Size = New System.Drawing.Size(250, 16)
        Me.Label_Progress.TabIndex = 253
        Me.Label_Progress.Text = "Connection ..."
        '
        'TimerProgress
        '
        Me.TimerProgress.Enabled = True
        '
        'TimerUpdate
        '
        Me.TimerUpdate.Enabled = True
        Me.TimerUpdate.Interval = 500
        '
        'Link_Monitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(303, 61)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel_Progress)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Link_Monitor"
        Me.Opacity = 0R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Ixnelin Link ..."
        Me.TopMost = True
        Me.Panel_Progress.ResumeLayout(False)
        Me.Panel_Progress.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Progress As System.Windows.Forms.Panel
    Friend WithEvents Label_Attempts As System.Windows.Forms.Label
    Friend WithEvents Label_Total As System.Windows.Forms.Label
    Friend WithEvents block10 As System.Windows.Forms.Button
    Friend WithEvents block9 As System.Windows.Forms.Button
    Friend WithEvents block8 As System.Windows.Forms.Button
    Friend WithEvents block7 As System.Windows.Forms.Button
    Friend WithEvents block6 As System.Windows.Forms.Button
    Friend WithEvents block5 As System.Windows.Forms.Button
    Friend WithEvents block4 As System.Windows.Forms.Button
    Friend WithEvents block3 As System.Windows.Forms.Button
    Friend WithEvents block2 As System.Windows.Forms.Button
    Friend WithEvents block1 As System.Windows.Forms.Button
    Friend WithEvents Label_Progress As System.Windows.Forms.Label
    Friend WithEvents TimerProgress As System.Windows.Forms.Timer
    Friend WithEvents TimerUpdate As System.Windows.Forms.Timer

End Class
