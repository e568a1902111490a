Partial Public Class RecordingHelp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the form back into its default state on close so the next time it opens it starts
    ''' clean: width, colour, password flag and scrolling are reset.
    ''' </summary>
    Private Sub RecordingHelp_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Width = ScaleUp(637, False)
        BackColor = Color.LightSteelBlue
        PasswordEntered = False
        AutoScroll = True

        'If Volume_Setup is visible then the users do not know why this help page closed and they need to be informed
        'If the help page has been closed as a part of normal closing, then Volume_setup does not have to handle the entire closing process
        If Volume_Setup.Visible And NormalClose = False Then
            ' Lets Volume_Setup tell the user why the help page disappeared.
            Volume_Setup.HelpClosed = True

        Else
            ' Also runs when Volume_Setup is hidden, so NormalClose always ends up False and the
            ' next close counts as unexpected unless something sets it again.
            NormalClose = False
        End If

        'Some panels are not able to be closed by focus change so they close here  (UVNC panel shows instructions and works independent of Volume Setup, it is not normally closed)
        Panel_UVNCHelp.Hide()

        ' These panels are also hidden here, so none of them is still showing when the form opens
        ' again.
        Panel_Unblock.Hide()
        Panel_XPHelp1.Hide()
        Panel_XPHelp2.Hide()

    End Sub

    ''' <summary>
    ''' The first Next has its own handler because it also makes Volume_Setup switch tabs before
    ''' moving one page.
    ''' </summary>
    Private Sub Button_Next1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Next1.Click
        Volume_Setup.SwitchTabs()
        Pos += ScaleUp(635, False)
    End Sub
    ''' <summary>
    ''' Each Next click moves Pos forward one page width, ScaleUp(635, False). One handler serves
    ''' every Next button, so they all share one position value.
    ''' </summary>
    Private Sub Next_Buttons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Next10.Click, Button_XPNext1.Click, Button_XPNext2.Click, Button_XPNext3.Click, Button_XPNext4.Click, Button_XPNext5.Click, Button_XPNext6.Click, Button_XRNext1.Click, Button_XRNext2.Click, Button_XRNext3.Click, Button_XRNext4.Click, Button_XRNext5.Click, Button_XRNext6.Click, Button_Next2.Click, Button_Next3.Click, Button_Next4.Click, Button_Next5.Click, Button_Next6.Click, Button_Next7.Click, Button_Next8.Click, Button_Next9.Click
        ' The check runs before the add, so the last allowed click can take Pos up to or past
        ' ScaleUp(6350, False). After that, Next does nothing.
        If Pos < ScaleUp(6350, False) Then
            Pos += ScaleUp(635, False)
        End If
    End Sub
    Private Sub Back_Buttons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Back2.Click, Button_Back4.Click, Button_Back3.Click, Button_Back10.Click, Button_XPBack1.Click, Button_XPBack2.Click, Button_XPBack3.Click, Button_XPBack5.Click, Button_XPBack4.Click, Button_XPGoStart.Click, Button_XRBack1.Click, Button_XRBack2.Click, Button_XRBack3.Click, Button_XRBack4.Click, Button_XRBack5.Click, Button_XRGoStart.Click, Button_Back5.Click, Button_Back9.Click, Button_Back6.Click, Button_Back1.Click, Button_Back7.Click, Button_Back8.Click, Button_UVNCBack1.Click, Button_UVNCBack2.Click
        ' Back only moves while Pos is above zero, so clicks on the first page do nothing.
        If Pos > 0 Then
            Pos -= ScaleUp(635, False)
        End If
    End Sub
    ''' <summary>
    ''' The last Next button ends the help through QuitHelp instead of moving to another page.
    ''' </summary>
    Private Sub Button_Next11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Next11.Click
        QuitHelp()
    End Sub
End Class
