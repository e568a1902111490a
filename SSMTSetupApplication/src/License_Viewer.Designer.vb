<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class License_Viewer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(License_Viewer))
        Me.TextBox_LicenseTexts = New System.Windows.Forms.TextBox
        Me.Panel_License = New System.Windows.Forms.Panel
        Me.Button_EN_FR = New System.Windows.Forms.Button
        Me.Button_Refuse = New System.Windows.Forms.Button
        Me.Button_Agree = New System.Windows.Forms.Button
        Me.TextBox_License = New System.Windows.Forms.TextBox
        Me.Panel_License.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox_LicenseTexts
        '
        Me.TextBox_LicenseTexts.Location = New System.Drawing.Point(0, 0)
        Me.TextBox_LicenseTexts.Multiline = True
        Me.TextBox_LicenseTexts.Name = "TextBox_LicenseTexts"
        Me.TextBox_LicenseTexts.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_LicenseTexts.TabIndex = 214
        Me.TextBox_LicenseTexts.Text = resources.GetString("TextBox_LicenseTexts.Text")
        Me.TextBox_LicenseTexts.Visible = False
        '
        'Panel_License
        '
        Me.Panel_License.BackColor = System.Drawing.Color.White
        Me.Panel_License.Controls.Add(Me.Button_EN_FR)
        Me.Panel_License.Controls.Add(Me.Button_Refuse)
        Me.Panel_License.Controls.Add(Me.Button_Agree)
        Me.Panel_License.Controls.Add(Me.TextBox_License)
        Me.Panel_License.Location = New System.Drawing.Point(0, 0)
        Me.Panel_License.Name = "Panel_License"
        Me.Panel_License.Size = New System.Drawing.Size(600, 600)
        Me.Panel_License.TabIndex = 213
        Me.Panel_License.Visible = False
        '
        'Button_EN_FR
        '
        Me.Button_EN_FR.AutoSize = True
        Me.Button_EN_FR.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_EN_FR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_EN_FR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_EN_FR.Location = New System.Drawing.Point(368, 524)
        Me.Button_EN_FR.Name = "Button_EN_FR"
        Me.Button_EN_FR.Size = New System.Drawing.Size(204, 30)
        Me.Button_EN_FR.TabIndex = 211
        Me.Button_EN_FR.Text = "Voir document en français"
        Me.Button_EN_FR.UseVisualStyleBackColor = True
        '
        'Button_Refuse
        '
        Me.Button_Refuse.AutoSize = True
        Me.Button_Refuse.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_Refuse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Refuse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Refuse.Location = New System.Drawing.Point(175, 524)
        Me.Button_Refuse.Name = "Button_Refuse"
        Me.Button_Refuse.Size = New System.Drawing.Size(118, 30)
        Me.Button_Refuse.TabIndex = 210
        Me.Button_Refuse.Text = "I do not agree"
        Me.Button_Refuse.UseVisualStyleBackColor = True
        '
        'Button_Agree
        '
        Me.Button_Agree.AutoSize = True
        Me.Button_Agree.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_Agree.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Agree.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Agree.Location = New System.Drawing.Point(12, 524)
        Me.Button_Agree.Name = "Button_Agree"
        Me.Button_Agree.Size = New System.Drawing.Size(69, 30)
        Me.Button_Agree.TabIndex = 209
        Me.Button_Agree.Text = "I agree"
        Me.Button_Agree.UseVisualStyleBackColor = True
        '
        'TextBox_License
        '
        Me.TextBox_License.BackColor = System.Drawing.Color.White
        Me.TextBox_License.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_License.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox_License.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_License.Location = New System.Drawing.Point(10, 2)
        Me.TextBox_License.Multiline = True
        Me.TextBox_License.Name = "TextBox_License"
        Me.TextBox_License.ReadOnly = True
        Me.TextBox_License.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_License.Size = New System.Drawing.Size(580, 500)
        Me.TextBox_License.TabIndex = 207
        Me.TextBox_License.TabStop = False
        Me.TextBox_License.Text = resources.GetString("TextBox_License.Text")
        '
        'License_Viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(590, 572)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBox_LicenseTexts)
        Me.Controls.Add(Me.Panel_License)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "License_Viewer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixnelin"
        Me.Panel_License.ResumeLayout(False)
        Me.Panel_License.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_LicenseTexts As System.Windows.Forms.TextBox
    Friend WithEvents Panel_License As System.Windows.Forms.Panel
    Friend WithEvents Button_EN_FR As System.Windows.Forms.Button
    Friend WithEvents Button_Refuse As System.Windows.Forms.Button
    Friend WithEvents Button_Agree As System.Windows.Forms.Button
    Friend WithEvents TextBox_License As System.Windows.Forms.TextBox
End Class
