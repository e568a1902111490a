Partial Public Class ComputerList
    Inherits System.Windows.Forms.Form

#Region "Designer"

#End Region

    Private Sub Button_SetLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SetLanguage.Click
        SetDefaultLanguage()
    End Sub

    Private Sub RedefineCommon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedefineCommon.Click
        ' ShowRequest returns the text of the clicked button, so only the first button, labelled
        ' GetText(44), leads on to redefining the folder.
        If ShowRequest(GetText(63), GetText(44), GetText(45), "", False, 0) = GetText(44) Then
            DefineCommonFolder(False)
        End If
    End Sub

    ''' <summary>
    ''' (2a) The network's computers are listed in the background while the blocks show progress.
    ''' </summary>
    Private Sub ButtonGetNames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetNames.Click
        ' A click while the search is still running is ignored, because RunWorkerAsync would throw
        ' on a busy worker.
        If BackgroundWorker1.IsBusy Then Exit Sub
        ListBox1.Items.Clear()
        ' NetworkNames is shared with RunWorkerCompleted, which reads it after the search, so it
        ' is emptied here before each new search.
        NetworkNames.Clear()
        ' Finished and Counter drive Timer_Progress: the progress blocks animate until
        ' RunWorkerCompleted sets Finished.
        Finished = False
        Counter = 0
        Label_search.Text = GetText(30)
        Label_search.Show()
        Timer_Progress.Start()
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Runs on a worker thread, so it does not touch any controls; ListBox1 is filled only in
        ' RunWorkerCompleted.
        EnumerateServers(ResourceScope.RESOURCE_GLOBALNET, ResourceType.RESOURCETYPE_ANY, ResourceDisplayType.RESOURCEDISPLAYTYPE_SERVER, ResourceUsage.RESOURCEUSAGE_ALL, New NETRESOURCE)
    End Sub

    ''' <summary>
    ''' Of the names found only the computers ("\\NAME") are kept, without the backslashes.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        For Each Name As String In NetworkNames
            ' "\\PC12" is kept as "PC12"; "\\PC12\share" is rejected because a backslash appears
            ' again at or after index 2. Nothing and empty strings are skipped, since VB compares
            ' Nothing as "".
            If Name <> Nothing AndAlso Name.StartsWith("\\") AndAlso Name.IndexOf("\", 2) < 0 Then
                ' The same computer reported more than once is listed only once.
                If Not ListBox1.Items.Contains(Name.Substring(2)) Then ListBox1.Items.Add(Name.Substring(2))
            End If
        Next
        ' Read by Timer_Progress_Tick, which then stops the timer and hides the search label.
        Finished = True
    End Sub

    Private Sub Timer_Progress_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Progress.Tick
        If Finished Then
            Timer_Progress.Stop()
            Counter = 0
            Label_search.Hide()
        Else
            ' Counter cycles through 0 to 5, so the bar shows zero to five blocks and then starts
            ' again every six ticks.
            Counter = (Counter + 1) Mod 6
        End If
        ' When the search is finished Counter is 0, so the lines below hide every block.
        block1.Visible = Counter >= 1
        block2.Visible = Counter >= 2
        block3.Visible = Counter >= 3
        block4.Visible = Counter >= 4
        block5.Visible = Counter >= 5
    End Sub

    ''' <summary>
    ''' (2b) Every available computer goes into the final list once, 40 at most.
    ''' </summary>
    Private Sub ButtonSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectAll.Click
        ' Names already in the final list are skipped and do not count. The limit message appears
        ' only when a new name arrives while 40 are already listed, and it ends the loop.
        For Each Name As String In ListBox1.Items
            If Not ListBox2.Items.Contains(Name) Then
                If ListBox2.Items.Count >= 40 Then
                    ShowRequest(GetText(52), "", "", "", False, 0)
                    Exit For
                End If
                ListBox2.Items.Add(Name)
            End If
        Next
    End Sub

    Private Sub ButtonAddName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddName.Click
        Dim Name As String = ShowAsk(GetText(54), GetText(71), "", False, False)
        ' A reply of "Cancel" or blank text leaves the list unchanged, so a computer actually
        ' named "Cancel" cannot be added here.
        If Trim(Name) = Nothing Or Name = "Cancel" Then Exit Sub
        Name = Name.Trim
        ' The duplicate check runs on the trimmed name and is case-sensitive.
        If ListBox2.Items.Contains(Name) Then Exit Sub
        If ListBox2.Items.Count >= 40 Then
            ShowRequest(GetText(52), "", "", "", False, 0)
        Else
            ListBox2.Items.Add(Name)
        End If
    End Sub

    ''' <summary>
    ''' A click on a name in the final list takes it out.
    ''' </summary>
    Private Sub ListBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.Click
        ' SelectedIndex is -1 when the click selects nothing.
        If ListBox2.SelectedIndex >= 0 Then
            ListBox2.Items.RemoveAt(ListBox2.SelectedIndex)
        End If
    End Sub

    ''' <summary>
    ''' (2c) The final list is written one name a line to ComputerList.lst, which the control centre
    ''' reads.
    ''' </summary>
    Private Sub ButtonCreateList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCreateList.Click
        If ListBox2.Items.Count = 0 Then
            ShowRequest(GetText(62), "", "", "", False, 0)
            Exit Sub
        End If
        ' The upper bound is Count - 1, so the array holds exactly one slot per item.
        Dim Names(ListBox2.Items.Count - 1) As String
        ListBox2.Items.CopyTo(Names, 0)
        ' Names are joined with CR LF between them and no line break after the last one.
        WriteThisFile(Application.StartupPath & "\ComputerList.lst", String.Join(vbNewLine, Names))
        Dim SSMini As New IniFile(Application.StartupPath & "\SSM.ini")
        ' ListDone records in SSM.ini that a list has been written.
        SSMini.WriteString("Settings", "ListDone", "Yes")
        ShowRequest(GetText(53), "", "", "", False, 0)
    End Sub

    Private Sub ModifyList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyList.Click
        ' Shows the same message as ButtonCreateList shows for an empty final list.
        ShowRequest(GetText(62), "", "", "", False, 0)
    End Sub

    ''' <summary>
    ''' (3) The sound set-up; a set-up already made is changed only when the user says so.
    ''' </summary>
    Private Sub Button_VolSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_VolSetup.Click
        Dim MWAini As New IniFile(Application.StartupPath & "\MWA_vol.ini")
        ' A stored InputVol marks an earlier sound set-up; an empty value opens Volume_Setup
        ' without asking.
        If MWAini.GetString("Volume", "InputVol", Nothing) <> Nothing Then
            ' Any reply other than the GetText(44) button, including closing the prompt, keeps the
            ' existing set-up.
            If ShowRequest(GetText(64), GetText(44), GetText(45), "", False, 0) <> GetText(44) Then Exit Sub
        End If
        Volume_Setup.Show()
    End Sub

    ''' <summary>
    ''' (4) An existing UltraVNC set-up can be checked or made anew.
    ''' </summary>
    Private Sub Button_UVNC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UVNC.Click
        Dim SSMini As New IniFile(Application.StartupPath & "\SSM.ini")
        ' A stored EncryptionFile marks an earlier UltraVNC set-up. GetText(93) checks the files,
        ' GetText(94) starts again, and any other reply does nothing.
        If SSMini.GetString("Settings", "EncryptionFile", Nothing) <> Nothing Then
            Dim Reply As String = ShowRequest(GetText(92), GetText(93), GetText(94), GetText(71), False, 0)
            If Reply = GetText(93) Then
                CheckFiles()
                Exit Sub
            ElseIf Reply <> GetText(94) Then
                Exit Sub
            End If
        End If
        StartUVNC()
    End Sub

    Private Sub ChangeUVNC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeUVNC.Click
        If ShowRequest(GetText(68), GetText(44), GetText(45), "", False, 0) = GetText(44) Then
            StartUVNC()
        End If
    End Sub

    ''' <summary>
    ''' Starts the UltraVNC settings program, whose window Timer_UVNCWindow looks for, and the help
    ''' pages that lead through making the password and key.
    ''' </summary>
    Private Sub StartUVNC()
        Dim SSMini As New IniFile(Application.StartupPath & "\SSM.ini")
        ' The existing set-up is recorded before the program starts, and UVNCSet is cleared so
        ' that Timer_UVNCWindow searches afresh.
        UVNCAlreadyDone = SSMini.GetString("Settings", "EncryptionFile", Nothing) <> Nothing
        UVNCSet = False
        Try
            Process_UVNC_Settings.Start()
        Catch ex As Exception
            ShowRequest(ex.Message, "", "", "", False, 0)
            ' When the start fails, neither the window timer nor the help panel is started.
            Exit Sub
        End Try
        Timer_UVNCWindow.Start()
        RecordingHelp.SetUVNC()
        ShowHelpPanel(RecordingHelp.Panel_UVNCHelp)
    End Sub

    ''' <summary>
    ''' Looks for the settings program's window until it is found, then moves it to the top left
    ''' and keeps it on top.
    ''' </summary>
    Private Sub Timer_UVNCWindow_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_UVNCWindow.Tick
        ' After the window has been placed, the next tick stops the timer.
        If UVNCSet Then
            Timer_UVNCWindow.Stop()
            Exit Sub
        End If
        ' Exceptions raised while scanning windows are ignored; the next tick simply tries again.
        Try
            ' The window goes 5 scaled pixels from the left and the top; True selects vertical
            ' scaling, as in SetButtons.
            Dim NewLocation As New Point(ScaleUp(5, False), ScaleUp(5, True))
            For Each w As ManagedWinapi.Windows.SystemWindow In ManagedWinapi.Windows.SystemWindow.AllToplevelWindows
                ' Only a foreground window whose process text contains "uvnc_settings" matches, so
                ' the window is found only once it has focus.
                If (w = ManagedWinapi.Windows.SystemWindow.ForegroundWindow) AndAlso InStr(w.Process.ToString, "uvnc_settings") > 0 Then
                    UVNCWindow = w
                    UVNCWindow.Location = NewLocation
                    UVNCWindow.TopMost = True
                    UVNCSet = True
                    Exit Sub
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' For an UltraVNC system of the school's own: its password is kept (encrypted) in SSM.ini.
    ''' </summary>
    Private Sub ExistingUVNC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExistingUVNC.Click
        ' Unlike the other prompts, this one continues only on the second button, GetText(45).
        If ShowRequest(GetText(55), GetText(44), GetText(45), "", False, 0) <> GetText(45) Then Exit Sub
        Dim Password As String = ShowAsk(GetText(56), GetText(71), "", False, True)
        ' Neither a cancelled prompt nor an empty password writes anything to SSM.ini; each shows
        ' its own message.
        If Password = "Cancel" Then
            ShowRequest(GetText(57), "", "", "", False, 0)
        ElseIf Password = Nothing Then
            ShowRequest(GetText(83), "", "", "", False, 0)
        Else
            Dim SSMini As New IniFile(Application.StartupPath & "\SSM.ini")
            ' The password is stored only in its psEncrypt form.
            SSMini.WriteString("Settings", "password", psEncrypt(Password, "ENCRYPTION_KEY_PLACEHOLDER"))
        End If
    End Sub

    Private Sub FirewallEx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirewallEx.Click
        ShowHelpPanel(RecordingHelp.Panel_Unblock)
    End Sub

    Private Sub HideFolderServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideFolderServer.Click
        ShowHideInfo()
    End Sub

    Private Sub About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About.Click
        InfoBox.ShowDialog()
    End Sub

    Private Sub SetupEx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupEx.Click
        ' SetupEx, HowToUse and InternetVideo all open the same ShowVideo.
        ShowVideo()
    End Sub

    Private Sub Sound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sound.Click
        ' Examples is shown modally, so the form waits until it closes.
        Examples.ShowDialog()
    End Sub

    Private Sub HowToUse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToUse.Click
        ShowVideo()
    End Sub

End Class
