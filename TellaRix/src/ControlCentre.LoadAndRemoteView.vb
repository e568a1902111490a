' Sets up and runs a small control window that lists computers, connects to one through an
' external remote-viewer process and drives a chain of audio components. On load it sizes the
' window, picks a language and OS level, and checks settings from SSM.ini and a shared folder. A
' zero form opacity serves as the failure flag for the rest of the load. It then links the audio
' components and fills the computer list. Starting the viewer arms two timers: one waits for the
' viewer's window and the other closes viewer error windows and retries.
Imports GarnoLix
Imports ManagedWinapi.Windows
Imports System.IO

Partial Class ControlCentre
    Inherits System.Windows.Forms.Form

#Region " Events "
    Private Sub Timer_LightOn_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_LightOn.Tick
        ' The timer is one-shot: it stops itself so each start gives exactly one toggle or
        ' switch-on.
        Timer_LightOn.Stop()
        ' For type 4 the visibility of LightOn is the microphone state, so each tick flips it: a
        ' visible light mutes WaveIn (0) and hides the light, and a hidden one sets 100 and shows
        ' it.
        If IntercomType = 4 Then
            If LightOn.Visible = True Then
                StartClient()
                WaveIn.SetVolume(-1, 0)
                LightOn.Hide()
                Label_Microphone.Text = GetText(10)
                HideInstructions()
            Else
                StartClient()
                WaveIn.SetVolume(-1, 100)
                HideInstructions()
                LightOn.Show()
                Label_Microphone.Text = GetText(9)
            End If
            HideInstructions()
            ButtonIntercom.Cursor = Cursors.Hand
            Me.Cursor = Cursors.Default
        Else
            ' Every other intercom type always switches on: microphone and speaker go to 100, and
            ' type 3 then mutes the speaker again.
            LightOn.Show()
            Label_Microphone.Text = GetText(9)
            WaveIn.SetVolume(-1, 100)
            WaveOut.SetVolume(-1, 100)
            If IntercomType = 3 Then WaveOut.SetVolume(-1, 0)
        End If
        ' Set after either branch.
        ButtonIntercom.Tag = "NoShow"
    End Sub
    Private Sub ButtonCall_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCall.MouseEnter
        ' GetText takes a numeric text index, so tooltips follow the language chosen at load.
        ShowButtonMessage(sender, GetText(29), False)
    End Sub
    Private Sub ButtonVolume_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonVolume.MouseEnter
        ShowButtonMessage(sender, GetText(84), False)
    End Sub
    Private Sub Shared_Mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPause.MouseLeave, ButtonPlay.MouseLeave, ButtonCloseWindow.MouseLeave, _
    ButtonCall.MouseLeave, ButtonVolume.MouseLeave, ButtonQuit.MouseLeave, ButtonMessage.MouseLeave, ButtonIntercom.MouseLeave, ListBox_Computers.MouseLeave
        ' Leaving or pressing any listed control clears whatever ShowButtonMessage displayed.
        HideInstructions()
    End Sub
    Private Sub Shared_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPause.MouseDown, ButtonPlay.MouseDown, ButtonCloseWindow.MouseDown, _
    ButtonCall.MouseDown, ButtonQuit.MouseDown, ButtonMessage.MouseDown, ButtonShutdown.MouseDown, ListBox_Computers.MouseDown
        HideInstructions()
    End Sub
#End Region

