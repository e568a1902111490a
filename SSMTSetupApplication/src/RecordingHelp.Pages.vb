' Steps the user through several help sequences on one form, where the page in view is set by Pos,
' which Timer_Position copies into the horizontal scroll bar on every tick; the Next and GoStart
' buttons only change Pos. The XP and XR sequences end by minimizing this form and revealing
' controls on Volume_Setup. The UltraVNC sequence ends by closing the form, and FormClosing then
' installs new_rc4.key when UVNCNewKey was set. Two timers started in Shown attach SecondWindow
' again whenever it disappears.
Imports System.Runtime.InteropServices

Partial Public Class RecordingHelp
    Inherits Form

    ''' <summary>
    ''' MakePasswords runs first, so it happens even when the user stops here. If UVNCAlreadyDone,
    ''' the user is asked: any reply other than GetText(44) closes both UltraVNC windows and this
    ''' form, while GetText(44) sets UVNCNewKey and moves to the next page.
    ''' </summary>
    Private Sub Button_UVNCNext1_Click(sender As Object, e As EventArgs) Handles Button_UVNCNext1.Click
        MakePasswords()
        If UVNCAlreadyDone Then
            Dim Reply As String = ShowRequest(GetText(84), GetText(44), GetText(45), "", False, 2)
            If Not Reply = GetText(44) Then
                ShowRequest(GetText(87), "", "", "", False, 2)
                ' An exception from the first SendClose skips the second one; the error is
                ' swallowed and the form still closes.
                Try
                    ComputerList.UVNCWindow.SendClose()
                    SecondWindow.SendClose()
                Catch ex As Exception

                End Try
                Me.Close()
                Exit Sub
            Else
                UVNCNewKey = True
            End If

        End If
        ' Adds 635 scaled units to Pos; Timer_Position moves the horizontal scroll bar to the new
        ' value on its next tick.
        Pos = Pos + ScaleUp(635, False)
    End Sub
    ''' <summary>
    ''' Puts Volume_Setup back into the same layout XRNext produces, also showing
    ''' Label_DeviceToSelect. The form is minimized rather than closed, so its timers and state stay
    ''' alive.
    ''' </summary>
    Public Sub QuitHelp()
        ' WindowAbove is late-bound as Object, so a missing window or member only fails at run
        ' time, and that failure is swallowed. The window is moved only when its Process text
        ' contains rundll32.
        Try
            Dim WindowAbove As Object = Volume_Setup.VolWindow.WindowAbove
            Dim newlocation As New Point
            newlocation.X = ScaleUp(550, False)
            newlocation.Y = ScaleUp(400, True)
            If InStr(WindowAbove.Process.ToString, "rundll32") > 0 Then
                WindowAbove.Location = newlocation
            End If
        Catch ex As Exception

        End Try
        ' The controls are rearranged only while Volume_Setup is visible; NormalClose and
        ' minimizing happen either way.
        If Volume_Setup.Visible Then
            Volume_Setup.Button_Quit.Hide()
            Dim newlocation As New Point
            newlocation.X = ScaleUp(500, False)
            newlocation.Y = ScaleUp(400, True)
            If Volume_Setup.VolWindow IsNot Nothing Then Volume_Setup.VolWindow.Location = newlocation
            Volume_Setup.ListBox_Mixers.Show()
            Volume_Setup.ListBox_DestLines.Show()
            Volume_Setup.Label_Box1.Show()
            Volume_Setup.Label_Box2.Show()
            Volume_Setup.Label_DeviceToSelect.Show()
            Volume_Setup.Label_RecordingInstructions.Show()
            Volume_Setup.Button_Examples.Show()
            Volume_Setup.Button_Fail.Show()
            Volume_Setup.Label_Instructions2.Hide()
            Volume_Setup.Button_Skip.Hide()
        End If
        NormalClose = True

        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Runs on every tick, so a change to Pos shows up within one timer interval. Pos has to stay
    ''' inside the scroll bar's Minimum..Maximum range, because setting Value outside it throws.
    ''' </summary>
    Private Sub Timer_Position_Tick(sender As Object, e As EventArgs) Handles Timer_Position.Tick
        Me.HorizontalScroll.Value = Pos
    End Sub

    ''' <summary>
    ''' Setting Pos to 0 returns the strip to its leftmost page.
    ''' </summary>
    Private Sub Button_XPGoStart_Click(sender As Object, e As EventArgs) Handles Button_XPGoStart.Click
        Pos = 0
    End Sub
    Private Sub Button_XRGoStart_Click(sender As Object, e As EventArgs) Handles Button_XRGoStart.Click
        Pos = 0
    End Sub

    ''' <summary>
    ''' Wired to MouseUp rather than Click, so only a mouse release starts XPNext; pressing the
    ''' button from the keyboard does not.
    ''' </summary>
    Private Sub Button_XPNext7_MouseUp(sender As Object, e As MouseEventArgs) Handles Button_XPNext7.MouseUp
        XPNext()
    End Sub
    Private Sub Button_XRNext7_MouseUp(sender As Object, e As MouseEventArgs) Handles Button_XRNext7.MouseUp
        XRNext()
    End Sub
    ''' <summary>
    ''' Minimizes the help and reveals the test controls on Volume_Setup. Focus goes to
    ''' Button_Continue, so pressing Enter there continues.
    ''' </summary>
    Public Sub XPNext()
        Me.WindowState = FormWindowState.Minimized
        Volume_Setup.Label_Instructions.Show()
        Volume_Setup.Label_Instructions2.Hide()
        Volume_Setup.Button_Continue.Show()
        Volume_Setup.TrackBar1.Show()
        Volume_Setup.CheckBox1.Show()
        Volume_Setup.Label_Primary.Show()
        Volume_Setup.TrackBar_Test.Show()
        Volume_Setup.Label_Test_Instruction.Show()
        Volume_Setup.CheckBox_Test.Show()
        Volume_Setup.Button_Skip.Hide()
        Volume_Setup.Button_Continue.Focus()
    End Sub

    ''' <summary>
    ''' Uses the same scaled 500,400 placement for VolWindow as QuitHelp and shows the same set of
    ''' controls except Label_DeviceToSelect. Focus ends on Button_Examples.
    ''' </summary>
    Public Sub XRNext()
        Me.WindowState = FormWindowState.Minimized
        Dim newlocation As New Point
        newlocation.X = ScaleUp(500, False)
        newlocation.Y = ScaleUp(400, True)
        Volume_Setup.Button_Quit.Hide()
        If Volume_Setup.VolWindow IsNot Nothing Then Volume_Setup.VolWindow.Location = newlocation
        Volume_Setup.Label_RecordingInstructions.Show()
        Volume_Setup.ListBox_Mixers.Show()
        Volume_Setup.ListBox_DestLines.Show()
        Volume_Setup.Label_Box1.Show()
        Volume_Setup.Label_Box2.Show()
        Volume_Setup.Label_Instructions2.Hide()
        Volume_Setup.Button_Examples.Show()
        Volume_Setup.Button_Fail.Show()
        Volume_Setup.Button_Skip.Hide()
        Volume_Setup.Button_Examples.Focus()
    End Sub

    Private Sub RecordingHelp_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Runs only when the UltraVNC panel is showing, a new key was requested through either
        ' UVNC Next button, and the program is not shutting down.
        If Panel_UVNCHelp.Visible And UVNCNewKey And Not ShutDown Then
            ' Attributes are reset to Normal before each Delete, because deleting a read-only file
            ' fails.
            If IO.File.Exists(Application.StartupPath & "\new_rc4.key") Then
                If IO.File.Exists(saverep & "Profiles\user2.dat") Then
                    IO.File.SetAttributes(saverep & "Profiles\user2.dat", IO.FileAttributes.Normal)
                    IO.File.Delete(saverep & "Profiles\user2.dat")
                End If
                If IO.File.Exists(Application.StartupPath & "\RC4.key") Then
                    IO.File.SetAttributes(Application.StartupPath & "\RC4.key", IO.FileAttributes.Normal)
                    IO.File.Delete(Application.StartupPath & "\RC4.key")
                End If
                ' The copy must come before the rename, because the rename removes new_rc4.key.
                ' RC4.key was deleted above because RenameFile fails when the target name already
                ' exists.
                IO.File.Copy(Application.StartupPath & "\new_rc4.key", saverep & "Profiles\user2.dat", True)
                My.Computer.FileSystem.RenameFile(Application.StartupPath & "\new_rc4.key", "RC4.key")
                ' The encryption plugin chosen in the UltraVNC settings is what the viewer is started with.
                Dim SSMini As New IniFile(Application.StartupPath & "\SSM.ini")
                SSMini.WriteString("Settings", "EncryptionFile", New IniFile(Application.StartupPath & "\ultravnc.ini").GetString("admin", "DSMPlugin", Nothing))
                ' When WinVerNo is above 7, a second copy goes into the WIN8 folder. This Copy has
                ' no overwrite flag, so any old copy is deleted first.
                If WinVerNo > 7 Then
                    If IO.File.Exists(Application.StartupPath & "\WIN8\RC4.key") Then
                        IO.File.SetAttributes(Application.StartupPath & "\WIN8\RC4.key", IO.FileAttributes.Normal)
                        IO.File.Delete(Application.StartupPath & "\WIN8\RC4.key")
                    End If
                    IO.File.Copy(Application.StartupPath & "\RC4.key", Application.StartupPath & "\WIN8\RC4.key")
                End If
                If Not UVNCAlreadyDone Then
                    ShowRequest(GetText(80), "", "", "", False, 2)
                Else
                    ShowRequest(GetText(86), "", "", "", False, 2)
                End If
            Else
                ' If new_rc4.key is missing, the close is cancelled, the pages return to the
                ' start, and the UltraVNC settings process is started again, so the sequence
                ' repeats.
                ShowRequest(GetText(79), "", "", "", False, 2)
                Try
                    SecondWindow.SendClose()
                    ComputerList.UVNCWindow.SendClose()
                Catch ex As Exception

                End Try
                Pos = 0
                ComputerList.Process_UVNC_Settings.Start()
                e.Cancel = True
                Exit Sub
            End If
            ' Reached only after the key files have been replaced and the message shown.
            Try
                SecondWindow.SendClose()
                ComputerList.UVNCWindow.SendClose()
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub RecordingHelp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Height depends on WinVerNo. For example, 6 gives ScaleUp(324, True) and 5 gives
        ' ScaleUp(330, True).
        If WinVerNo > 5 Then
            Me.Height = ScaleUp(324, True)
        Else
            Me.Height = ScaleUp(330, True)
        End If

        ' The Unblock page sits at the left screen edge. The other pages sit 10 scaled units to
        ' the right of ComputerList's left edge, and in every case the form is placed 440 scaled
        ' units below ComputerList's top.
        If Panel_Unblock.Visible Then
            Me.Left = 0
        Else
            Me.Left = ComputerList.Left + ScaleUp(10, False)
        End If
        Me.Top = ComputerList.Top + ScaleUp(440, True)
        SetLabels()
        If Panel_HideServer.Visible Or Panel_Unblock.Visible Then Me.BackColor = Color.MistyRose
    End Sub

    Private Sub RecordingHelp_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Clearing the flag and enabling both timers makes Timer_SetSecondWindow call
        ' SetSecondWindow until the flag becomes True.
        SecondWindowSet = False
        Timer_SetSecondWindow.Enabled = True
        Timer_GetSecondWindow.Enabled = True
    End Sub

    Private Sub Button_UVNCNext3_Click(sender As Object, e As EventArgs) Handles Button_UVNCNext3.Click
        ' Each SendClose has its own Try, so a failure on the first window does not stop the
        ' second from closing. Close then raises FormClosing, which installs the key if UVNCNewKey
        ' is set.
        Try
            ComputerList.UVNCWindow.SendClose()
        Catch ex As Exception

        End Try
        Try
            UVNCWindow2.SendClose()
        Catch ex As Exception

        End Try
        NormalClose = True
        Me.Close()
    End Sub

    Private Sub SetLabels()
        Me.Text = GetText(5)
        ' Images are chosen by WinVerNo > 5, but the label set is chosen by WinVerNo = 5. So 5
        ' gets XP images and XP labels, 6 or more gets the other images and the numbered labels,
        ' and below 5 gets XP images with the numbered labels.
        If WinVerNo > 5 Then
            Button_FirewallBlocking.BackgroundImage = My.Resources.Blocked7
            Button_Exceptions.BackgroundImage = My.Resources.Exceptions
            Label_Exceptions.Text = GetText(88)
        Else
            Button_FirewallBlocking.BackgroundImage = My.Resources.BlockedXP
            Button_Exceptions.BackgroundImage = My.Resources.ExceptionsXP
            Label_Exceptions.Text = GetText(89)
        End If
        ' CompensationSpanish is True only when DefaultLanguage exactly equals "ESPAÑOL". Each
        ' Next label then moves 32 pixels left, unscaled. The shift adds up if SetLabels runs more
        ' than once.
        Dim CompensationSpanish As Boolean
        If DefaultLanguage = "ESPAÑOL" Then
            CompensationSpanish = True
        End If
        If WinVerNo = 5 Then
            Label_info.Text = GetVolText(56)
            Label_info3.Text = GetVolText(56)
            Label_XPBack1.Text = GetVolText(96)
            Label_XPBack2.Text = GetVolText(96)
            Label_XPBack3.Text = GetVolText(96)
            Label_XPBack4.Text = GetVolText(96)
            Label_XPBack5.Text = GetVolText(96)
            Label_XPGoStart.Text = GetVolText(128)
            Label_XRGoStart.Text = GetVolText(128)

            Label_XPNext7.Text = GetVolText(32)
            Label_XRNext7.Text = GetVolText(32)
            Label_XPNext1.Text = GetVolText(32)
            If CompensationSpanish Then Label_XPNext1.Left -= 32
            Label_XPNext2.Text = GetVolText(32)
            If CompensationSpanish Then Label_XPNext2.Left -= 32
            Label_XPNext3.Text = GetVolText(32)
            If CompensationSpanish Then Label_XPNext3.Left -= 32
            Label_XPNext4.Text = GetVolText(32)
            If CompensationSpanish Then Label_XPNext4.Left -= 32
            Label_XPNext5.Text = GetVolText(32)
            If CompensationSpanish Then Label_XPNext5.Left -= 32
            Label_XPNext6.Text = GetVolText(32)
            If CompensationSpanish Then Label_XPNext6.Left -= 32

            Label_XRBack1.Text = GetVolText(96)
            Label_XRBack2.Text = GetVolText(96)
            Label_XRBack3.Text = GetVolText(96)
            Label_XRBack4.Text = GetVolText(96)
            Label_XRBack5.Text = GetVolText(96)

            Label_XRNext1.Text = GetVolText(32)
            If CompensationSpanish Then Label_XRNext1.Left -= 32
            Label_XRNext2.Text = GetVolText(32)
            If CompensationSpanish Then Label_XRNext2.Left -= 32
            Label_XRNext3.Text = GetVolText(32)
            If CompensationSpanish Then Label_XRNext3.Left -= 32
            Label_XRNext4.Text = GetVolText(32)
            If CompensationSpanish Then Label_XRNext4.Left -= 32
            Label_XRNext5.Text = GetVolText(32)
            If CompensationSpanish Then Label_XRNext5.Left -= 32
            Label_XRNext6.Text = GetVolText(32)
            If CompensationSpanish Then Label_XRNext6.Left -= 32

            Label_XP1.Text = GetVolText(68)
            Label_XP2.Text = GetVolText(69)
            Label_XP3.Text = GetVolText(70)
            Label_XP4.Text = GetVolText(71)
            Label_XP5.Text = GetVolText(72)
            Label_XP6.Text = GetVolText(73)
            Label_XP7.Text = GetVolText(74)
            Label_XR1.Text = GetVolText(75)
            Label_XR2.Text = GetVolText(76)
            Label_XR3.Text = GetVolText(77)
            Label_XR4.Text = GetVolText(78)
            Label_XR5.Text = GetVolText(79)
            Label_XR6.Text = GetVolText(80)
            Label_XR7.Text = GetVolText(81)
        Else
            Label_info2.Text = GetVolText(56)

            Label_Back1.Text = GetVolText(96)
            Label_Back2.Text = GetVolText(96)
            Label_Back3.Text = GetVolText(96)
            Label_Back4.Text = GetVolText(96)
            Label_Back5.Text = GetVolText(96)
            Label_Back6.Text = GetVolText(96)
            Label_Back7.Text = GetVolText(96)
            Label_Back8.Text = GetVolText(96)
            Label_Back9.Text = GetVolText(96)
            Label_Back10.Text = GetVolText(96)

            Label_Next1.Text = GetVolText(32)
            If CompensationSpanish Then Label_Next1.Left -= 32
            Label_Next2.Text = GetVolText(32)
            If CompensationSpanish Then Label_Next2.Left -= 32
            Label_Next3.Text = GetVolText(32)
            If CompensationSpanish Then Label_Next3.Left -= 32
            Label_Next4.Text = GetVolText(32)
            If CompensationSpanish Then Label_Next4.Left -= 32
            Label_Next5.Text = GetVolText(32)
            If CompensationSpanish Then Label_Next5.Left -= 32
            Label_Next6.Text = GetVolText(32)
            If CompensationSpanish Then Label_Next6.Left -= 32
            Label_Next7.Text = GetVolText(32)
            If CompensationSpanish Then Label_Next7.Left -= 32
            Label_Next8.Text = GetVolText(32)
            If CompensationSpanish Then Label_Next8.Left -= 32
            Label_Next9.Text = GetVolText(32)
            If CompensationSpanish Then Label_Next9.Left -= 32
            Label_Next10.Text = GetVolText(32)
            If CompensationSpanish Then Label_Next10.Left -= 32
            Label_Next11.Text = GetVolText(32)
            If CompensationSpanish Then Label_Next11.Left -= 32
            Label1.Text = GetVolText(57)
            Label10.Text = GetVolText(58)
            Label11.Text = GetVolText(59)
            Label2.Text = GetVolText(60)
            Label3.Text = GetVolText(61)
            Label4.Text = GetVolText(62)
            Label5.Text = GetVolText(63)
            Label6.Text = GetVolText(64)
            Label7.Text = GetVolText(65)
            Label8.Text = GetVolText(66)
            Label9.Text = GetVolText(67)
        End If
        ' The UltraVNC Next and Back labels are filled in whatever WinVerNo is.
        Label_UVNCNext1.Text = GetVolText(32)
        Label_UVNCNext2.Text = GetVolText(32)
        Label_UVNCNext3.Text = GetVolText(32)

        Label_UVNCBack1.Text = GetVolText(96)
        Label_UVNCBack2.Text = GetVolText(96)
    End Sub

    Private Sub Button_UVNCNext2_Click(sender As Object, e As EventArgs) Handles Button_UVNCNext2.Click
        ' Unlike UVNCNext1, this button asks nothing: it always marks that a new key is wanted
        ' before moving on a page.
        UVNCNewKey = True
        Pos = Pos + ScaleUp(635, False)
    End Sub

    ''' <summary>
    ''' One handler serves both the Unblock and HideServer close buttons.
    ''' </summary>
    Private Sub Button_CloseWindow_Click(sender As Object, e As EventArgs) Handles Button_UnblockClose.Click, Button_HideServerClose.Click
        NormalClose = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Treats any exception while reading ClassName, including a Nothing UVNCWindow, as the window
    ''' not being open.
    ''' </summary>
    Private Function FirstWindowIsOpen()
        Try
            Dim Dummy = ComputerList.UVNCWindow.ClassName
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Same test as FirstWindowIsOpen, applied to SecondWindow. Timer_GetSecondWindow uses it to
    ''' notice a lost window.
    ''' </summary>
    Private Function SecondWindowIsOpen()
        Try
            Dim Dummy = SecondWindow.ClassName
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub Timer_GetSecondWindow_Tick(sender As Object, e As EventArgs) Handles Timer_GetSecondWindow.Tick
        ' When SecondWindow is gone, the flag is cleared and the set timer is started again, so
        ' the window is searched for again on later ticks.
        If SecondWindowIsOpen() = False Then
            SecondWindowSet = False
            Timer_SetSecondWindow.Enabled = True
        End If
    End Sub

    Private Sub Timer_SetSecondWindow_Tick(sender As Object, e As EventArgs) Handles Timer_SetSecondWindow.Tick
        ' Calls SetSecondWindow on each tick until SecondWindowSet is True, then disables itself
        ' until Timer_GetSecondWindow enables it again.
        If Not SecondWindowSet Then
            SetSecondWindow()
        Else
            Timer_SetSecondWindow.Enabled = False
        End If
    End Sub

End Class
