''' <summary>
''' A chat window that exchanges text with one computer through RTF files kept in that computer's
''' folder under Module1.SSMrep. A timer polls for msgin.rtf, reads its plain text, appends it to
''' the conversation under Module1.UserName, and then deletes the file. SendMessage writes the typed
''' text to msgout.rtf and appends it under the GetText(83) label. Load removes any stale msgin.rtf
''' before it starts the timer, and closing passes "msgover" to InstructionFile and then stops the
''' timer.
''' </summary>
Public Class message

    ''' <summary>
    ''' Set after a send through the Enter key, so the input box is emptied on the next timer tick,
    ''' once the current key event has finished.
    ''' </summary>
    Dim ClearText As Boolean
    Dim Counter As Integer

    ' Send message textbox will get focused if user clicks on conversation textbox
    Private Sub TextConversation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextConversation.GotFocus
        TextMessage.Focus()
    End Sub

    ' Reads message file created by student 
    Private Sub Timermessages_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMessages.Tick

        ' Clears Text ( last char. hitted by user) before sending
        If ClearText = True Then
            ClearText = False
            TextMessage.Text = Nothing
        End If

        ' Reads File
        If System.IO.File.Exists(Module1.SSMrep & Module1.ComputerName & "\msgin.rtf") Then
            Try
                ' Loading through RichTextBox1 and then reading .Text drops the RTF formatting, so
                ' only plain text reaches the conversation.
                RichTextBox1.LoadFile(Module1.SSMrep & Module1.ComputerName & "\msgin.rtf")
                Dim NewMessage As String = RichTextBox1.Text 'File to read
                Dim DialogText As String
                Dim DP As String
                ' French typography puts a space before the colon, so a line reads "Name : hi"
                ' instead of "Name: hi".
                If Module1.DefaultLanguage = "FRANÇAIS" Then DP = " : " Else DP = ": "
                DialogText = TextConversation.Text

                ' Adds messages to conversation Textbox
                If DialogText = Nothing Then
                    TextConversation.Text = Module1.UserName & DP & NewMessage.Trim()
                Else
                    TextConversation.Text = DialogText & vbCrLf & Module1.UserName & DP & NewMessage.Trim()
                End If
                Sleep(100)
                ' DeleteFile only returns once the file is gone. If any earlier step throws, the
                ' file is left in place and the next tick tries again.
                DeleteFile("msgin.rtf")
            Catch ex As Exception
            End Try
        End If

    End Sub

    ' Sending message
    Private Sub ButtonSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSend.Click
        SendMessage()
    End Sub

    ' Close File
    Private Sub message_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' This runs before the timer is stopped, while the folder paths are still in use.
        InstructionFile("msgover", SSMrep)
        TimerMessages.Enabled = False
    End Sub

    ' Set language
    Private Sub message_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = GetText(74)
        ButtonSend.Text = GetText(64)
        LabelTypeMessage.Text = GetText(63)
        LabelConversation.Text = GetText(65)

        ' Clearing a leftover file here keeps a message from an earlier session out of the new
        ' conversation.
        If System.IO.File.Exists(Module1.SSMrep & Module1.ComputerName & "\msgin.rtf") Then
            System.IO.File.Delete(Module1.SSMrep & Module1.ComputerName & "\msgin.rtf")
        End If

        TimerMessages.Enabled = True
    End Sub
    Private Sub message_Paint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Paint
        TextMessage.Focus()
    End Sub
    ''' <summary>
    ''' Tries to delete the named file in this computer's folder every 2 ms until it no longer
    ''' exists, and blocks the form's thread until it is gone.
    ''' </summary>
    Private Sub DeleteFile(ByVal FileName As String)

        Dim result As Boolean = False
        While result = False
            Try
                System.IO.File.Delete(Module1.SSMrep & Module1.ComputerName & "\" & FileName)
            Catch ex As Exception
            End Try
            If System.IO.File.Exists(Module1.SSMrep & Module1.ComputerName & "\" & FileName) = True Then
                result = False
                Sleep(2)
            Else
                result = True
            End If
        End While

    End Sub

    Private Sub TextMessage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextMessage.KeyDown
        ' With an empty box, Enter behaves as a plain key and no prompt appears.
        If Me.TextMessage.Text = Nothing Then Exit Sub
        Dim Title, Send, Paragraph, Response As String

        If DefaultLanguage = "FRANÇAIS" Then
            Send = "Envoyer"
            Title = "Envoyer ce message ou commencer un nouveau paragraphe" & ChrW(160) & "?"
            Paragraph = "paragraphe"
        ElseIf DefaultLanguage = "ITALIANO" Then
            Send = "Invia"
            Title = "Invia questo messaggio o inizia un nuovo paragrafo?"
            Paragraph = "paragrafo"
        ElseIf DefaultLanguage = "ESPAÑOL" Then
            Send = "Enviar"
            Title = "Envíar este mensaje o comenzar un nuevo párrafo?"
            Paragraph = "párrafo"
        ElseIf DefaultLanguage = "DEUTSCH" Then
            Send = "Senden"
            Title = "Senden Sie diese Nachricht oder beginnen Sie einen neuen Absatz?"
            Paragraph = "Absatz"
        Else
            Send = "Send"
            Title = "Send this message or start new paragraph?"
            Paragraph = "Paragraph"
        End If


        If e.KeyCode = Keys.Enter Then
            ' The reply is compared to the Send label. Any other reply only puts focus back in the
            ' box.
            Response = ShowRequest(Title, Send, Paragraph, "", False, 0)
            If Response = Send Then
                SendMessage()
                ' SendMessage has already emptied the box, and this flag clears it again on the
                ' next tick.
                ClearText = True
                Exit Sub
            End If
            TextMessage.Focus()
        End If

    End Sub

    Private Sub SendMessage()

        Dim NewMessage = TextMessage.Text
        Dim DialogText As String
        Dim DP As String
        Dim Teacher As String = GetText(83)

        If DefaultLanguage = "FRANÇAIS" Then DP = " : " Else DP = ": "


        ' An empty message is neither saved nor added to the conversation.
        If Not NewMessage = Nothing Then

            ' Saves
            Try
                ' A failed save ends here: the message stays in the box and is not added to the
                ' conversation.
                Me.TextMessage.SaveFile(Module1.SSMrep & Module1.ComputerName & "\msgout.rtf")
            Catch ex As Exception
                Exit Sub
            End Try
            ' The box is emptied only after the save has succeeded.
            TextMessage.Text = Nothing

            ' Adds to textconversation
            DialogText = TextConversation.Text
            If DialogText = Nothing Then
                ' Outgoing lines carry the GetText(83) label, while incoming ones carry
                ' Module1.UserName.
                TextConversation.Text = Teacher & DP & NewMessage.Trim()
            Else
                TextConversation.Text = TextConversation.Text & vbCrLf & Teacher & DP & NewMessage.Trim()
            End If
            TextMessage.Focus()
        End If

    End Sub

End Class