#Region " MDC "
    Public Sub ControlMDC(ByVal Vpause As Boolean)
        ' Without a selected computer nothing is written.
        If ComputerName = Nothing Then Exit Sub
        Dim TheCmd As String

        If Vpause = True Then TheCmd = "pause" Else TheCmd = "restart"
        ' MDCrep comes from GetListOfComputers, so this only reaches the right folder after that
        ' has run with MDC set.
        InstructionFile(TheCmd, MDCrep & "machines\")

    End Sub
#End Region

    Private Sub ControlCentre_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Errors are swallowed so the form still closes when the viewer or volume window is
        ' already gone.
        Try
            CloseVNCWindow()
            Volume_Controls.VolWindow.SendClose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ControlCentre_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim OSVersion As String
        ' Scale factors are the ratio of the designed size to a base of 151 by 745, e.g. a width
        ' of 302 gives ScaleW 2.
        ScaleW = Me.Width / 151
        ScaleH = Me.Height / 745
        ' MDC must be known before ResizeForm, which sizes the list box from it.
        MDC = LookForProg("Branelio_Teacher")
        ' Only screens taller than 900 pixels get the enlarged layout; smaller ones drop two
        ' controls instead.
        If ScreenResolutionY() > 900 Then
            IsResized = True
            ResizeForm()
        Else
            ButtonShowMessage2.Hide()
            Label_MDC.Hide()
        End If
        ' Keeps the form's right edge a scaled 10 units from the screen edge and its top a scaled
        ' 10 down.
        Me.Left = ScreenResolutionX() - (Me.Width + ScaleUp(10, False))
        Me.Top = ScaleUp(10, True)
        LightOn.Width = LightOn.Height
        LightOff.Width = LightOff.Height

        'Get language selection
        Dim IniRequest As New IniFile(Application.StartupPath & "\SSM.ini")
        Dim Lang As String
        ' A DefaultLanguage entry in the ini overrides the system culture.
        Lang = IniRequest.GetString("Settings", "DefaultLanguage", Nothing)
        If Lang = Nothing Then
            DefaultLanguage = System.Globalization.CultureInfo.CurrentCulture.ToString
            ' The culture name is tested by character position: "en-GB" matches "GB" at positions
            ' 3 and 4 first, "fr-CA" matches "fr", and anything else, such as "en-US", falls to
            ' ENGLISH_US.
            If DefaultLanguage.Chars(3) & DefaultLanguage.Chars(4) = "GB" Then
                DefaultLanguage = "ENGLISH"
            ElseIf DefaultLanguage.Chars(0) & DefaultLanguage.Chars(1) = "fr" Then
                DefaultLanguage = "FRANÇAIS"
            ElseIf DefaultLanguage.Chars(0) & DefaultLanguage.Chars(1) = "it" Then
                DefaultLanguage = "ITALIANO"
            ElseIf DefaultLanguage.Chars(0) & DefaultLanguage.Chars(1) = "es" Then
                DefaultLanguage = "ESPAÑOL"
            ElseIf DefaultLanguage.Chars(0) & DefaultLanguage.Chars(1) = "de" Then
                DefaultLanguage = "DEUTSCH"
            Else
                DefaultLanguage = "ENGLISH_US"
            End If
        Else
            DefaultLanguage = Lang
        End If

        If DefaultLanguage = "FRANÇAIS" Then
            Video.Text = "Vidéo"
            SeparateOff.Text = "Audio + Vidéo"
            SeparateOn.Text = "Audio / Vidéo"
        End If

        Video.Show()

        OSVersion = System.Environment.OSVersion.ToString
        ' InStr matches the version inside the full string, e.g. "Microsoft Windows NT 6.1..."
        ' gives 7; an unmatched version is treated as 8, which picks the WIN8 viewer in StartVNC.
        If InStr(OSVersion, "6.0") > 0 Then
            WinVerNo = 6
        ElseIf InStr(OSVersion, "6.1") > 0 Then
            WinVerNo = 7
        ElseIf InStr(OSVersion, "6.2") > 0 Then
            WinVerNo = 8
        ElseIf InStr(OSVersion, "5.1") > 0 Or InStr(OSVersion, "5.2") > 0 Or InStr(OSVersion, "5.0") > 0 Then
            WinVerNo = 5
        Else
            WinVerNo = 8
        End If
        SetButtons()
        VNCNo = 0

        'Check for code null (= not registered)
        If IniRequest.GetString("Settings", "Registered", Nothing) = Nothing Then
            ' No Registered entry means unregistered: after the message the form closes and the
            ' rest of the load is skipped.
            ShowRequest(GetText(30), "&OK", "", "", False, 0)
            Try
                Me.Close()
                Application.Exit()
            Catch ex As Exception
            End Try
        Else
            ' SSMrep is joined straight to file names such as "SSM.clf", so the Common value must
            ' end with a path separator.
            SSMrep = IniRequest.GetString("Settings", "Common", Nothing)

            'Check for Common = Nothing
            If SSMrep = Nothing Then
                ' Setting opacity to 0 both hides the form and marks the load as failed for the
                ' checks below.
                ShowRequest(GetText(30), "&OK", "", "", False, 0)
                Me.Opacity = 0
            Else
                'Common didn't open or was not defined
                If Directory.Exists(SSMrep) = False Then
                    ShowRequest(GetText(31), "", "", "", False, 0)
                    Me.Opacity = 0
                End If
            End If

            'Check for the .clf file on the network
            If Me.Opacity > 0 And File.Exists(SSMrep & "SSM.clf") = False And File.Exists(Application.StartupPath & "\SSM.clf") = True Then
                ' A local license file is published to the shared folder only when the shared one
                ' is missing, and made read-only there.
                File.Copy(Application.StartupPath & "\SSM.clf", SSMrep & "SSM.clf")
                File.SetAttributes(SSMrep & "SSM.clf", FileAttributes.ReadOnly)
            End If

            If Me.Opacity > 0 Then
                'Check for .clf in common folder
                If File.Exists(SSMrep & "SSM.clf") Then
                    ' With a shared license file the expiry check is skipped entirely.
                    ReadLicense()
                Else
                    KillStarter()
                    Dim StringToDisplay As String
                    StringToDisplay = CheckExpiryDate()
                    ' An empty result or one containing "Fail" hides the form; "invalid" closes
                    ' the application; any other result is shown.
                    If StringToDisplay = Nothing Or InStr(StringToDisplay, "Fail") > 0 Then
                        ShowRequest(GetText(32), "&OK", "", "", False, 0)
                        Me.Opacity = 0
                    Else
                        If InStr(StringToDisplay, "invalid") > 0 Then
                            ShowRequest(":-(", "&OK", "", "", False, 0)
                            Try
                                Me.Close()
                                Application.Exit()
                            Catch ex As Exception
                            End Try
                            Exit Sub
                        Else
                            ' The last three characters are dropped before display, e.g. a
                            ' 13-character result shows its first 10.
                            StringToDisplay = StringToDisplay.Substring(0, (StringToDisplay.Length - 3))
                            IntercomInfo.Label_Details.Text = GetText(33) & vbCrLf & GetText(34) & " " & StringToDisplay
                        End If
                    End If
                End If

                If Not Me.Opacity = 0 Then

                    ' Check for Storage of "Separate" choice
                    If Not Directory.Exists(ProgDataFolder & "\SSM") Then Directory.CreateDirectory(ProgDataFolder & "\SSM")
                    ' The separate audio/video choice persists only as the existence of
                    ' separate.dat, written by PrepSeparate and deleted by StopSeparate.
                    If File.Exists(ProgDataFolder & "\SSM\separate.dat") Then
                        Separate = True
                        SeparateOn.Checked = True
                        SeparateOff.Checked = False
                        IsAudio = True
                    Else
                        Separate = False
                        SeparateOn.Checked = False
                        SeparateOff.Checked = True
                    End If
                    If Separate = True Then PrepSeparate()

                    GetListOfComputers()

                    'Links between the codecs
                    SetLink(WaveIn.GetOcx(), Codec1.GetOcx())
                    ' Each link makes the first component feed the second, giving the chain
                    ' WaveIn, Codec1, IpClient, Codec2, WaveOut; a failed link is ignored by
                    ' SetLink and the load continues.
                    SetLink(Codec1.GetOcx(), IpClient.GetOcx())
                    SetLink(IpClient.GetOcx(), Codec2.GetOcx())
                    SetLink(Codec2.GetOcx(), WaveOut.GetOcx())

                    ' Where TimerVNCWin_Tick places the viewer window, 10 pixels from the top-left
                    ' corner.
                    myPos.X = &HA
                    myPos.Y = &HA
                End If
            End If
        End If
    End Sub
#Region "Form Resizing"
    Private Sub ResizeForm()
        ' The form takes the screen height minus a scaled 138, and buttons move down a scaled 200
        ' to use the extra room.
        Me.Height = ScreenResolutionY() - ScaleUp(138, True)
        Me.Width = ScaleUp(202, True)

        'Buttons
        ButtonIntercom.Top += ScaleUp(200, True)
        ButtonIntercom.Width = ScaleUp(153, False)
        ButtonMessage.Top += ScaleUp(200, True)
        ButtonMessage.Width = ScaleUp(153, False)
        ButtonCloseWindow.Top += ScaleUp(200, True)
        ButtonCloseWindow.Width = ScaleUp(153, False)
        ButtonQuit.Top += ScaleUp(200, True)
        ButtonQuit.Width = ScaleUp(153, False)
        ' ButtonCall and ButtonVolume are stacked above ButtonIntercom, each 32 scaled units
        ' higher, and most of the controls below are placed relative to ButtonVolume.Top.
        ButtonCall.Top = ButtonIntercom.Top - ScaleUp(32, True)
        ButtonCall.Width = ScaleUp(153, False)
        ButtonVolume.Top = ButtonCall.Top - ScaleUp(32, True)
        ButtonVolume.Width = ScaleUp(153, False)
        ButtonVolume.Show()
        ButtonShutdown.Top += ScaleUp(200, True)
        ButtonShutdown.Width = ScaleUp(153, False)
        ' ShowVolume is disposed in this layout, so it can't be shown again later.
        ShowVolume.Dispose()

        LightOn.Top = ButtonVolume.Top - ScaleUp(56, True)
        LightOn.Left = ScaleUp(72, False)
        LightOff.Top = ButtonVolume.Top - ScaleUp(56, True)
        LightOff.Left = ScaleUp(72, False)
        Label_Microphone.Top = ButtonVolume.Top - ScaleUp(75, True)
        ButtonShowMessage.Top = ButtonVolume.Top - ScaleUp(75, True)
        Label_Microphone.Left = ScaleUp(50, False)
        Label_MDC.Top = ButtonVolume.Top - ScaleUp(104, True)
        ButtonPause.Top = ButtonVolume.Top - ScaleUp(107, True)
        ButtonPlay.Top = ButtonVolume.Top - ScaleUp(107, True)
        ButtonPlay.Left = ScaleUp(147, False)
        Label_Pause.Top = ButtonVolume.Top - ScaleUp(130, True)
        Label_Play.Top = ButtonVolume.Top - ScaleUp(130, True)
        ButtonShowMessage2.Top = ButtonVolume.Top - ScaleUp(130, True)
        Label_Play.Left = ScaleUp(138, False)

        ' ListBox
        If MDC = False Then
            ' With MDC the list box is 60 scaled units shorter, leaving room for the pause and
            ' play controls above the buttons.
            ListBox_Computers.Height = (ButtonVolume.Top - ScaleUp(100, True))
        Else
            ListBox_Computers.Height = (ButtonVolume.Top - ScaleUp(160, True))
        End If
        ListBox_Computers.Width = ScaleUp(172, False)
        FrameTop.Width = ScaleUp(173, False)
        FrameBottom.Width = ScaleUp(173, False)

        ' The frame pieces are sized from the list box height so they stay around it.
        FrameBottom.Top = ListBox_Computers.Height + ScaleUp(26, True)
        frameLeft.Height = ListBox_Computers.Height + ScaleUp(2, True)
        FrameRight.Height = ListBox_Computers.Height + ScaleUp(4, True)
        FrameRight.Left = ScaleUp(180, False)
    End Sub
#End Region

#Region " Separate Audio Video "
    Private Sub PrepSeparate()
        ' Swap buttons
        If VideoStarted Then
            ' A running viewer is closed through its button so the normal close handling runs
            ' before switching mode.
            ButtonCloseWindow.PerformClick()
            ListBox_Computers.Cursor = Cursors.Hand
        End If
        SeparateOn.Checked = True
        SeparateOff.Checked = False
        ' Writes the marker file so the choice survives a restart; ControlCentre_Load calls this
        ' too when the file already exists.
        WriteThisFile(ProgDataFolder & "\SSM\separate.dat", "")
        Separate = True
        IsAudio = True
        Video.Show()
    End Sub
    Private Sub StopSeparate()
        'Click Buttons
        If VideoStarted Then
            ' Leaving separate mode also ends any call: buttons are disabled, the connection is
            ' closed and the Video form is closed.
            ButtonCloseWindow.PerformClick()
            ListBox_Computers.Cursor = Cursors.Hand
        End If
        SeparateOn.Checked = False
        SeparateOff.Checked = True
        If File.Exists(ProgDataFolder & "\SSM\separate.dat") Then File.Delete(ProgDataFolder & "\SSM\separate.dat")
        Separate = False
        CallStarted = False
        ButtonIntercom.Enabled = False
        ButtonMessage.Enabled = False
        ButtonCloseWindow.Enabled = False
        Label_Microphone.Text = GetText(10)
        CloseConnection()
        IsAudio = False
        Video.Close()
    End Sub
#End Region

    Private Sub GetListOfComputers()
        Dim IniRequest As New IniFile(Application.StartupPath & "\SSM.ini")
        ''MDC 
        Dim ListFile As String
        If MDC = True Then
            ''Get Branelio.ini on local machine
            Dim Drive As String = Environment.GetFolderPath(Environment.SpecialFolder.System)
            ' Keeps the drive root of the system folder, e.g. "C:\", to look for the x86 program
            ' folder, falling back to the standard program folder.
            Drive = Drive.Substring(0, 3)
            Dim IniPath As String = Drive & "Program Files (x86)"
            If Directory.Exists(IniPath) = False Then
                IniPath = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
            End If
            IniRequest = New IniFile(IniPath & "\Branelio_Teacher\Branelio.ini")
            MDCrep = IniRequest.GetString("Settings", "Common", Nothing)
            ''Read list of computers
            ListFile = MDCrep & MyComputerName & ".cli"
            ' The computer list is named after this machine inside the Common folder given by the
            ' other program's ini.
            ReadList(ListFile)
            ButtonCall.Visible = True
        Else
            Label_MDC.Visible = False
            Label_Play.Visible = False
            Label_Pause.Visible = False
            ButtonPause.Visible = False
            ButtonPlay.Visible = False
            ' In the small layout ButtonCall moves up into the space left by the hidden pause
            ' controls.
            If IsResized = False Then ButtonCall.Top = ButtonPause.Top - ScaleUp(10, True)
            MDC = False
            ReadList(Application.StartupPath & "\ComputerList.lst")
        End If

        'Create SSM folder in common
        Directory.CreateDirectory(SSMrep & MyComputerName)
        ' CreateDirectory does nothing when the folder exists, so this is repeated on every load.
        Sleep(500)
    End Sub
    Sub ReadList(ByVal FileName As String)
        Dim LinesOfComputers() As String
        Dim NoOfComputers As Byte
        Dim Loopvar As Integer
        Dim TheList As String
        Dim TheMessage As String

        Try
            TheList = ReadThisFile(FileName)
            LinesOfComputers = TheList.Split(vbNewLine)
            ' At most 40 entries are added: 10 lines gives indices 0 to 9, and 55 lines is cut to
            ' 0 to 39.
            If LinesOfComputers.Length < 40 Then
                NoOfComputers = LinesOfComputers.Length - 1
            Else
                NoOfComputers = 39
            End If

            For Loopvar = 0 To NoOfComputers
                ' Trim strips whitespace left around each entry by the line split.
                ListBox_Computers.Items.Add((LinesOfComputers(Loopvar)).Trim)
            Next
        Catch ex As Exception
            ' Only a missing file produces a message and closes the application; any other read
            ' error is ignored and leaves the entries already added.
            If File.Exists(FileName) = False Then
                If MDC = False Then
                    If FileName = Application.StartupPath & "\ComputerList.lst" Then
                        ShowRequest(GetText(35), "&OK", "", "", False, 0)
                        Try
                            Me.Close()
                            Application.Exit()
                        Catch NameEx As Exception
                        End Try
                        Exit Sub
                    Else
                        TheMessage = GetText(36)
                        ' The "$" in the message text is replaced by the path of the missing file.
                        TheMessage = TheMessage.Replace("$", FileName)
                        ShowRequest(TheMessage, "&OK", "", "", False, 0)
                        Try
                            Me.Close()
                            Application.Exit()
                        Catch NameEx As Exception
                        End Try
                        Exit Sub
                    End If
                Else
                    If FileName = Application.StartupPath & "\ComputerList.lst" Then
                        ShowRequest(GetText(37), "&OK", "", "", False, 0)
                        Try
                            Me.Close()
                            Application.Exit()
                        Catch NameEx As Exception
                        End Try
                        Exit Sub
                    Else
                        TheMessage = GetText(36)
                        TheMessage = TheMessage.Replace("$", FileName)
                        ShowRequest(TheMessage, "&OK", "", "", False, 0)
                        Try
                            Me.Close()
                            Application.Exit()
                        Catch NameEx As Exception
                        End Try
                        Exit Sub
                    End If
                End If
            End If
        End Try
    End Sub

    Private Sub SetLink(ByRef provider As IvcproProvider, ByRef consumer As IvcproConsumer)
        Try
            ' Errors are swallowed, so one failed link doesn't stop the others.
            provider.AddConsumer(consumer)
        Catch ex As Exception
        End Try
    End Sub

#Region " VNC  "
    Sub StartVNC()
        Dim ProcessStart As ProcessStartInfo
        Dim StartPath As String
        Dim PWString As String
        Dim sFile As String
        'Get code/password entry
        Dim MyReader As New IniFile(Application.StartupPath & "\SSM.ini")
        PWString = MyReader.GetString("Settings", "Password", Nothing)
        sFile = MyReader.GetString("Settings", "EncryptionFile", Nothing)

        ' Attempts counts launches since the last reset and is checked by Timer_GetErrorWindow to
        ' decide when to ask the user.
        Attempts = Attempts + 1
        UpdateProgress(Attempts)
        If Link_Monitor.Visible = False Then
            Link_Monitor.TimerProgress.Start()
            Link_Monitor.Show()
        End If
        'Close any previous vnc window
        Try
            ' Only one viewer window is tracked, so any earlier one is closed first; an exception
            ' just means there was none.
            MyWindow.SendClose()
        Catch ex As Exception
        End Try
        MyWindow = Nothing
        'Launch vncviewer
        If WinVerNo = 8 Then
            ' WinVerNo 8 selects the viewer build in the WIN8 subfolder.
            StartPath = Application.StartupPath & "\WIN8\vncviewer.exe"
        Else
            StartPath = Application.StartupPath & "\vncviewer.exe"
        End If

        ' The stored password is decrypted before it is passed on the command line.
        PWString = psDecrypt(PWString, "ENCRYPTION_KEY_PLACEHOLDER")

        ' Both timers start before the launch so they begin polling for the viewer's main window
        ' and for its error windows.
        Timer_GetErrorWindow.Start()
        TimerVNCWin.Start()

        Try
            ' The selected computer name is the target, and the same name is later searched in
            ' window titles.
            ProcessStart = New ProcessStartInfo(StartPath, ComputerName & " -password " & PWString & " -dsmplugin " & sFile & " -normalcursor -nohotkeys -nostatus -notoolbar -autoscaling -quickoption LAN")
            ' The list stays disabled until the viewer window appears or the user gives up; a
            ' failed launch re-enables it at once.
            ListBox_Computers.Enabled = False
            Process_VNC.StartInfo = ProcessStart
            Process_VNC.Start()
        Catch ex As Exception
            ListBox_Computers.Enabled = True
        End Try
    End Sub
    Private Function GetIPFromName(ByVal strHostName As String) As String
        Dim strIPAddr As String = ""

        Try
            Dim hostEntry As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(strHostName)

            Dim addr() As System.Net.IPAddress = hostEntry.AddressList

            Dim i As Integer = 0
            Do While i < addr.Length
                strIPAddr = addr(i).ToString

                'If strIPAddr contains a :, then that is an IPv6 address
                Dim colonIndex As Integer = strIPAddr.IndexOf(":")

                ' The first address without a colon is returned, e.g. an IPv6 address followed by
                ' an IPv4 one yields the IPv4 one; if all contain colons the last one is returned.
                If colonIndex = -1 Then
                    'It's IPv4... Return it
                    Exit Do
                End If

                i += 1
            Loop
        Catch ex As Exception
            'If an exception is thrown, then the host's name is invalid. Return "" back..
            CloseVNCWindow()
        End Try

        ' A failed lookup returns "" after closing the viewer window.
        Return strIPAddr
    End Function
    Private Sub GetMyWindow(ByVal TheTitle As String)
        Dim lWindows() As SystemWindow = SystemWindow.AllToplevelWindows
        Dim loopvar As Integer
        For loopvar = 0 To lWindows.Length - 1
            ' Takes the first top-level window whose title contains the text; when none matches,
            ' MyWindow keeps its earlier value.
            If InStr(lWindows(loopvar).Title, TheTitle) > 0 Then
                MyWindow = lWindows(loopvar)
                Exit Sub
            End If
        Next
    End Sub
    Private Function MyWindowIsOpen()
        Dim WinTitle As String
        Try
            ' Reading ClassName fails when MyWindow is Nothing or its window is gone, which is how
            ' absence is detected.
            WinTitle = MyWindow.ClassName
            MyWindowIsOpen = True
        Catch ex As Exception
            MyWindowIsOpen = False
        End Try

    End Function

    ''' <summary>
    ''' Closes the remote desktop viewer window; a window already gone is ignored.
    ''' </summary>
    Public Sub CloseVNCWindow()
        Try
            MyWindow.SendClose()
        Catch ex As Exception
        End Try
        MyWindow = Nothing
    End Sub

    Private Sub TimerVNCWin_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerVNCWin.Tick
        ' The viewer's window carries the computer name in its title.
        GetMyWindow(ComputerName)
        ' Once the window is found, both timers stop, the window is moved to myPos and the watch
        ' on the open window begins.
        If MyWindowIsOpen() = True Then
            TimerVNCWin.Stop()
            Timer_GetErrorWindow.Stop()
            MyWindow.Location = myPos
            VideoStarted = True
            ButtonCloseWindow.Enabled = True
            Video.ButtonVideoOff.Show()
            Link_Monitor.Close()
            Timer_IsRemoteWindowOpen.Start()
            ListBox_Computers.Cursor = Cursors.Hand
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub Timer_GetErrorWindow_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_GetErrorWindow.Tick
        ' Any other window of the viewer is its error message: it is closed and the viewer started
        ' again. The fifth attempt asks, as Timer_AudioQuery does, whether to give up.
        Dim VNCId As Integer
        ' Until the viewer process has an id the tick does nothing and the timer keeps polling.
        Try
            VNCId = Process_VNC.Id
        Catch ex As Exception
            Exit Sub
        End Try
        For Each ErrorWindow As SystemWindow In SystemWindow.AllToplevelWindows
            Dim IsError As Boolean = False
            Try
                ' Property reads on windows that close meanwhile can throw; such a window is
                ' simply skipped.
                IsError = ErrorWindow.Process.Id = VNCId AndAlso InStr(ErrorWindow.Title, ComputerName) = 0
            Catch ex As Exception
            End Try
            If IsError Then
                Timer_GetErrorWindow.Stop()
                ErrorWindow.SendClose()
                ' Attempts is raised in StartVNC, so the question comes once it reaches 5; any
                ' answer but GetText(23) gives up and restores the list and cursors.
                If Attempts > 4 Then
                    TimerVNCWin.Stop()
                    Dim result As String = ShowRequest("VNC " & GetText(79) & " " & GetText(80), GetText(22), GetText(23), "", False, 2)
                    If Not result = GetText(23) Then
                        Link_Monitor.Close()
                        ListBox_Computers.Cursor = Cursors.Hand
                        ListBox_Computers.Enabled = True
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If
                    ' Retrying resets the count, so StartVNC raises it to 1 and the user is asked
                    ' again after four more failures.
                    Attempts = 0
                End If
                ' StartVNC restarts both timers, so polling resumes for the new viewer process.
                StartVNC()
                Exit Sub
            End If
        Next
    End Sub

#End Region

End Class
