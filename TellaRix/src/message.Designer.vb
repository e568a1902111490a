<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class message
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(message))
        Me.LabelTypeMessage = New System.Windows.Forms.Label
        Me.LabelConversation = New System.Windows.Forms.Label
        Me.ButtonSend = New System.Windows.Forms.Button
        Me.TimerMessages = New System.Windows.Forms.Timer(Me.components)
        Me.TextConversation = New System.Windows.Forms.TextBox
        Me.TextMessage = New System.Windows.Forms.RichTextBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'LabelTypeMessage
        '
        Me.LabelTypeMessage.AutoSize = True
        Me.LabelTypeMessage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTypeMessage.Location = New System.Drawing.Point(15, 37)
        Me.LabelTypeMessage.Name = "LabelTypeMessage"
        Me.LabelTypeMessage.Size = New System.Drawing.Size(349, 15)
        Me.LabelTypeMessage.TabIndex = 2
        Me.LabelTypeMessage.Text = "Type your message in the rectangle below and click on 'Send message'."
        '
        'LabelConversation
        '
        Me.LabelConversation.AutoSize = True
        Me.LabelConversation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelConversation.Location = New System.Drawing.Point(41, 215)
        Me.LabelConversation.Name = "LabelConversation"
        Me.LabelConversation.Size = New System.Drawing.Size(83, 15)
        Me.LabelConversation.TabIndex = 3
        Me.LabelConversation.Text = "Conversation ..."
        '
        'ButtonSend
        '
        Me.ButtonSend.AutoSize = True
        Me.ButtonSend.BackColor = System.Drawing.Color.White
        Me.ButtonSend.BackgroundImage = CType(resources.GetObject("ButtonSend.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonSend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSend.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.ButtonSend.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSend.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSend.ForeColor = System.Drawing.Color.White
        Me.ButtonSend.Location = New System.Drawing.Point(388, 1)
        Me.ButtonSend.Name = "ButtonSend"
        Me.ButtonSend.Size = New System.Drawing.Size(128, 30)
        Me.ButtonSend.TabIndex = 70
        Me.ButtonSend.Text = "&Send message"
        Me.ButtonSend.UseVisualStyleBackColor = False
        '
        'TimerMessages
        '
        Me.TimerMessages.Interval = 500
        '
        'TextConversation
        '
        Me.TextConversation.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextConversation.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextConversation.Location = New System.Drawing.Point(12, 235)
        Me.TextConversation.Multiline = True
        Me.TextConversation.Name = "TextConversation"
        Me.TextConversation.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextConversation.Size = New System.Drawing.Size(541, 160)
        Me.TextConversation.TabIndex = 1
        '
        'TextMessage
        '
        Me.TextMessage.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextMessage.Location = New System.Drawing.Point(12, 52)
        Me.TextMessage.Name = "TextMessage"
        Me.TextMessage.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.TextMessage.ShowSelectionMargin = True
        Me.TextMessage.Size = New System.Drawing.Size(541, 160)
        Me.TextMessage.TabIndex = 71
        Me.TextMessage.Text = ""
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 235)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(541, 160)
        Me.RichTextBox1.TabIndex = 72
        Me.RichTextBox1.Text = ""
        '
        'message
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(565, 412)
        Me.Controls.Add(Me.TextMessage)
        Me.Controls.Add(Me.ButtonSend)
        Me.Controls.Add(Me.LabelConversation)
        Me.Controls.Add(Me.LabelTypeMessage)
        Me.Controls.Add(Me.TextConversation)
        Me.Controls.Add(Me.RichTextBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "message"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Message Service"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelTypeMessage As System.Windows.Forms.Label
    Friend WithEvents LabelConversation As System.Windows.Forms.Label
    Friend WithEvents ButtonSend As System.Windows.Forms.Button
    Friend WithEvents TimerMessages As System.Windows.Forms.Timer
    Friend WithEvents TextConversation As System.Windows.Forms.TextBox
    Friend WithEvents TextMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox

End Class
