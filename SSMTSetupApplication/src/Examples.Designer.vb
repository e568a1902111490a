<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Examples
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Examples))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button_Close = New System.Windows.Forms.Button()
        Me.Button_Previous = New System.Windows.Forms.Button()
        Me.Button_Next = New System.Windows.Forms.Button()
        Me.Button_Shadow1 = New System.Windows.Forms.Button()
        Me.Button_Shadow2 = New System.Windows.Forms.Button()
        Me.Label_Description = New System.Windows.Forms.Label()
        Me.Label_SpecialCase = New System.Windows.Forms.Label()
        Me.Button_Shadow3 = New System.Windows.Forms.Button()
        Me.Button_Picture = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox1.Controls.Add(Me.Button_Close)
        Me.GroupBox1.Controls.Add(Me.Button_Previous)
        Me.GroupBox1.Controls.Add(Me.Button_Next)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Georgia", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox1.Location = New System.Drawing.Point(51, 385)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(238, 72)
        Me.GroupBox1.TabIndex = 117
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Précédent/Suivant"
        '
        'Button_Close
        '
        Me.Button_Close.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Close.Location = New System.Drawing.Point(133, 20)
        Me.Button_Close.Name = "Button_Close"
        Me.Button_Close.Size = New System.Drawing.Size(89, 35)
        Me.Button_Close.TabIndex = 121
        Me.Button_Close.Text = "Fermer"
        Me.Button_Close.UseVisualStyleBackColor = False
        '
        'Button_Previous
        '
        Me.Button_Previous.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Previous.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Previous.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Previous.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Previous.Image = My.Resources.Resources.Left
        Me.Button_Previous.Location = New System.Drawing.Point(19, 20)
        Me.Button_Previous.Name = "Button_Previous"
        Me.Button_Previous.Size = New System.Drawing.Size(40, 35)
        Me.Button_Previous.TabIndex = 120
        Me.Button_Previous.UseVisualStyleBackColor = False
        Me.Button_Previous.Visible = False
        '
        'Button_Next
        '
        Me.Button_Next.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button_Next.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Next.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Next.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Next.Image = My.Resources.Resources.Right
        Me.Button_Next.Location = New System.Drawing.Point(78, 20)
        Me.Button_Next.Name = "Button_Next"
        Me.Button_Next.Size = New System.Drawing.Size(40, 35)
        Me.Button_Next.TabIndex = 119
        Me.Button_Next.UseVisualStyleBackColor = False
        '
        'Button_Shadow1
        '
        Me.Button_Shadow1.BackColor = System.Drawing.Color.Black
        Me.Button_Shadow1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_Shadow1.FlatAppearance.BorderSize = 0
        Me.Button_Shadow1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Shadow1.Location = New System.Drawing.Point(56, 391)
        Me.Button_Shadow1.Name = "Button_Shadow1"
        Me.Button_Shadow1.Size = New System.Drawing.Size(238, 72)
        Me.Button_Shadow1.TabIndex = 119
        Me.Button_Shadow1.UseVisualStyleBackColor = False
        '
        'Button_Shadow2
        '
        Me.Button_Shadow2.BackColor = System.Drawing.Color.Black
        Me.Button_Shadow2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_Shadow2.FlatAppearance.BorderSize = 0
        Me.Button_Shadow2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Shadow2.Location = New System.Drawing.Point(386, 149)
        Me.Button_Shadow2.Name = "Button_Shadow2"
        Me.Button_Shadow2.Size = New System.Drawing.Size(199, 38)
        Me.Button_Shadow2.TabIndex = 120
        Me.Button_Shadow2.UseVisualStyleBackColor = False
        '
        'Label_Description
        '
        Me.Label_Description.AutoSize = True
        Me.Label_Description.BackColor = System.Drawing.Color.White
        Me.Label_Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Description.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Description.Location = New System.Drawing.Point(381, 144)
        Me.Label_Description.Name = "Label_Description"
        Me.Label_Description.Size = New System.Drawing.Size(199, 38)
        Me.Label_Description.TabIndex = 121
        Me.Label_Description.Text = "Carte son : ATI HD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Périphérique : Mixage stéréo"
        Me.Label_Description.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_SpecialCase
        '
        Me.Label_SpecialCase.AutoSize = True
        Me.Label_SpecialCase.BackColor = System.Drawing.Color.White
        Me.Label_SpecialCase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_SpecialCase.Font = New System.Drawing.Font("Georgia", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SpecialCase.Location = New System.Drawing.Point(384, 218)
        Me.Label_SpecialCase.MaximumSize = New System.Drawing.Size(199, 10000)
        Me.Label_SpecialCase.Name = "Label_SpecialCase"
        Me.Label_SpecialCase.Size = New System.Drawing.Size(196, 146)
        Me.Label_SpecialCase.TabIndex = 123
        Me.Label_SpecialCase.Text = "Cas particulier : seul le contrôle 'Contrôle d'enregistrement' est disponible dan" & _
            "s les contrôles Windows. Ce contrôle fonctionne comme un mixage stéréo donc il e" & _
            "st utilisable dans Ixnelin'."
        Me.Label_SpecialCase.Visible = False
        '
        'Button_Shadow3
        '
        Me.Button_Shadow3.BackColor = System.Drawing.Color.Black
        Me.Button_Shadow3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_Shadow3.FlatAppearance.BorderSize = 0
        Me.Button_Shadow3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Shadow3.Location = New System.Drawing.Point(389, 224)
        Me.Button_Shadow3.Name = "Button_Shadow3"
        Me.Button_Shadow3.Size = New System.Drawing.Size(196, 146)
        Me.Button_Shadow3.TabIndex = 124
        Me.Button_Shadow3.UseVisualStyleBackColor = False
        Me.Button_Shadow3.Visible = False
        '
        'Button_Picture
        '
        Me.Button_Picture.BackgroundImage = My.Resources.Resources.ATI_Mic1
        Me.Button_Picture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Picture.FlatAppearance.BorderSize = 0
        Me.Button_Picture.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Picture.Location = New System.Drawing.Point(0, 0)
        Me.Button_Picture.Name = "Button_Picture"
        Me.Button_Picture.Size = New System.Drawing.Size(676, 507)
        Me.Button_Picture.TabIndex = 116
        Me.Button_Picture.UseVisualStyleBackColor = True
        '
        'Examples
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(676, 506)
        Me.Controls.Add(Me.Label_SpecialCase)
        Me.Controls.Add(Me.Button_Shadow3)
        Me.Controls.Add(Me.Label_Description)
        Me.Controls.Add(Me.Button_Shadow2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button_Shadow1)
        Me.Controls.Add(Me.Button_Picture)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Examples"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Exemples"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_Picture As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Next As System.Windows.Forms.Button
    Friend WithEvents Button_Previous As System.Windows.Forms.Button
    Friend WithEvents Button_Shadow1 As System.Windows.Forms.Button
    Friend WithEvents Button_Shadow2 As System.Windows.Forms.Button
    Friend WithEvents Label_Description As System.Windows.Forms.Label
    Friend WithEvents Label_SpecialCase As System.Windows.Forms.Label
    Friend WithEvents Button_Shadow3 As System.Windows.Forms.Button
    Friend WithEvents Button_Close As System.Windows.Forms.Button
End Class
