''' <summary>
''' Lets the user pick a default language or a mixer, depending on the ChooseDefaultLanguage and
''' ChooseMixer flags that callers set. Clicking an item in language mode stores it in
''' DefaultLanguage, mirrors it into ComputerList.Label_Test and closes the form. In mixer mode,
''' closing writes the selected index into Volume_Setup.Label_Test. After the form is shown, a
''' one-shot timer passes the first line of TextBox_Request to ShowRequest, using mode 2 when
''' Volume_Setup is visible and 0 otherwise. Closing clears the list and restores sorting, heights,
''' the title and the mixer flag.
''' </summary>
Public Class UserSelectList
    Public ChooseDefaultLanguage As Object
    Public ChooseMixer As Object

    Private Sub UserSelectList_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TopMost = False
        ListBox_UserSelect.Items.Clear()
        ListBox_UserSelect.Sorted = True
        ListBox_UserSelect.Height = ScaleUp(228, True)
        Me.Height = ScaleUp(256, True)
        Me.Text = Nothing
        ChooseMixer = False
    End Sub

    Private Sub UserSelectList_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If ChooseMixer = True Then
            Volume_Setup.Label_Test.Text = ListBox_UserSelect.SelectedIndex
        End If
    End Sub

    Private Sub UserSelectList_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Timer_Request.Enabled = True
    End Sub

    Private Sub Timer_Request_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Request.Tick
        Timer_Request.Enabled = False
        If TextBox_Request.Text <> Nothing Then
            If Volume_Setup.Visible Then
                ShowRequest(TextBox_Request.Lines(0), "&OK", "", "", False, 2)
            Else
                ShowRequest(TextBox_Request.Lines(0), "&OK", "", "", False, 0)
            End If
            TextBox_Request.Text = Nothing
        End If
    End Sub

    Private Sub ListBox_UserSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox_UserSelect.Click
        If ChooseDefaultLanguage = True Then
            DefaultLanguage = ListBox_UserSelect.SelectedItem
            ComputerList.Label_Test.Text = DefaultLanguage
            Close()
        ElseIf ChooseMixer = True Then
            Close()
        End If
    End Sub
End Class
