''' <summary>
''' An About window whose title shows the current year and the release number read from update.ini
''' in the startup folder. Its presentation and acknowledgement texts each hold every language in
''' one string, split on "§" and picked by DefaultLanguage. Clicking a licence label hides the
''' presentation and shows that licence's text box plus a close button, and ButtonClose_Click
''' reverses it. Link labels open their own text through the shell.
''' </summary>
Public Class InfoBox

    Private Sub InfoBox_Load(ByVal sender As Object, _
                             ByVal e As System.EventArgs) Handles MyBase.Load

        Dim myDateTime As DateTime = DateTime.Now
        Dim VYear As String = myDateTime.Year
        Dim MonIni = New IniFile(Application.StartupPath & "\update.ini")
        ' If the file or key is missing, the title ends with an empty or missing release number.
        Dim VR As String = MonIni.GetString("Release", "CurrentNo", Nothing)

        Me.Text = "Ixnelin Copyright " & VYear & " Version: " & VR
        ' The leading "&" makes the first letter of the localized caption the button's access key.
        ButtonClose.Text = "&" & GetText(39)

        Dim blurb As String = Me.TextBox_Blurb.Text
        ' Segments are indexed 0 French, 1 fallback for any other language, 2 Italian, 3 Spanish,
        ' 4 German. The text needs at least five segments, or the indexing throws.
        Dim blurbParts() As String = blurb.Split(CChar("§"))

        If DefaultLanguage = "FRANÇAIS" Then
            blurb = blurbParts(0)
        ElseIf DefaultLanguage = "ITALIANO" Then
            blurb = blurbParts(2)
        ElseIf DefaultLanguage = "ESPAÑOL" Then
            blurb = blurbParts(3)
        ElseIf DefaultLanguage = "DEUTSCH" Then
            blurb = blurbParts(4)
        Else
            blurb = blurbParts(1)
        End If

        Label_VELRENIA_Presentation.Text = blurb

        blurb = Me.TextBox_Acknowledgements.Text
        blurbParts = blurb.Split(CChar("§"))

        If DefaultLanguage = "FRANÇAIS" Then
            blurb = blurbParts(0)
        ElseIf DefaultLanguage = "ITALIANO" Then
            blurb = blurbParts(2)
        ElseIf DefaultLanguage = "ESPAÑOL" Then
            blurb = blurbParts(3)
        ElseIf DefaultLanguage = "DEUTSCH" Then
            blurb = blurbParts(4)
        Else
            blurb = blurbParts(1)
        End If

        ' Segment 5 is appended to every language after a blank line, so the acknowledgements text
        ' needs at least six segments. For example, with DefaultLanguage "DEUTSCH" the label shows
        ' segment 4, two line breaks, then segment 5.
        blurb &= vbNewLine & vbNewLine & blurbParts(5)


        Label_Acknowledgements.Text = blurb
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As Object, _
                               ByVal e As System.EventArgs) Handles Button_OK.Click
        'Not called when "Close" button pressed
        Me.Close()
    End Sub

    Private Sub StartLink(ByVal Address As String)
        ' Clearing TopMost lets the launched browser or program appear above this window.
        Me.TopMost = False
        Dim proc As New Process()
        ' Any start failure, such as a bad address, is swallowed and nothing is shown to the user.
        Try
            Dim procStartInfo As New ProcessStartInfo(Address)
            proc.StartInfo = procStartInfo
            proc.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label_WinApi_Link_Click(ByVal sender As Object, _
                                        ByVal e As System.EventArgs) Handles Label_NAudio.Click, Label_AutoIt_Link.Click, Label_AutoIt_License.Click, Label_WinApi_Link.Click, Label_UVNC_Link.Click, Label_CallButler_Link.Click, Label_Speex_Link.Click
        ' The clicked label's visible text is the address, read late-bound from sender.
        StartLink(sender.Text)
    End Sub

    Private Sub Label_UnderBSD_Click(ByVal sender As Object, _
                                       ByVal e As System.EventArgs) Handles Label_UnderBSD.Click
        ' Each licence handler follows the same show pattern, which the close button undoes.
        Me.Label_VELRENIA_Presentation.Visible = False
        Me.TextBox_BSD.Visible = True
        Me.ButtonClose.Visible = True
    End Sub

    Private Sub Label_Under_Lesser_GNU_Click(ByVal sender As Object, _
                                          ByVal e As System.EventArgs) Handles Label_Under_Lesser_GNU.Click
        Me.Label_VELRENIA_Presentation.Visible = False
        Me.TextBox_Lesser_GNU.Visible = True
        Me.ButtonClose.Visible = True
    End Sub

    Private Sub Label_Under_GNU_Click(ByVal sender As Object, _
                                       ByVal e As System.EventArgs) Handles Label_Under_GNU.Click
        Me.Label_VELRENIA_Presentation.Visible = False
        Me.TextBox_GNU.Visible = True
        Me.ButtonClose.Visible = True
    End Sub

    Private Sub Label_MSPublic_Click(ByVal sender As Object, _
                                  ByVal e As System.EventArgs) Handles Label_MSPublic.Click
        Me.Label_VELRENIA_Presentation.Visible = False
        Me.TextBox_MSPublic.Show()
        Me.ButtonClose.Show()
    End Sub

    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Me.TextBox_Lesser_GNU.Visible = False
        Me.TextBox_GNU.Visible = False
        Me.TextBox_MSPublic.Hide()
        Me.TextBox_BSD.Hide()
        ' sender is ButtonClose itself, so the button hides itself once the licence text is
        ' hidden.
        sender.Visible = False
        Me.Label_VELRENIA_Presentation.Visible = True
    End Sub

    ''' <summary>
    ''' Sending focus straight to the close button keeps the caret and selection out of the licence
    ''' text; the other three text boxes do the same.
    ''' </summary>
    Private Sub TextBox_Lesser_GNU_GotFocus(sender As Object, e As EventArgs) Handles TextBox_Lesser_GNU.GotFocus
        'Blue form Credit TextBox
        Me.ButtonClose.Focus()
    End Sub

    Private Sub TextBox_GNU_GotFocus(sender As Object, e As EventArgs) Handles TextBox_GNU.GotFocus
        'Blue form Credit TextBox
        Me.ButtonClose.Focus()
    End Sub

    Private Sub TextBox_MSPublic_GotFocus(sender As Object, e As EventArgs) Handles TextBox_MSPublic.GotFocus
        'Blue form Credit TextBox
        Me.ButtonClose.Focus()
    End Sub

    Private Sub TextBox_BSD_GotFocus(sender As Object, e As EventArgs) Handles TextBox_BSD.GotFocus
        'Blue form Credit TextBox
        Me.ButtonClose.Focus()
    End Sub
End Class
