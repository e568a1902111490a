' Runs the teacher program's startup checks, shutdown handling and first-use setup, and enumerates
' network resource names into NetworkNames. The Load handler checks the install folder and the
' Windows version, stops other programs, registers a control, finds the common folder in SSM.ini
' and checks the license file before setting up the buttons. WndProc sets Module1.ShutDown before
' closing so that FormClosing skips its setup-complete prompt during a Windows logoff. SSM.ini in
' the startup folder holds the state shared across starts: Common, Registered, SP, LocalDisk,
' SetupComplete and others. DefineCommonFolder stores the common folder path with a trailing
' backslash, and the other methods append file and folder names directly to it.
Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class ComputerList
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Windows sends message 17 to each top-level window when the session is about to end.
    ''' </summary>
    Shared WM_QUERYENDSESSION As Int32 = 17  ' Session is about to be ended message
    ''' <summary>
    ''' ShutDown is set before Close so the FormClosing handler does nothing. Errors from closing
    ''' are swallowed so the message still reaches MyBase.WndProc for default handling.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_QUERYENDSESSION Then
            ' System is shutting down or restarting; do cleanup here, 
            Module1.ShutDown = True
            Try
                Close()
                Application.Exit()
            Catch
            End Try
        End If
        MyBase.WndProc(m)
    End Sub
    ''' <summary>
    ''' Each step can end the program by calling Close and Application.Exit followed by Exit Sub, so
    ''' later steps run only when the earlier checks pass.
    ''' </summary>
    Private Sub ComputerList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Instring As String
        Dim Reply As String
        Dim Lang As String

        'setup screen
        ScaleW = Width / 812
        ' ScaleW, set just above, and ScaleH compare the current form size to an 812 by 768
        ' layout. A form 1218 pixels wide gives ScaleW 1.5.
        ScaleH = Height / 768

        ' The computer name later names this machine's subfolder under "machines" in the common
        ' folder.
        ComputerName = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\system\currentcontrolset\control\computername\computername", "computername", Nothing)
        Dim SSMini As IniFile = New IniFile(Application.StartupPath & "\SSM.ini")
        Lang = SSMini.GetString("Settings", "DefaultLanguage", Nothing)


        ' A culture name such as "en-GB" holds the language in characters 0 and 1 and the region
        ' in characters 3 and 4. "fr-CA" gives FRANÇAIS and "en-US" gives ENGLISH_US. Any
        ' unmatched culture also gives ENGLISH_US. GB is tested first, so any culture with region
        ' GB becomes ENGLISH.
        If Lang = Nothing Then
            DefaultLanguage = System.Globalization.CultureInfo.CurrentCulture.ToString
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
            ' A language set in SSM.ini is used exactly as written.
            DefaultLanguage = Lang
        End If
       
        Process_UVNC_Settings.StartInfo.FileName = Application.StartupPath & "\uvnc_settings.exe"

        ' Keeps the drive root of the system folder, so "C:\Windows\system32" gives "C:\" and then
        ' "C:\Program Files (x86)". The ProgramFiles special folder is used when that folder does
        ' not exist.
        Instring = Environment.GetFolderPath(Environment.SpecialFolder.System)
        Instring = Strings.Left(Instring, 3)
        StrProgramFilesPath = Instring & "Program Files (x86)"
        If Directory.Exists(StrProgramFilesPath) = False Then
            StrProgramFilesPath = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
        End If

        ' This is an exact string comparison, so the program runs only from the
        ' Student-Screen-Monitor_Teacher folder under that path. Otherwise text 90 is shown with
        ' "$" replaced by the actual startup path, and the program exits.
        If Application.StartupPath <> StrProgramFilesPath & "\Student-Screen-Monitor_Teacher" Then
            Instring = GetText(90)
            Instring = Instring.Replace("$", Application.StartupPath)
            ShowRequest(Instring, "", "", "", False, 0)
            Try
                Close()
                Application.Exit()
            Catch
            End Try
        Else
            KillProg("student-screen-monitor_teacher")
            Instring = System.Environment.OSVersion.ToString
            ' Matches substrings of a string such as "Microsoft Windows NT 6.1.7601 Service Pack
            ' 1", which gives 7. The branches are tested in order, and any version not listed,
            ' such as 10.0, is treated as 8.
            If InStr(Instring, "6.0") > 0 Then
                WinVerNo = 6
            ElseIf InStr(Instring, "6.1") > 0 Then
                WinVerNo = 7
            ElseIf InStr(Instring, "6.2") > 0 Then
                WinVerNo = 8
            ElseIf InStr(Instring, "5.1") > 0 Or InStr(Instring, "5.2") > 0 Or InStr(Instring, "5.0") > 0 Then
                WinVerNo = 5
            Else
                WinVerNo = 8
            End If

            ' The service pack notice is shown only once, because SP is written as "Done"
            ' afterwards.
            If WinVerNo = 5 And SSMini.GetString("Settings", "SP", Nothing) = Nothing Then
                Instring = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion", "CSDVersion", Nothing)
                ' This keeps the last character of CSDVersion, e.g. "Service Pack 2" gives "2"; with no
                ' service pack there is no CSDVersion, and Nothing counts as 0.
                If Instring <> Nothing Then Instring = Instring.Substring(Instring.Length - 1, 1)
                If Instring = 2 Then
                    ShowRequest(GetText(33), "", "", "", False, 0)
                ElseIf Instring = 1 Then
                    ShowRequest(GetText(34), "", "", "", False, 0)
                ElseIf Instring = 0 Or Instring = Nothing Then
                    ShowRequest(GetText(35), "", "", "", False, 0)
                End If
                SSMini.WriteString("Settings", "SP", "Done")
            End If
            ' Startup continues only when CloseProgs returns 1. Any other result kills the starter
            ' processes and closes the program.
            If CloseProgs() <> 1 Then
                KillStarter()
                Try
                    Close()
                    Application.Exit()
                Catch
                End Try
                Exit Sub
            End If
            'read or enter license key ?
            Dim Register1 As String = SSMini.GetString("Settings", "Registered", Nothing)
            ' The license dialog appears only while Registered is absent, but Register runs on
            ' every start.
            If Register1 = Nothing Then
                ShowLicense()
            End If
            Register()
            'check or define common folder
            saverep = SSMini.GetString("Settings", "Common", Nothing)
            ' An empty Common setting marks first use, which later stops the background update. If
            ' the saved folder is missing, OK exits. The other button clears Common and falls back
            ' to first use.
            If saverep = Nothing Then
                FirstUse = True
            Else
                If Directory.Exists(saverep) = False Then
                    Reply = ShowRequest(GetText(41), "&OK", GetText(42), "", False, 0)
                    If Reply = "&OK" Then
                        Try
                            Close()
                            Application.Exit()
                        Catch
                        End Try
                        Exit Sub
                    Else
                        SSMini.WriteString("Settings", "Common", Nothing)
                        saverep = Nothing
                        FirstUse = True
                    End If
                Else
                    ' saverep already ends with a backslash, so names are appended without a
                    ' separator. CreateDirectory does nothing when the folder exists.
                    Directory.CreateDirectory(saverep & "Profiles")                 'new Common
                    Directory.CreateDirectory(saverep & "machines")
                    Directory.CreateDirectory(saverep & "machines\" & ComputerName)
                    Sleep(500)
                End If
            End If

            ' The startup folder's license file is copied once into the common folder and made
            ' read-only so the copy is not overwritten by accident.
            If System.IO.File.Exists(saverep & "SSM.clf") = False And System.IO.File.Exists(Application.StartupPath & "\SSM.clf") Then
                System.IO.File.Copy(Application.StartupPath & "\SSM.clf", saverep & "SSM.clf")
                System.IO.File.SetAttributes(saverep & "SSM.clf", FileAttributes.ReadOnly)
            End If
            ' ReadLicense runs only when a common folder is set.
            If System.IO.File.Exists(saverep & "SSM.clf") Then
                If saverep <> Nothing Then
                    ReadLicense()
                End If
            Else
                ' Without a license file in the common folder, the text returned by
                ' CheckExpiryDate decides the outcome. If it contains "Fail", the part after the
                ' first ";" goes into text 46, and button 44 installs a key before the program
                ' exits. If it contains "invalid", the program exits. Any other non-empty text,
                ' minus its last three characters, is shown in text 95 and startup continues.
                ' Empty text exits.
                KillStarter()
                Lang = CheckExpiryDate()
                If InStr(Lang, "Fail") > 0 Then    'valid MA missing
                    Dim RT() As String = Lang.Split(";"c)
                    
                    Lang = Lang.Substring(0, Lang.Length - 3)
                    Instring = GetText(46)
                    Instring = Instring.Replace("$", RT(1) & vbCrLf)
                    Reply = ShowRequest(Instring, GetText(44), GetText(45), "", False, 0)
                    If Reply = GetText(44) Then
                        InstallKey()
                    End If
                    Try
                        Close()
                        Application.Exit()
                    Catch
                    End Try
                    Exit Sub

                ElseIf InStr(Lang, "invalid") > 0 Then
                    ShowRequest(" :-(", "&OK", "", "", False, 0)
                    Try
                        Close()
                        Application.Exit()
                    Catch
                    End Try
                    Exit Sub

                ElseIf Lang <> Nothing Then
                    Dim sRT() As String = Lang.Split(";"c)
                    Lang = Lang.Substring(0, Lang.Length - 3)
                    Instring = GetText(95)
                    Instring = Instring.Replace("$", Lang & vbCrLf)
                    ShowRequest(Instring, "", "", "", False, 0)
                Else
                    Try
                        Close()
                        Application.Exit()
                    Catch
                    End Try
                    Exit Sub
                End If
            End If
            ' The background update runs only when the form is visible (Opacity not 0) and a
            ' common folder is already known.
            SetButtons()
            If Not Opacity = 0 Then
                If Not FirstUse Then
                    BackgroundWorker_Update.RunWorkerAsync()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Kills every process with the starter's name. If there is none, the loop does not run.
    ''' </summary>
    Private Sub KillStarter()
        Dim Starter As Process
        Dim Starters() As Process = Process.GetProcessesByName("Student-Screen-Monitor_Teacher_Starter1")
        For Each Starter In Starters
            Starter.Kill()
        Next
    End Sub
    ''' <summary>
    ''' Skipped when WndProc has flagged a session end. SetupComplete is written only once Common,
    ''' ListDone, password, EncryptionFile and InputVol are all set. It is written whichever button
    ''' is chosen, so the prompt appears at most once.
    ''' </summary>
    Private Sub ComputerList_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If ShutDown = False Then
            Dim Tempst As String
            Dim SSMini As IniFile = New IniFile(Application.StartupPath & "\SSM.ini")
            Dim MWAini As IniFile = New IniFile(Application.StartupPath & "\MWA_vol.ini")
            Tempst = SSMini.GetString("Settings", "SetupComplete", Nothing)
            If Tempst = Nothing Then    'setup not complete
                If SSMini.GetString("Settings", "Common", Nothing) <> Nothing And SSMini.GetString("Settings", "ListDone", Nothing) <> Nothing And _
                      SSMini.GetString("Settings", "password", Nothing) <> Nothing And SSMini.GetString("Settings", "EncryptionFile", Nothing) <> Nothing _
                      And MWAini.GetString("Volume", "InputVol", Nothing) <> Nothing Then
                    ' Button 44 removes the setup shortcut from the user's desktop, or failing
                    ' that from the common desktop read from the registry. Any error is ignored.
                    Tempst = ShowRequest(GetText(31) & vbCrLf & GetText(32), GetText(44), GetText(45), "", False, 0)
                    If Tempst = GetText(44) Then
                        Try
                            Dim DeskTop As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
                            If System.IO.File.Exists(DeskTop & "\Student-Screen-Monitor Teacher Setup.lnk") Then
                                System.IO.File.Delete(DeskTop & "\Student-Screen-Monitor Teacher Setup.lnk")
                            Else
                                Dim regDesktop As String = Nothing
                                Dim reg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
                                reg = reg.OpenSubKey("SOFTWARE\\Microsoft\\Windows\CurrentVersion\\Explorer\\Shell Folders")
                                regDesktop = reg.GetValue("Common Desktop")
                                reg.Close()
                                If System.IO.File.Exists(regDesktop & "\Student-Screen-Monitor Teacher Setup.lnk") Then
                                    System.IO.File.Delete(regDesktop & "\Student-Screen-Monitor Teacher Setup.lnk")
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                    End If
                    SSMini.WriteString("Settings", "SetupComplete", "Yes")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cancelling the file dialog, or returning no file name, closes the form. Otherwise the chosen
    ''' key file replaces SSM.clf in both the startup and common folders.
    ''' </summary>
    Private Sub InstallKey()
        Dim Temp As String
        Dim CopyPath As String
        Dim SSMini As IniFile = New IniFile(Application.StartupPath & "\SSM.ini")
        OpenFileDialog1.Title = GetText(47)
        OpenFileDialog1.InitialDirectory = OpenPersoFolder
        Temp = OpenFileDialog1.ShowDialog
        If Temp = DialogResult.Cancel Or OpenFileDialog1.FileName = Nothing Then
            Me.Close()
            Exit Sub
        End If
        CopyPath = OpenFileDialog1.FileName
        ' The read-only attribute is cleared first because File.Copy with overwrite fails on a
        ' read-only destination.
        If System.IO.File.Exists(Application.StartupPath & "\SSM.clf") Then
            System.IO.File.SetAttributes(Application.StartupPath & "\SSM.clf", FileAttributes.Normal)
        End If
        System.IO.File.Copy(CopyPath, Application.StartupPath & "\SSM.clf", True)
        If System.IO.File.Exists(saverep & "SSM.clf") Then
            System.IO.File.SetAttributes(saverep & "SSM.clf", FileAttributes.Normal)
        End If
        System.IO.File.Copy(CopyPath, saverep & "SSM.clf", True)
        System.IO.File.SetAttributes(saverep & "SSM.clf", FileAttributes.ReadOnly)
        ' Status is set to NewKey and the program exits, so the new key is read on the next start.
        SSMini.WriteString("Settings", "Status", "NewKey")
        ShowRequest(GetText(48), "", "", "", False, 0)
        Try
            Close()
            Application.Exit()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Starts the registration process for VCProX.ocx from the startup folder with the /i and /s
    ''' arguments. A failure to start is reported in a message box but does not stop startup.
    ''' </summary>
    Private Sub Register()
        Try
            Process_RegisterOCX.StartInfo.Arguments = "/i"":Sample Licensee / mail.example|VCPROX-LICENSE-KEY-PLACEHOLDER"" """ & Application.StartupPath & "\VCProX.ocx"" /s"
            Process_RegisterOCX.Start()
        Catch ex As Exception
            MsgBox("Registration error: " & vbCrLf & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' On first use, the instructions are shown once and the user may choose button 40 to call
    ''' ShowHideInfo instead. The LocalDisk question is asked only while that setting is absent.
    ''' </summary>
    Private Sub DefineCommonFolder(ByVal FirstTime As Boolean)              'to change the common folder
        Dim LastChar As Char
        Dim Temp As String
        Dim SSMini As IniFile = New IniFile(Application.StartupPath & "\SSM.ini")
        If FirstTime Then
            If SSMini.GetString("Settings", "InstructionsShown", Nothing) = Nothing Then
                ShowRequest(GetText(59), "", "", "", False, 0)
                SSMini.WriteString("Settings", "InstructionsShown", "Yes")
            End If
            Temp = ShowRequest(GetText(36), GetText(38), GetText(40), "", False, 0)
            If Temp = GetText(40) Then
                ShowHideInfo()
                Exit Sub
            End If
        End If
        If SSMini.GetString("Settings", "LocalDisk", Nothing) = Nothing Then
            Temp = ShowRequest(GetText(91), GetText(44), GetText(45), "", False, 0)
            If Temp = GetText(45) Then
                SSMini.WriteString("Settings", "LocalDisk", "No")
            Else
                SSMini.WriteString("Settings", "LocalDisk", "Yes")
            End If
        End If

        Temp = ShowAsk(GetText(49), GetText(71), "", False, False)
        Try
            ' An empty or missing answer makes Substring throw. LastChar then keeps its default,
            ' and the Directory.Exists check that follows ends the method anyway.
            LastChar = Temp.Substring(Temp.Length - 1)
        Catch ex As Exception
        End Try
        If Directory.Exists(Temp) = False Then
            NoDirectory()
            Exit Sub
        End If
        ' A trailing backslash is appended, so "D:\Share" becomes "D:\Share\".
        If LastChar <> "\" Then
            Temp = Temp & "\"
        End If
        Try
            ' Writing and deleting a test file proves the folder is writable. Any failure calls
            ' NoDirectory, which exits the program.
            Dim Testing As StreamWriter = New StreamWriter(Temp & "test.ini")
            Testing.Write("Testing")
            Testing.Close()
            File.Delete(Temp & "test.ini")
        Catch ex As Exception
            NoDirectory()
            Exit Sub
        End Try

        saverep = Temp
        Directory.CreateDirectory(saverep & "Profiles")
        Directory.CreateDirectory(saverep & "machines")
        Directory.CreateDirectory(saverep & "machines\" & ComputerName)
        Sleep(500)
        ' NewRegistryKey runs only on first use. The folder is saved to Common only after all
        ' checks pass.
        If FirstUse Then
            NewRegistryKey()
        End If

        SSMini.WriteString("Settings", "Common", Temp)
        ShowRequest(GetText(50), "", "", "", False, 0)
    End Sub
    ''' <summary>
    ''' Shows text 51 and ends the program. Both DefineCommonFolder checks call it when the chosen
    ''' folder is unusable.
    ''' </summary>
    Public Sub NoDirectory()
        ShowRequest(GetText(51), "", "", "", False, 0)
        Try
            Close()
            Application.Exit()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' This adds every network resource name to NetworkNames and recurses into containers, reusing pNR as
    ''' the output structure.
    ''' </summary>
    Public Sub EnumerateServers(ByVal rScope As ResourceScope, _
                  ByVal rType As ResourceType, _
                  ByVal rDisplayType As ResourceDisplayType, _
                  ByVal rUsage As ResourceUsage, _
                  ByVal pNR As NETRESOURCE)

        ' enumeration handle
        Dim hEnum As IntPtr = IntPtr.Zero
        ' error return variable
        Dim errRet As Int32
        ' size of buffer passed to WnetEnumResource
        Dim cbBuffer As UInt32 = 16384
        ' pointer to buffer passed to WNetEnumResource
        Dim iptrBuffer As IntPtr = Marshal.AllocHGlobal(CInt(cbBuffer))
        ' number of resources to retrieve
        Dim cCount As UInt32 = 1

        ' The enumeration starts below the resource described by pNR. The buffer is allocated
        ' before this call, so it is freed at the end even when the open fails.
        errRet = WNetOpenEnum(rScope, rType, rUsage, pNR, hEnum)
        If errRet = NO_ERROR Then

            While True
                ' Each call asks for one entry (cCount 1) into the 16384-byte buffer. Any non-zero
                ' result, including the end of the list, leaves the loop.
                errRet = WNetEnumResource(hEnum, cCount, iptrBuffer, cbBuffer)
                If errRet <> NO_ERROR Then Exit While
                ' The entry is copied from the unmanaged buffer into pNR's fields, overwriting the
                ' object the caller passed in.
                Marshal.PtrToStructure(iptrBuffer, pNR)

                NetworkNames.Add(pNR.lpRemoteName)

                ' Containers such as domains and servers are enumerated recursively before the
                ' loop continues at this level. The next loop iteration overwrites pNR again.
                If ResourceUsage.RESOURCEUSAGE_CONTAINER = (pNR.dwUsage And ResourceUsage.RESOURCEUSAGE_CONTAINER) Then

                    EnumerateServers(rScope, rType, rDisplayType, rUsage, pNR)
                    
                End If

                If errRet = ERROR_NO_MORE_ITEMS Then Exit While

            End While
            ' The handle is closed only when WNetOpenEnum succeeded, since only then was a handle
            ' opened.
            WNetCloseEnum(hEnum)

        End If
        Marshal.FreeHGlobal(iptrBuffer)
    End Sub

End Class
