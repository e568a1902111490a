' Runs the teacher's console: picking a student computer in the list opens an audio link to it
' through the WaveIn, Codec, IpClient and WaveOut components and calls StartVNC, and the intercom
' button then switches the teacher's microphone in a mode chosen by IntercomType. Commands reach
' student computers as flag files written into each computer's folder under SSMrep, such as
' setmic.ini, setmix.ini, stopmic.ini, attention.ini and shutdown.ini. Shared fields such as
' ComputerName, Connected, CallStarted, IsAudio and Separate carry the call state between
' handlers. ButtonCloseWindow and form closing both tear down through CloseConnection, which ends
' in StopClient. Hover handlers show an Instructions label with a Shadow label drawn just below
' it.
Imports System.Runtime.InteropServices

Partial Friend Class ControlCentre
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label_MDC As System.Windows.Forms.Label


    'ON TEACHER: When Windows sends a shutdown message
    Private Shared WM_QUERYENDSESSION As Integer = &H11
    'NOTE:  This code must go within Control Centre Form.

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        'Listen for operating system messages
        If m.Msg = WM_QUERYENDSESSION Then
            'Now we are expecting a shutdown command for Windows.
            'The "cancel" doesn't work properly in vista SP2.  So just forget about asking permission.
            Try
                ' Closing the form first runs ControlCentre_FormClosing, which resets the
                ' student's mix and closes the link, before Application.Exit ends the message
                ' loop.
                Me.Close()
                Application.Exit()
            Catch ex As Exception
            End Try
        End If
        ' The shutdown message is still handed to the base form, so Windows gets its normal answer
        ' after the form has closed.
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Sender is typed Object, so Name, Top and Bottom are resolved at run time and any control
    ''' passed here must have them. IslistBox1 True places the tip below the sender instead of above
    ''' it.
    ''' </summary>
    Private Sub ShowButtonMessage(ByVal sender As Object, ByVal message As String, ByVal IslistBox1 As Boolean)
        Instructions.Text = message
        ' The shadow takes the tip's size, and each branch puts it 5 scaled units lower than the
        ' tip; for ButtonCall the tip is 220 above the button's top and the shadow 215 above, so
        ' the shadow shows as an offset border.
        Shadow.Size = Instructions.Size
        If Not IslistBox1 Then
            If sender.Name = "ButtonCall" Then
                Instructions.Top = sender.Top - ScaleUp(220, True)
                Shadow.Top = sender.Top - ScaleUp(215, True)
            ElseIf sender.Name = "ButtonPause" Or sender.Name = "ButtonPlay" Then
                Instructions.Top = sender.Top - ScaleUp(270, True)
                Shadow.Top = sender.Top - ScaleUp(265, True)
            Else
                Instructions.Top = sender.Top - ScaleUp(140, True)
                Shadow.Top = sender.Top - ScaleUp(135, True)
            End If
        Else
            'listbox1
            Instructions.Top = sender.Bottom + ScaleUp(30, True)
            Shadow.Top = sender.Bottom + ScaleUp(35, True)
        End If
        Instructions.Show()
        Shadow.Show()
        ' Forces an immediate repaint so the tip appears even if the handler that follows keeps
        ' the UI thread busy.
        Update()
    End Sub

    ''' <summary>
    ''' Shows message 75 at a fixed height instead of next to a control; it is used by intercom type
    ''' 4 while the student side switches over.
    ''' </summary>
    Private Sub ShowWait()
        Instructions.Text = GetText(75)
        Shadow.Size = Instructions.Size
        Instructions.Top = ScaleUp(399, True)
        Shadow.Top = ScaleUp(403, True)
        Instructions.Visible = True
        Shadow.Visible = True
        Update()
    End Sub

    Public Sub HideInstructions()
        Instructions.Visible = False
        Shadow.Visible = False
    End Sub


    ''' <summary>
    ''' A click during a call first ends that call through ButtonCloseWindow, then sets up a new one
    ''' only after every check below passes; each failed check beeps or reports and exits without
    ''' changing the call state.
    ''' </summary>
    Private Sub ListBox_Computers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox_Computers.Click

        If CallStarted Then ButtonCloseWindow.PerformClick()

        If Not IO.File.Exists(Application.StartupPath & "\MWA_vol.ini") Then
            Beep()
            ShowRequest("Error: File missing: " & Application.StartupPath & "\MWA_vol.ini", "", "", "", False, 0)
            Exit Sub
        End If

        Dim ControlCentreIniFile As New IniFile(Application.StartupPath & "\MWA_vol.ini")
        If ListBox_Computers.Items.Count > 0 Then
            Try
                ' With nothing selected SelectedItem is Nothing and ToString throws, so the click
                ' is silently ignored.
                ComputerName = ListBox_Computers.SelectedItem.ToString
            Catch ex As Exception
                Exit Sub
            End Try
            ' The teacher's own computer cannot be called.
            If MyComputerName = ComputerName Then
                Beep()
                Exit Sub
            End If
            ' A missing name.ini means the student program is not running there, so the computer
            ' is skipped.
            If Not IO.File.Exists(SSMrep & ComputerName & "\name.ini") Then
                Beep()
                Exit Sub ' last min update/change
            End If

            ' Val returns 0 for a missing or non-numeric entry, so only an explicit 3 in
            ' MWA_vol.ini forces push-to-talk for every student; otherwise each student's own
            ' IntercomType.ini decides.
            If Val(ControlCentreIniFile.GetString("Volume", "IntercomType", Nothing)) = 3 Then
                IntercomType = 3
            Else
                Try
                    IntercomType = ReadThisFile(SSMrep & ComputerName & "\IntercomType.ini")
                Catch ex As Exception
                    ShowRequest("ERROR: SSM cannot read this file: " & SSMrep & ComputerName & "\IntercomType.ini", "", "", "", False, 0)
                    Exit Sub
                End Try
            End If

            PrepStart()
        End If

    End Sub
    ''' <summary>
    ''' When Separate is False, audio and StartVNC start together and the list and ButtonCall stay
    ''' disabled until StartClient turns ButtonCall back on; when Separate is True, IsAudio chooses
    ''' just one of them per call.
    ''' </summary>
    Public Sub PrepStart()
        Attempts = 0
        If Not Separate Then
            ButtonCall.Enabled = False
            ListBox_Computers.Enabled = False

            VNCNo = 0
            Me.Cursor = Cursors.WaitCursor
            StartClient()

            StartVNC()
            TimerVNCWin.Start()
        Else
            If IsAudio Then
                StartClient()
            Else
                StartVNC()
                TimerVNCWin.Start()
            End If
        End If
    End Sub


    Public Sub StartClient()

        If IsAudio Then
            ' Attempts is reset in PrepStart and counts audio starts only, so repeated StartClient
            ' calls raise the progress shown by UpdateProgress.
            Attempts += 1
            UpdateProgress(Attempts)
        End If
        If Not Link_Monitor.Visible Then
            Link_Monitor.TimerProgress.Start()
            Link_Monitor.Show()
        End If

        ' Every component of the chain is stopped and flushed before reconnecting, so a retry
        ' never reuses buffered audio or the old host.
        WaveIn.Active = False
        Codec1.Active = False
        IpClient.Active = False
        Codec2.Active = False
        WaveOut.Active = False

        WaveIn.Flush()
        Codec1.Flush()
        Codec2.Flush()
        WaveOut.Flush()

        IpClient.Host = Nothing

        CallStarted = True
        ListBox_Computers.Cursor = Cursors.WaitCursor
        Me.Cursor = Cursors.WaitCursor
        ' VNCNo is cleared only when no remote window is open, so an open window keeps its number
        ' across an audio retry.
        If MyWindowIsOpen() = False Then VNCNo = 0

        WaveIn.DeviceId = 0
        WaveOut.DeviceId = 0

        '============= Audio =============
        IpClient.Proto = 1

        Dim ClientIPaddress As String = GetIPFromName(ComputerName)

        IpClient.Host = ClientIPaddress

        'Connect
        IpClient.Port = "17820"

        ' Only WaveIn and IpClient are switched on here; the codecs and WaveOut stay as the lines
        ' above left them.
        WaveIn.PcmSamplesPerSec = 44100


        'Start
        WaveIn.Active = True
        IpClient.Active = True

        ' The link starts with the teacher's microphone muted and the speaker at full volume, so
        ' the teacher only listens until the intercom button opens the microphone.
        WaveIn.SetVolume(-1, 0)
        WaveOut.SetVolume(-1, 100)

        TimerCheckAudioStarted.Start()

        ' In Separate mode Timer_AudioQuery follows the audio start; otherwise the call buttons
        ' are enabled straight away and the wait cursor set in PrepStart is cleared.
        If Separate Then
            Timer_AudioQuery.Start()
        Else
            ButtonIntercom.Enabled = True
            ButtonMessage.Enabled = True
            ButtonCall.Enabled = True
            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' The inverse of StartClient: the audio link is stopped and its checks end.
    ''' </summary>
    Public Sub StopClient()
        ' Both check timers stop first so they cannot act on the chain while it is being switched
        ' off.
        TimerCheckAudioStarted.Stop()
        Timer_AudioQuery.Stop()

        WaveIn.Active = False
        Codec1.Active = False
        IpClient.Active = False
        Codec2.Active = False
        WaveOut.Active = False

        WaveIn.Flush()
        Codec1.Flush()
        Codec2.Flush()
        WaveOut.Flush()

        ' The hand cursor marks the list as ready again after the wait cursor set by StartClient.
        ListBox_Computers.Cursor = Cursors.Hand
        Link_Monitor.Close()
    End Sub

    Private Sub ButtonPause_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPause.MouseEnter
        ShowButtonMessage(sender, GetText(17), False)
    End Sub

    Private Sub ButtonPause_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPause.Click
        ControlMDC(True)
    End Sub

    Private Sub ButtonPlay_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPlay.MouseEnter
        ShowButtonMessage(sender, GetText(18), False)
    End Sub

    Private Sub ButtonPlay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPlay.Click
        ControlMDC(False)
    End Sub

    Private Sub ButtonClose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonQuit.MouseEnter
        ShowButtonMessage(sender, GetText(19), False)
    End Sub


    Private Sub ButtonQuit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonQuit.Click
        Me.Close()
    End Sub

    Private Sub ControlCentre_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Timer_ShowSplash.Start()
    End Sub

    Private Sub ControlCentre_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' If the student's microphone mode was switched on through intercom type 4, setmix.ini
        ' switches that student back before the link closes.
        If IsMic Then WriteThisFile(SSMrep & ComputerName & "\setmix.ini", "          ")
        CloseConnection()
        ' The timer is stopped before IntercomInfo closes so it cannot fire on a closed window.
        IntercomInfo.Timer_CloseWindow.Stop()
        IntercomInfo.Close()
    End Sub

    Private Sub ButtonCloseWindow_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCloseWindow.MouseEnter
        ShowButtonMessage(sender, GetText(20), False)
    End Sub

    Private Sub ButtonShutdown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonShutdown.Click
        ' The default cursor stands for "not busy"; while a call is being set up the wait cursor
        ' blocks the command.
        If Me.Cursor = Cursors.Default Then
            Dim Response As String = ShowRequest(GetText(21), GetText(22), GetText(23), "", False, 255)
            ' The reply is matched against the button text, so both prompts must use GetText(22)
            ' for the confirming button.
            If Response = GetText(22) Then
                RemoteShutdown()
                ' The second prompt asks whether the teacher's own computer should shut down as
                ' well; declining leaves this program running.
                Response = ShowRequest(GetText(24), GetText(22), GetText(23), "", False, 255)
                If Response = GetText(22) Then
                    CloseVNCWindow()
                    Dim MyProcess As New Process
                    Dim Proc As New ProcessStartInfo(Application.StartupPath & "\MDC_shutdown.exe")
                    MyProcess.StartInfo = Proc
                    MyProcess.Start()
                    Try
                        Me.Close()
                        Application.Exit()
                    Catch ex As Exception
                    End Try
                End If
            End If
        End If
    End Sub

    Private Sub RemoteShutdown()
        ' Every listed student computer running the student program (its name.ini exists) is told to
        ' shut down; the teacher's own computer is asked about separately.
        For Each PC As String In ListBox_Computers.Items
            If PC <> MyComputerName AndAlso IO.File.Exists(SSMrep & PC & "\name.ini") Then WriteThisFile(SSMrep & PC & "\shutdown.ini", "          ")
        Next
    End Sub

    Private Sub ButtonCall_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCall.Click
        ' Attention: every listed student computer running the student program gets the black screen.
        If Me.Cursor = Cursors.Default Then
            For Each PC As String In ListBox_Computers.Items
                If PC <> MyComputerName AndAlso IO.File.Exists(SSMrep & PC & "\name.ini") Then WriteThisFile(SSMrep & PC & "\attention.ini", "          ")
            Next
        End If
    End Sub

    Private Sub ButtonShutdown_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonShutdown.MouseEnter
        ShowButtonMessage(sender, GetText(25), False)
    End Sub

    ''' <summary>
    ''' Opacity 0 hides the video form without closing it.
    ''' </summary>
    Private Sub ButtonCloseWindow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCloseWindow.Click
        Video.Opacity = 0
        VideoStarted = False

        CallStarted = False
        ' CloseConnection below sets IsAudio again from Separate, so this value only lasts until
        ' that call.
        IsAudio = True
        ButtonIntercom.Enabled = False
        ButtonMessage.Enabled = False
        ButtonCloseWindow.Enabled = False
        Label_Microphone.Text = GetText(10)
        CloseConnection()
        If IsMic Then
            WriteThisFile(SSMrep & ComputerName & "\setmix.ini", "          ")
            IsMic = False
        End If
        ' CloseConnection has already closed an open remote window, so this runs only if the
        ' window is still open afterwards and no setup is in progress.
        If MyWindowIsOpen() = True AndAlso Me.Cursor = Cursors.Default Then
            Video.ButtonVideoOff.Hide()
            Timer_IsRemoteWindowOpen.Stop()
        End If

    End Sub

    ''' <summary>
    ''' ClosingWindow and Connected are cleared before anything is stopped. In every intercom type
    ''' the microphone is muted; type 3 also gets its speaker back to 100 in case the call ended
    ''' mid-press.
    ''' </summary>
    Private Sub CloseConnection()
        ClosingWindow = True
        Connected = False
        LightOn.Hide()

        Label_Microphone.Text = GetText(10)

        If IntercomType = 2 Then
            WaveIn.SetVolume(-1, 0)
        ElseIf IntercomType = 3 Then
            WaveIn.SetVolume(-1, 0)
            WaveOut.SetVolume(-1, 100)
        Else
            WaveIn.SetVolume(-1, 0)
        End If
        Update()

        StopClient()

        If MyWindowIsOpen() = True Then
            CloseVNCWindow()
        End If
        ' Sets which half the next PrepStart starts in Separate mode: audio first again.
        If Separate Then
            IsAudio = True
        Else
            IsAudio = False

        End If
    End Sub

    Private Sub ButtonMessage_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMessage.MouseEnter
        ShowButtonMessage(sender, GetText(26), False)
    End Sub

    Private Sub ButtonMessage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMessage.Click
        If Me.Cursor = Cursors.Default Then SSMSendMessage()
    End Sub

    ''' <summary>
    ''' Opens the chat with the student of the current call, whose login name marks the replies.
    ''' </summary>
    Private Sub SSMSendMessage()
        ' Trim removes surrounding spaces from the name GetUserName returns for the called
        ' computer.
        UserName = Trim(GetUserName(ComputerName))
        message.Show()
    End Sub

    ''' <summary>
    ''' Moving onto the form background or these controls removes any tip left by a button.
    ''' </summary>
    Private Sub Shared_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter, ButtonShowMessage.MouseEnter, ButtonShowMessage2.MouseEnter, Label_Microphone.MouseEnter
        HideInstructions()
    End Sub

    Private Sub ButtonIntercom_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonIntercom.MouseEnter
        ' A non-Nothing Tag suppresses the tip once and is then cleared, so the next hover shows
        ' it again. Type 3 gets its own text because that mode holds the button instead of
        ' toggling it.
        If ButtonIntercom.Tag = Nothing Then
            If IntercomType = 3 Then
                ShowButtonMessage(sender, GetText(27), False)
            Else
                ShowButtonMessage(sender, GetText(28), False)
            End If

        Else
            ButtonIntercom.Tag = Nothing
        End If
    End Sub

    Private Sub ButtonIntercom_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonIntercom.MouseDown
        HideInstructions()
        Update()
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Opening the microphone first runs ControlMDC(True), the same call the pause button
            ' makes.
            If Not Connected And MDC Then ControlMDC(True)
            ' Types 1 and 5 toggle: switching on unmutes the microphone, writes setmic.ini and
            ' starts Timer_LightOn after 300 ms; switching off mutes it and writes setmix.ini.
            If IntercomType = 1 Or IntercomType = 5 Then
                If Not Connected Then
                    Timer_LightOn.Interval = 300
                    Timer_LightOn.Enabled = True
                    WriteThisFile(SSMrep & ComputerName & "\setmic.ini", "          ")
                    WaveIn.SetVolume(-1, 100)
                    Connected = True
                Else
                    Connected = False
                    WaveIn.SetVolume(-1, 0)
                    LightOn.Hide()
                    Label_Microphone.Text = GetText(10)
                    WriteThisFile(SSMrep & ComputerName & "\setmix.ini", "          ")
                End If
            ElseIf IntercomType = 2 Then
                If Not Connected Then
                    Connected = True
                    WaveIn.SetVolume(-1, 100)
                    LightOn.Show()
                    Label_Microphone.Text = GetText(9)
                Else
                    Connected = False
                    WaveIn.SetVolume(-1, 0)
                    LightOn.Hide()
                    Label_Microphone.Text = GetText(10)
                End If
            ElseIf IntercomType = 3 Then
                Timer_LightOn.Interval = 300
                Timer_LightOn.Enabled = True
                WaveOut.SetVolume(-1, 0)
                WaveIn.SetVolume(-1, 100)
                WriteThisFile(SSMrep & ComputerName & "\setmic.ini", "          ")
            ElseIf IntercomType = 4 Then
                ButtonIntercom.Cursor = Cursors.WaitCursor
                Me.Cursor = Cursors.WaitCursor
                If Not Connected Then
                    StopClient()
                    WriteThisFile(SSMrep & ComputerName & "\setmic.ini", "          ")
                    ShowWait()
                    IsMic = True
                    Timer_LightOn.Interval = 3000
                    Timer_LightOn.Enabled = True
                    Connected = True
                Else
                    WriteThisFile(SSMrep & ComputerName & "\setmix.ini", "          ")
                    ShowWait()
                    IsMic = False
                    StopClient()
                    Timer_LightOn.Interval = 3000
                    Timer_LightOn.Enabled = True
                    Connected = False
                End If
            End If
        ElseIf IntercomType = 3 Then
            WriteThisFile(SSMrep & ComputerName & "\stopmic.ini", "          ")
            LightOn.Hide()
            Label_Microphone.Text = GetText(10)
            WaveIn.SetVolume(-1, 0)
            WaveOut.SetVolume(-1, 100)
        End If
    End Sub
    ''' <summary>
    ''' For type 3 a release always writes stopmic.ini and restores the volumes, even when the press
    ''' was not with the left button.
    ''' </summary>
    Private Sub ButtonIntercom_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonIntercom.MouseUp
        If IntercomType = 3 Then
            WriteThisFile(SSMrep & ComputerName & "\stopmic.ini", "          ")
            LightOn.Hide()
            Label_Microphone.Text = GetText(10)
            WaveIn.SetVolume(-1, 0)
            WaveOut.SetVolume(-1, 100)
        End If
    End Sub

End Class
