Imports VCProXLib
Partial Class ControlCentre
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click toggles the volume window, choosing show or close from its current visibility.
    ''' </summary>
    Private Sub ButtonVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVolume.Click, ShowVolume.Click, ShowVolume2.Click
        ' if program volume control is hidden, show it, else hide it
        If (Not Volume_Controls.Visible) Then
            Volume_Controls.Show()
            SetForegroundWindow(Me.Handle)
        Else
            Volume_Controls.Close()
        End If
    End Sub

End Class
