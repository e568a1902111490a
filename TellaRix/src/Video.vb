''' <summary>
''' The small window beside the control centre that starts and stops the remote view when audio and
''' video are separate. It stays at Opacity 0 until the audio of a call has started. ButtonVideoOff
''' lies over ButtonVideo and is shown while the remote window is open.
''' </summary>
Public Class Video

    Private Sub Video_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The window sits against the left edge of the control centre, level with its top.
        Me.Left = ControlCentre.Left - Me.Width
        Me.Top = ControlCentre.Top
    End Sub

    Private Sub ButtonVideo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVideo.Click
        ' The control centre's cursor is the idle signal: a click counts only while it is Default,
        ' and the wait cursor holds the other buttons until the remote window is open.
        If ControlCentre.Cursor = Cursors.Default Then
            ButtonVideo.Cursor = Cursors.WaitCursor
            ControlCentre.Cursor = Cursors.WaitCursor
            ' With IsAudio False, PrepStart starts the remote view of the computer already called.
            IsAudio = False
            ControlCentre.PrepStart()
        End If
    End Sub

    Private Sub ButtonVideoOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVideoOff.Click
        ' Only the remote view closes; the audio of the call goes on.
        ControlCentre.CloseVNCWindow()
        ButtonVideoOff.Hide()
    End Sub

    Private Sub ButtonVideoOff_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonVideoOff.VisibleChanged
        ' Once the remote window is open or closed again, ButtonVideo is ready for the next start.
        ButtonVideo.Cursor = Cursors.Hand
    End Sub

End Class
