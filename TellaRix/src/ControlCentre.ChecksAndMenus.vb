' Runs the control form's startup, licence and update checks, its help and information menus, and
' the timers that watch the audio link. Timer_ShowSplash starts things off. CheckInput checks the
' recording device and then starts BackgroundWorker_Updates. DoWork only sets
' TeacherUpdateAvailable and StudentUpdateAvailable, and RunWorkerCompleted reads and clears them
' on the UI thread. ReadLicense relies on the small lookup functions below it, which turn
' characters into numbers and turn numbers into items of four list boxes. Timer_AudioQuery and
' TimerCheckAudioStarted share Attempts, and either one stops both timers when it finishes.
Option Explicit On
Imports System.IO

Partial Class ControlCentre
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The timer stops itself first, so it fires only once. The form's opacity then decides between
    ''' showing the splash and closing down with nothing visible.
    ''' </summary>
    Private Sub Timer_ShowSplash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_ShowSplash.Tick

        Timer_ShowSplash.Stop()
        Dim aProc() As Process
        Dim proc As Process
        Try
            ' Every running process with this name is killed. Any exception, such as a process
            ' that cannot be ended, is swallowed so that startup carries on.
            aProc = System.Diagnostics.Process.GetProcessesByName("Student-Screen-Monitor_Teacher_Starter2")
            For Each proc In aProc
                proc.Kill()
            Next
        Catch ex As Exception

        End Try


        If Me.Opacity <> 0 Then

            ' The flag is set on IntercomInfo before it is shown, so the form can read it when it
            ' appears.
            IntercomInfo.CheckInput = True
            IntercomInfo.Panel_Splash.Show()
            IntercomInfo.Show()
        Else

            ' In the zero-opacity case, IntercomInfo is loaded unseen for half a second and
            ' closed, and then the whole application exits.
            IntercomInfo.Opacity = 0
            IntercomInfo.Show()
            Sleep(500)
            IntercomInfo.Close()

            Try
                Me.Close()
                System.Windows.Forms.Application.Exit()
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Windows versions where WinVerNo is 5 or lower skip the device check. So does an empty
    ''' DeviceMic entry in MWA_vol.ini.
    ''' </summary>
    Public Sub CheckInput()


        Dim ip As New IniFile(Application.StartupPath & "\MWA_vol.ini")

        If WinVerNo > 5 Then 'WINXP DOES NOT NEED AN INPUT DEVICE

            DeviceRequired = ip.GetString("Volume", "DeviceMic", vbNullString)

            If DeviceRequired <> vbNullString Then

                ' Only input device 0 is compared with the required name, so the required device
                ' must be the first one.
                Dim DeviceName As String = Volume_Controls.WaveIn.GetDeviceName(0)
                If DeviceName <> DeviceRequired Then

                    IntercomInfo.Close()
                    Dim VolumeWindow As String = ip.GetString("Volume", "VolWindowName", vbNullString)
                    Process_Win7Record.Start()


                    ' In text 54, $ is replaced by the required device name and £ by the volume
                    ' window name from the ini file. The message is shown after the recording
                    ' process starts, and then the application exits.
                    Dim MyText As String = GetText(54)
                    MyText = MyText.Replace("$", DeviceRequired & "...")
                    MyText = MyText.Replace("£", VolumeWindow)
                    ShowRequest(MyText, "", "", "", False, 2)

                    Try
                        Me.Close()
                        System.Windows.Forms.Application.Exit()
                    Catch ex As Exception

                    End Try
                    Exit Sub
                End If
            End If
        End If

        ' Volume_Controls is loaded at opacity 0 for 500 ms and closed. Its opacity is then set
        ' back to 1 so that a later Show is visible.
        Volume_Controls.Opacity = 0
        Volume_Controls.Show()
        Sleep(500)
        Volume_Controls.Close()
        Volume_Controls.Opacity = 1
        ' RunWorkerAsync throws if the worker is still busy, so this path must not be reached
        ' twice while an update check is running.
        BackgroundWorker_Updates.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Returns a string. The registry value is decrypted into a file-time count. A date on or after
    ''' today gives the expiry date as text, and a past date gives "Fail;" plus the date. A "0", a
    ''' missing value or any failure gives "invalid".
    ''' </summary>
    Private Function CheckExpiryDate()

        Try
            Dim A_String As String = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\AppID\{12C7938E-D7bA-41C6-A37A-A5E4E6-809D4C}", "FCLO", Nothing)


            A_String = psDecrypt(A_String, "ChangeMoi!")


            If A_String <> "0" Then

                ' The implicit String-to-Long conversion throws on text that is not numeric, which
                ' lands in Catch and returns "invalid".
                Dim Expiry_FileTime As Long = A_String
                Dim TodayDate As DateTime = Now

                Dim Expiry_Date As DateTime = DateTime.FromFileTime(Expiry_FileTime)
                ' Compare is negative when today is earlier than the expiry, zero when the two are
                ' equal and positive once the expiry has passed.
                Dim Result As Integer = DateTime.Compare(TodayDate, Expiry_Date)

                If Result < 0 Then
                    Return CStr(Expiry_Date)

                ElseIf Result = 0 Then
                    Return CStr(Expiry_Date)

                Else
                    Return "Fail;" & Expiry_Date.ToString

                End If
            Else
                Return "invalid"
            End If

        Catch ex As Exception
            Return "invalid"
        End Try


    End Function

    Private Sub ReadLicense()

        IntercomInfo.Label_Title.Text = GetText(57)
        Dim fo As System.Drawing.Font
        ' The details label takes the title label's font family at 20.25 points, in italic.
        Dim sng As Single = 20.25
        fo = IntercomInfo.Label_Title.Font
        IntercomInfo.Label_Details.Font = New Font(fo.FontFamily, sng, FontStyle.Italic)
        IntercomInfo.Label_Details.TextAlign = ContentAlignment.MiddleLeft

        Dim NameLine, Name, AllLine As String
        Dim StartPos, EndPos, StartFrom, StartTime As Byte
        Dim Code, Message As String

        Dim KeyChar As Char
        Dim BoxKey As Byte
        Dim TheMessageBoxKey, Serial As String
        Dim TheSerialBoxKey As Byte

        Dim MyLicenseFile As String = ReadThisFile(SSMrep & "SSM.clf")
        Dim Lines() As String = Nothing
        Name = Nothing
        Code = Nothing

        If MyLicenseFile <> Nothing Then 'find the name in the licence file

            ' Splitting only on carriage returns leaves each following line starting with a line
            ' feed, which is why every line taken is trimmed.
            Lines = MyLicenseFile.Split(Chr(13)) 'Each line is a paragraph
            AllLine = Lines(2).Trim 'get the line
            TheMessageBoxKey = Lines(1).Trim
            KeyChar = TheMessageBoxKey.Chars(3) 'get the box char
            BoxKey = BoxKeyFromBoxChar(KeyChar)

            StartFrom = GetValueFromCharInLine(AllLine, 7) 'Find start from which seperator in the line

            'Now extract the message from the paragraph
            StartPos = GetValueFromCharInLine(AllLine, 5) 'Which séparator starts the file

            ' The file must have at least 21 lines. A shorter file throws here, and nothing in
            ' this method catches it.
            Name = Lines(20).Trim

            Code = CodeFromNumber(6, BoxKey)
            ' The key comes from item 6 of the chosen list box, so that box must hold at least
            ' seven items.
            Name = psDecrypt(Name, Code)

            If Name = "0" Then
                TheSerialBoxKey = 0
            End If
        Else
            TheSerialBoxKey = 0
        End If
        ' Lines stays Nothing only when the file text is empty, and then TheSerialBoxKey keeps 0,
        ' which leads to the failure branch.
        If Lines IsNot Nothing Then
            ' Example: a character that maps to 3 makes StartFrom 8, and line index 7 is read. A
            ' character not in the table maps to 0, which gives line index 4.
            StartFrom += 5
            Dim RemoveCode As String = Lines(StartFrom - 1).Trim
            ' StartPos is a 1-based column. If the character is not in the table, StartPos is 0
            ' and Substring(-1, 5) throws.
            Dim StartHere As String = RemoveCode.Substring(StartPos - 1, 5)

            If Name.Length < 5 Then
                Serial = Code
            Else
                Serial = Name.Chars(2) & Name.Chars(1) & Name.Chars(3) & Name.Chars(0) & Name.Chars(4)
            End If

            ' FindStringExact returns -1 when nothing matches, so a code that is not found gives 0
            ' and fails the check below.
            TheSerialBoxKey = NumberFromCode(StartHere, BoxKey) + 1
        End If
        If TheSerialBoxKey = 0 Then

            ShowRequest(GetText(58), "&OK", "", "", False, 0)

            Try
                Me.Close()
                System.Windows.Forms.Application.Exit()
            Catch ex As Exception

            End Try
        Else

            IntercomInfo.Label_Details.Text = GetText(59) & " " & Name & " " & GetText(60)

        End If

    End Sub

    ''' <summary>
    ''' Maps the character to box selector 1, 2 or 3. Any other character gives 4.
    ''' </summary>
    Private Function BoxKeyFromBoxChar(ByVal BoxChar As Char)
        If BoxChar = "8" Or BoxChar = "H" Then
            Return 1
        ElseIf BoxChar = "6" Or BoxChar = "L" Then
            Return 2
        ElseIf BoxChar = "2" Or BoxChar = "P" Then
            Return 3
        Else
            Return 4
        End If
    End Function

    ''' <summary>
    ''' Reads the character at the zero-based index TheKeyChar and maps it through a fixed table to
    ''' a number from 1 to 12. A character not in the table returns 0, the default for Byte. An
    ''' index past the end of the line throws.
    ''' </summary>
    Function GetValueFromCharInLine(ByVal TheLine As String, ByVal TheKeyChar As Byte)
        Dim Chars As Char = TheLine.Chars(TheKeyChar)
        Dim TheByte As Byte
        If Chars = "C" Or Chars = "L" Or Chars = "O" Then
            TheByte = 1
        ElseIf Chars = "F" Or Chars = "H" Or Chars = "E" Then
            TheByte = 2
        ElseIf Chars = "M" Or Chars = "0" Or Chars = "4" Then
            TheByte = 3
        ElseIf Chars = "S" Or Chars = "7" Or Chars = "X" Then
            TheByte = 4
        ElseIf Chars = "N" Or Chars = "B" Or Chars = "3" Then
            TheByte = 5

        ElseIf Chars = "5" Or Chars = "Q" Or Chars = "9" Then
            TheByte = 6
        ElseIf Chars = "D" Or Chars = "U" Or Chars = "8" Then
            TheByte = 7
        ElseIf Chars = "1" Or Chars = "Y" Or Chars = "6" Then
            TheByte = 8
        ElseIf Chars = "2" Or Chars = "Z" Or Chars = "G" Then
            TheByte = 9
        ElseIf Chars = "A" Or Chars = "I" Or Chars = "W" Then
            TheByte = 10
        ElseIf Chars = "J" Or Chars = "V" Or Chars = "T" Then
            TheByte = 11
        ElseIf Chars = "P" Or Chars = "K" Or Chars = "R" Then
            TheByte = 12

        End If
        Return TheByte
    End Function

    ''' <summary>
    ''' Selector 1 uses ListBox4, 2 uses ListBox3, 3 uses ListBox1 and anything else uses ListBox2,
    ''' the same mapping as CodeFromNumber. The result is the index of the exact match, or -1 if
    ''' there is none.
    ''' </summary>
    Private Function NumberFromCode(ByVal TheCode As String, ByVal BoxKey As Byte)

        Dim TheNumber As Integer

        If BoxKey = 1 Then

            TheNumber = ListBox4.FindStringExact(TheCode)
        ElseIf BoxKey = 2 Then
            TheNumber = ListBox3.FindStringExact(TheCode)
        ElseIf BoxKey = 3 Then

            TheNumber = ListBox1.FindStringExact(TheCode)
        Else

            TheNumber = ListBox2.FindStringExact(TheCode)
        End If

        Return TheNumber
    End Function

    ''' <summary>
    ''' Items(TheNumber) throws when the index is outside the box's item range.
    ''' </summary>
    Private Function CodeFromNumber(ByVal TheNumber As Integer, ByVal BoxKey As Byte)

        Dim TheCode As String

        If BoxKey = 1 Then
            TheCode = ListBox4.Items(TheNumber)
        ElseIf BoxKey = 2 Then
            TheCode = ListBox3.Items(TheNumber)
        ElseIf BoxKey = 3 Then
            TheCode = ListBox1.Items(TheNumber)
        Else
            TheCode = ListBox2.Items(TheNumber)
        End If


        Return TheCode
    End Function

    ''' <summary>
    ''' Returns True if at least one process has the name. An empty array leaves the Boolean at its
    ''' default of False.
    ''' </summary>
    Private Function LookForProg(ByVal ProgName As String)

        Dim aProc() As Process
        Dim proc As Process
        Dim IsRunning As Boolean
        aProc = System.Diagnostics.Process.GetProcessesByName(ProgName)
        For Each proc In aProc
            IsRunning = True
        Next

        Return IsRunning
    End Function


    ''' <summary>
    ''' Kills the same process as the splash timer but has no Try, so any exception reaches the
    ''' caller.
    ''' </summary>
    Private Sub KillStarter()

        Dim aProc() As Process
        Dim proc As Process

        aProc = System.Diagnostics.Process.GetProcessesByName("Student-Screen-Monitor_Teacher_Starter2")
        For Each proc In aProc
            proc.Kill()
        Next

    End Sub

    ''' <summary>
    ''' Both volume menu items share text 12.
    ''' </summary>
    Private Sub SetButtons()

        ButtonCall.Text = GetText(5)
        ButtonCloseWindow.Text = GetText(3)
        ButtonIntercom.Text = GetText(1)
        ButtonMessage.Text = GetText(2)
        ButtonQuit.Text = GetText(4)
        ButtonShutdown.Text = GetText(6)
        Label_Play.Text = GetText(8)
        Label_Pause.Text = GetText(7)
        Label_Microphone.Text = GetText(10)
        HelpEx.Text = GetText(11)
        OtherProgs.Text = GetText(77)
        ShowVolume.Text = GetText(12)
        ShowVolume2.Text = GetText(12)
        IntercomModes.Text = GetText(14)
        About.Text = GetText(15)
        General.Text = GetText(16)
    End Sub

    Private Sub HelpEx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpEx.Click
        HelpEx.ShowDropDown()
    End Sub
    
    Private Sub BackgroundWorker_Updates_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker_Updates.DoWork
        Try


            Dim NeedsUpdate = New IniFile(Application.StartupPath & "\update.ini")
            Dim FileVersion As String = NeedsUpdate.GetString("Release", "CurrentNo", vbNullString)
            Dim UpdateVersion, File1 As String

            ' DownloadFile does not overwrite an existing file by default, so any leftover
            ' temporary file must be removed first.
            If File.Exists(SSMrep & "TempText.txt") Then 'IT WAS ALWAYS CAUSING AN ERROR HERE
                File.Delete(SSMrep & "TempText.txt")
            End If
            My.Computer.Network.DownloadFile("http://branelio.com/update/SSMT/framework4/update.txt", SSMrep & "TempText.txt")

            Dim Reader As System.IO.StreamReader = New System.IO.StreamReader(SSMrep & "TempText.txt")
            File1 = Reader.ReadToEnd()
            Reader.Close()
            ' An empty download makes Chars(0) throw. The exception is caught and no flag is set.
            UpdateVersion = File1.Chars(0)

            If FileVersion = vbNullString Then
                FileVersion = UpdateVersion & ".0.1.0"
            Else
                FileVersion = UpdateVersion & FileVersion.Substring(1, 6)

            End If

            If FileVersion <> File1 Then TeacherUpdateAvailable = True
            File.Delete(SSMrep & "TempText.txt")

            ' The student check follows the same rule, using the SSMS key of Versions.ini. An
            ' exception in the teacher check skips this part.
            Dim Versions = New IniFile(SSMrep & "Versions.ini")

            My.Computer.Network.DownloadFile("http://branelio.com/update/SSMS/framework4/update.txt", SSMrep & "TempText.txt")

            Dim Reader2 As System.IO.StreamReader = New System.IO.StreamReader(SSMrep & "TempText.txt")
            File1 = Reader2.ReadToEnd()
            Reader2.Close()
            UpdateVersion = File1.Chars(0)

            FileVersion = Versions.GetString("Versions", "SSMS", vbNullString)

            If FileVersion = vbNullString Then
                FileVersion = UpdateVersion & ".0.1.0"
            Else
                FileVersion = UpdateVersion & FileVersion.Substring(1, 6)
            End If

            If FileVersion <> File1 Then StudentUpdateAvailable = True
            File.Delete(SSMrep & "TempText.txt")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork. Each flag is cleared before its message so that a later
    ''' run starts clean.
    ''' </summary>
    Private Sub BackgroundWorker_Updates_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker_Updates.RunWorkerCompleted

        If TeacherUpdateAvailable Then
            TeacherUpdateAvailable = False
            ShowRequest(GetText(55), "&OK", "", "", False, 2)

        End If
        If StudentUpdateAvailable Then
            StudentUpdateAvailable = False
            ShowRequest(GetText(56) & " " & GetText(82), "&OK", "", "", False, 2)

        End If

    End Sub

    Private Sub OtherProgs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherProgs.Click


        ShowRequest(GetText(76), "", "", "", False, 2)

    End Sub

    Private Sub General_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles General.Click
        ' Joins the general help texts, with a blank line between each one.
        ShowRequest(GetText(41) & vbCrLf & vbCrLf & GetText(43) & vbCrLf & vbCrLf & GetText(44) & vbCrLf & vbCrLf & GetText(45) & vbCrLf & vbCrLf & GetText(46) & vbCrLf & vbCrLf & GetText(47) & vbCrLf & vbCrLf & GetText(42), "", "", "", False, 2)
    End Sub

    Private Sub IntercomModes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntercomModes.Click
        ShowRequest(GetText(70) & vbCrLf & vbCrLf & GetText(71) & vbCrLf & GetText(48) & vbCrLf & GetText(49) & vbCrLf & GetText(51) & vbCrLf & GetText(52) & vbCrLf & GetText(53) & vbCrLf & vbCrLf & GetText(72), "", "", "", False, 2)
    End Sub

    Private Sub About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About.Click
        IntercomInfo.Panel_Splash.Show()
        IntercomInfo.Show()
    End Sub

    ''' <summary>
    ''' Shows for six seconds which intercom mode the student's computer uses (texts 48, 49 and 51
    ''' to 53 for modes 1 to 5; text 50 is the no-audio question's).
    ''' </summary>
    Private Sub ShowMode(ByVal Mode As Byte)
        ' Choose picks the text for modes 1 to 5. CloseWindow is set before Show so that
        ' IntercomInfo can act on it.
        IntercomInfo.Label_Mode.Text = GetText(70) & vbCrLf & GetText(Choose(Mode, 48, 49, 51, 52, 53)) & vbCrLf & vbCrLf & GetText(72)
        IntercomInfo.Label_Mode.Show()
        IntercomInfo.CloseWindow = True
        IntercomInfo.Show()
    End Sub

    Private Sub InternetVideo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternetVideo.Click
        ' The first two characters of DefaultLanguage choose the language of the help page that is
        ' opened.
        Dim myLanguage As String = DefaultLanguage(0) & DefaultLanguage(1)
        Process.Start("http://www.branelio.com/Help/SSMT_" & myLanguage & ".html#use")
    End Sub

    Private Sub Timer_IsRemoteWindowOpen_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_IsRemoteWindowOpen.Tick
        ' Polls until the remote window has closed, then re-enables the computer list and stops
        ' polling.
        If MyWindowIsOpen() = False Then
            Timer_IsRemoteWindowOpen.Stop()
            ListBox_Computers.Enabled = True
        End If
    End Sub

    Private Sub TimerPause_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPause.Tick
        ' Acts as a one-off delay before TimerVNCWin starts.
        TimerPause.Stop()
        TimerVNCWin.Start()
    End Sub

    Private Sub TimerCheckAudioStarted_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCheckAudioStarted.Tick
        ' Any received byte stops both timers, so the attempt count stops rising. The controls are
        ' restored only when IsAudio is set, and the mode is shown only when IntercomType differs
        ' from the one last shown.
        If IpClient.BytesReceived > 0 Then ' GOT SOMETHING !

            TimerCheckAudioStarted.Stop()
            Timer_AudioQuery.Stop() 'STOPS CONNECTION QUERIES
            If IsAudio = True Then
                Attempts = 0
                Link_Monitor.Close()
                HideInstructions()

                If MyWindowIsOpen() = True Then
                    Video.ButtonVideoOff.Show()
                Else
                    Video.ButtonVideoOff.Hide()
                End If
                If Separate = True Then
                    Video.Opacity = 1
                End If

                ButtonIntercom.Enabled = True
                ButtonMessage.Enabled = True
                ButtonCloseWindow.Enabled = True

                If HoldIntercomType <> IntercomType Then
                    HoldIntercomType = IntercomType
                    ShowMode(IntercomType)
                End If

                ListBox_Computers.Cursor = Cursors.Hand
                Me.Cursor = Cursors.Default

            End If

        End If

    End Sub

    Private Sub Timer_AudioQuery_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_AudioQuery.Tick
        ' The count rises once per tick. On the fifth tick, when Attempts reaches 5, both timers
        ' stop and the user is asked what to do.
        Attempts += 1
        UpdateProgress(Attempts) '^^ UPDATE THE MESSAGE USER
        If Attempts > 4 Then

            Timer_AudioQuery.Stop() 'STOPS CONNECTION QUERIES
            TimerCheckAudioStarted.Stop() 'STOPS CONNECITON CHECK

            Dim result As String = ShowRequest("AudioQuery " & GetText(50) & " " & GetText(80), GetText(22), GetText(23), "", False, 2)
            ' Any answer other than the button labelled with text 23 gives up. It deletes this
            ' computer's name.ini and restores the cursors and the list. Text 23 resets Attempts
            ' and retries through StartClient.
            If Not result = GetText(23) Then

                If System.IO.File.Exists(SSMrep & ComputerName & "\name.ini") Then System.IO.File.Delete(SSMrep & ComputerName & "\name.ini")

                Link_Monitor.Close()
                Me.Cursor = Cursors.Default
                Video.ButtonVideo.Cursor = Cursors.Hand
                Video.Opacity = 0
                CallStarted = False
                Me.Cursor = Cursors.Default
                ListBox_Computers.Cursor = Cursors.Hand
                ListBox_Computers.Enabled = True

            Else

                Attempts = 0
                StartClient()

            End If
        End If
    End Sub

    Private Sub UpdateProgress(ByVal Attempt As Integer)

        Dim MyMessage As String

        ' Attempts 1 and 2 show the short message. Attempt 3 and later add text 79 and padding.
        ' The number after ";" is the attempt count.
        If Attempt < 3 Then
            MyMessage = GetText(78) & " ... ;" & Attempt
        ElseIf Attempt = 0 Then
            MyMessage = "Médiacours Link ..."
        Else
            MyMessage = GetText(78) & " " & GetText(79) & "                                                                                                                    " & ";" & Attempt
        End If

        Link_Monitor.MyText = MyMessage
    End Sub

    Private Sub ControlCentre_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' Keeps the Video form docked against this form's left edge, with the tops aligned.
        Video.Left = Me.Left - Video.Width
        Video.Top = Me.Top
    End Sub

    Private Sub SeparateOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeparateOff.Click

        StopSeparate()

    End Sub

    Private Sub SeparateOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeparateOn.Click

        PrepSeparate()

    End Sub

End Class
