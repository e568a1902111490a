''' <summary>
''' Shows the license text and records acceptance as Registered=Yes in SSM.ini beside the
''' executable, while refusal closes this form and ComputerList and then exits the application. The
''' language toggle takes the text before and after "§" in TextBox_LicenseTexts as English and
''' French.
''' </summary>
Public Class License_Viewer

    Private Sub Button_Agree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Agree.Click

        'Accept Licences
        Dim ini As New IniFile(Application.StartupPath & "\" & "SSM.ini")
        ini.WriteString("Settings", "Registered", "Yes")
        Me.Close()

    End Sub

    Private Sub Button_Refuse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Refuse.Click
        ' Any error while closing the forms is swallowed, so Application.Exit still runs.
        Try
            Me.Close()
            ComputerList.Close()
        Catch ex As Exception
        End Try
        Application.Exit()
    End Sub

    Private Sub Button_EN_FR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_EN_FR.Click
        Dim Lines As String() = (TextBox_LicenseTexts.Text.Split("§"c))
        ' The button caption is the only record of which language is shown, so editing these
        ' strings breaks the toggle. If the text has no "§", Lines(1) fails.
        If (Button_EN_FR.Text = "See document in English") Then
            TextBox_License.Text = Lines(0).Trim
            Button_EN_FR.Text = "Voir document en français"
            Button_Agree.Text = "I agree"
            Button_Refuse.Text = "I do not agree."
        Else
            TextBox_License.Text = Lines(1).Trim
            Button_EN_FR.Text = "See document in English"
            Button_Agree.Text = "J'accepte"
            Button_Refuse.Text = "Je n'accepte pas."
        End If
    End Sub

    Private Sub TextBox_License_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_License.GotFocus
        ' Focus moves straight to the agree button, so the license box never keeps it.
        Button_Agree.Focus()
    End Sub
End Class
