''' <summary>
''' When shown, it selects all of TextBox1's text and focuses it if it is visible; otherwise Button1
''' keeps focus. It then brings the form forward. Closing resets TextBox1 to a scaled width of 255.
''' </summary>
Public Class Request

    Private Sub Request_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TextBox1.Width = ScaleUp(255, False)
    End Sub

    Private Sub Request_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Button1.Focus()
        If TextBox1.Text <> Nothing Then
            TextBox1.SelectionStart = 0
            TextBox1.SelectionLength = TextBox1.Text.Length
        End If
        If TextBox1.Visible Then
            TextBox1.Focus()
        End If
        SetForegroundWindow(Me.Handle)
    End Sub
End Class
