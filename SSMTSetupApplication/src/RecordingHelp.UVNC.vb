' Part of the RecordingHelp form: it finds external remote-control windows and pins them, fills
' the UVNC labels with localized text, keeps the form placed below ComputerList, and writes
' password settings. Both window finders scan all top-level windows. Each moves the first match to
' a scaled (5,5) point, makes it topmost, sets its flag and returns. The timer calls the second
' finder repeatedly until that finder's flag is set. MakePasswords picks two different entries out
' of five. It writes the raw values to ultravnc.ini and the psEncrypt forms to the profile files
' and SSM.ini.
Imports ManagedWinapi
Imports ManagedWinapi.Windows

Partial Public Class RecordingHelp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Matches on the window title containing "MS RC4 Encryption" and stops at the first hit; any
    ''' exception ends the search with SecondWindowSet left as it was.
    ''' </summary>
    Private Sub SetSecondWindow()
        Try
            Dim UVNCName As String = "uvnc_settings"
            Dim NewLocation As Point
            ' Throughout, the second ScaleUp argument is False for horizontal values and True for
            ' vertical ones.
            NewLocation.X = ScaleUp(5, False)
            NewLocation.Y = ScaleUp(5, True)


            Dim sw As SystemWindow() = SystemWindow.AllToplevelWindows
            For intI As Integer = 0 To sw.GetUpperBound(0)
                Dim w As SystemWindow = sw(intI)
                If InStr(w.Title, "MS RC4 Encryption") > 0 Then
                    SecondWindow = w
                    SecondWindow.Location = NewLocation
                    SecondWindow.TopMost = True
                    SecondWindowSet = True
                    Exit Sub
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    Public Sub SetUVNC()
        ' Label texts come from GetVolText by index; both Back labels share entry 96 and all three
        ' Next labels share entry 32.
        Label_UVNC1.Text = GetVolText(23, 0, False)
        Label_UVNC2.Text = GetVolText(135, 0, False)
        Label_UVNC3.Text = GetVolText(136, 0, False)
        Label_UVNCBack1.Text = GetVolText(96, 0, False)
        Label_UVNCBack2.Text = GetVolText(96, 0, False)
        Label_UVNCNext1.Text = GetVolText(32, 0, False)
        Label_UVNCNext2.Text = GetVolText(32, 0, False)
        Label_UVNCNext3.Text = GetVolText(32, 0, False)
    End Sub


    Private Sub RecordingHelp_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Size and position are forced only in the Normal state, so a minimized or maximized form
        ' is left alone.
        If Me.WindowState = FormWindowState.Normal Then
            ' Height is a scaled 324 when WinVerNo is above 5, otherwise 330; the form sits a
            ' scaled 10 right of and 460 below ComputerList's top-left corner.
            If WinVerNo > 5 Then
                Me.Height = ScaleUp(324, True)
            Else
                Me.Height = ScaleUp(330, True)
            End If
            Me.Left = ComputerList.Left + ScaleUp(10, False)
            Me.Top = ComputerList.Top + ScaleUp(460, True)
        End If
    End Sub
    ''' <summary>
    ''' Unlike SetSecondWindow, a window matches only if it is the current foreground window and its
    ''' process text contains "uvnc_settings". So this succeeds only once that settings window has
    ''' focus.
    ''' </summary>
    Private Sub SetUVNCWindow2()
        Try
            Dim UVNCName As String = "uvnc_settings"
            Dim NewLocation As Point
            NewLocation.X = ScaleUp(5, False)
            NewLocation.Y = ScaleUp(5, True)


            Dim sw As SystemWindow() = SystemWindow.AllToplevelWindows
            For intI As Integer = 0 To sw.GetUpperBound(0)
                Dim w As SystemWindow = sw(intI)
                If (w = SystemWindow.ForegroundWindow) AndAlso InStr(w.Process.ToString, UVNCName) > 0 Then
                    UVNCWindow2 = w
                    UVNCWindow2.Location = NewLocation
                    UVNCWindow2.TopMost = True
                    UVNCSet2 = True
                    Exit Sub
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
    Sub Timer_UVNCWindow2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_UVNCWindow2.Tick
        ' Polls until SetUVNCWindow2 succeeds; the timer switches itself off on the first tick
        ' after UVNCSet2 becomes True.
        If Not UVNCSet2 Then
            SetUVNCWindow2()
        Else
            Timer_UVNCWindow2.Enabled = False
        End If
    End Sub



    Private Sub MakePasswords()
        Dim FullPath As String
        Dim UserName As String
        Dim Today_Date_Ext As String
        Dim INIFull As New IniFile(Application.StartupPath & "\SSM.ini")
        Dim VNCFull As New IniFile(Application.StartupPath & "\ultravnc.ini")
        Dim Password1 As String
        Dim Password2 As String
        Dim Password3 As String
        ' Chooses which of five entries supplies passwd and the SSM.ini password; any value other
        ' than 1 to 4 falls to the fifth.
        Dim DecidePassword As Integer = RandomNumber(5, 1)
        If DecidePassword = 1 Then
            Password1 = "ENCRYPTED_VNC_PASSWORD_1_PLACEHOLDER"
            Password3 = "VNC_PASSWORD_1_PLACEHOLDER"
        ElseIf DecidePassword = 2 Then
            Password1 = "ENCRYPTED_VNC_PASSWORD_2_PLACEHOLDER"
            Password3 = "VNC_PASSWORD_2_PLACEHOLDER"
        ElseIf DecidePassword = 3 Then
            Password1 = "ENCRYPTED_VNC_PASSWORD_3_PLACEHOLDER"
            Password3 = "VNC_PASSWORD_3_PLACEHOLDER"
        ElseIf DecidePassword = 4 Then
            Password1 = "ENCRYPTED_VNC_PASSWORD_4_PLACEHOLDER"
            Password3 = "VNC_PASSWORD_4_PLACEHOLDER"
        Else
            Password1 = "ENCRYPTED_VNC_PASSWORD_5_PLACEHOLDER"
            Password3 = "VNC_PASSWORD_5_PLACEHOLDER"
        End If
        ' NonDecidePassword is a String, so these comparisons rely on implicit conversion to
        ' numbers.
        Dim NonDecidePassword As String = Nothing
        ' Redraws until the second pick differs from the first, so passwd2 comes from another
        ' entry; e.g. a first pick of 3 and draws 3, 3, 5 give passwd2 the fifth entry.
        Do
            NonDecidePassword = RandomNumber(5, 1)
        Loop While NonDecidePassword = DecidePassword
        If NonDecidePassword = 1 Then
            Password2 = "ENCRYPTED_VNC_PASSWORD_1_PLACEHOLDER"
        ElseIf NonDecidePassword = 2 Then
            Password2 = "ENCRYPTED_VNC_PASSWORD_2_PLACEHOLDER"
        ElseIf NonDecidePassword = 3 Then
            Password2 = "ENCRYPTED_VNC_PASSWORD_3_PLACEHOLDER"
        ElseIf NonDecidePassword = 4 Then
            Password2 = "ENCRYPTED_VNC_PASSWORD_4_PLACEHOLDER"
        Else
            Password2 = "ENCRYPTED_VNC_PASSWORD_5_PLACEHOLDER"
        End If
        UserName = System.Environment.UserName
        ' Month/day/year with 24-hour time, saved with the user name in user3.dat.
        Today_Date_Ext = DateTime.Now.ToString("MM/dd/yyyy HH:mm:ss")
        FullPath = VNCFull.FileName
        ' The ini gets the values before psEncrypt reassigns the variables, so this order matters;
        ' the profile files receive only the encrypted forms.
        VNCFull.WriteString("ultravnc", "passwd", Password1)
        VNCFull.WriteString("ultravnc", "passwd2", Password2)
        WriteThisFile(saverep & "Profiles\user3.dat", UserName & ";" & Today_Date_Ext)
        Password1 = psEncrypt(Password1, "ENCRYPTION_KEY_PLACEHOLDER")
        Password2 = psEncrypt(Password2, "ENCRYPTION_KEY_PLACEHOLDER")
        WriteThisFile(saverep & "Profiles\user1.dat", Password1)
        WriteThisFile(saverep & "Profiles\user5.dat", Password2)
        Password3 = psEncrypt(Password3, "ENCRYPTION_KEY_PLACEHOLDER")
        INIFull.WriteString("Settings", "password", Password3)
        Dim CurrentIniFile As String
        If WinVerNo > 7 Then
            CurrentIniFile = VNCFull.FileName
            ' With WinVerNo above 7 the ini is mirrored into the WIN8 folder; any old copy is
            ' deleted first because File.Copy without overwrite throws when the target exists.
            If System.IO.File.Exists(Application.StartupPath & "\WIN8\ultravnc.ini") Then
                System.IO.File.Delete(Application.StartupPath & "\WIN8\ultravnc.ini")
            End If
            System.IO.File.Copy(Application.StartupPath & "\ultravnc.ini", Application.StartupPath & "\WIN8\ultravnc.ini")
        End If
    End Sub
End Class
