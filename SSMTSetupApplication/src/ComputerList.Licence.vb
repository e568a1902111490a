' Handles the licensing, language and startup side of the main form. SetDefaultLanguage lets the
' user pick a language, saves it to the INI file and calls SetButtons to relabel and re-stack the
' controls. NewRegistryKey writes a trial end time that CheckExpiryDate later reads and compares
' with the clock. ReadLicense parses a license file using BoxKeyFromBoxChar,
' GetValueFromCharInLine, CodeFromNumber and NumberFromCode, which look up codes in four hidden
' list boxes. When the form is shown, a one-shot timer starts setup, and a background worker
' checks for a newer release whose completion handler may start the updater.
Imports System.Security.AccessControl
Imports System.IO
Imports System
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports ManagedWinapi
Imports System.Text

Partial Public Class ComputerList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks whether to keep the current language. If the user picks the Change button, it shows the
    ''' user-selection dialog listing only the other four languages. Label_Test carries the chosen
    ''' language back from that dialog. It is cleared before and after so a leftover value can't be
    ''' taken as a choice.
    ''' </summary>
    Private Sub SetDefaultLanguage()
        Dim MyAnswer, BtnText As String

        ' The Change button's caption follows the current language. Any language other than these
        ' four falls back to English.
        If DefaultLanguage = "FRANÇAIS" Then BtnText = "Changer"
        If DefaultLanguage = "ITALIANO" Then BtnText = "Cambiare"
        If DefaultLanguage = "ESPAÑOL" Then BtnText = "Cambiar"
        If DefaultLanguage = "DEUTSCH" Then BtnText = "Ändern"
        If DefaultLanguage <> "FRANÇAIS" And _
            DefaultLanguage <> "ITALIANO" And _
            DefaultLanguage <> "ESPAÑOL" And _
            DefaultLanguage <> "DEUTSCH" Then BtnText = "Change"

        MyAnswer = ShowRequest(GetText(72) & " " & DefaultLanguage, _
                "&OK", BtnText, GetText(71), False, 0)

        If MyAnswer = BtnText Then
            Label_Test.Text = Nothing
            With UserSelectList.ListBox_UserSelect
                .Items.Clear()
                .Items.Add("DEUTSCH")
                .Items.Add("ENGLISH")
                .Items.Add("ESPAÑOL")
                .Items.Add("FRANÇAIS")
                .Items.Add("ITALIANO")
                ' Only the current language is removed; an unknown DefaultLanguage leaves all five
                ' entries. Exit For stops the loop after RemoveAt so it never reads an index that
                ' has shifted.
                For i = 0 To 4
                    If .Items(i) = DefaultLanguage Then
                        .Items.RemoveAt(i)
                        Exit For
                    End If
                Next
            End With
            Label_Test.Text = Nothing
            UserSelectList.ChooseDefaultLanguage = True
            UserSelectList.ShowDialog()

            ' An empty Label_Test means the dialog closed without a choice, so nothing is saved. A
            ' choice is persisted to SSM.ini and the captions are rebuilt in the new language.
            If Label_Test.Text <> Nothing Then
                DefaultLanguage = Label_Test.Text
                Dim ssmt As New IniFile(Application.StartupPath & "\SSM.ini")
                ssmt.WriteString("Settings", "DefaultLanguage", DefaultLanguage)
            End If
            UserSelectList.ListBox_UserSelect.Items.Clear()
            Label_Test.Text = Nothing
            UserSelectList.ChooseDefaultLanguage = False
            SetButtons()
        End If
    End Sub

    ''' <summary>
    ''' Writes the encrypted trial end time and a readable expiry date to the registry. This happens
    ''' only when reading the existing value raised an exception; otherwise nothing is written.
    ''' </summary>
    Private Sub NewRegistryKey()

        Dim SoftScanPref As String
        Dim SoftScanPref_time As Boolean

        Try
            SoftScanPref = My.Computer.Registry.GetValue _
            ("HKEY_CLASSES_ROOT\AppID\{12C7938E-D7bA-41C6-A37A-A5E4E6-809D4C}", "FCLO", Nothing)
        Catch ex As Exception
            SoftScanPref_time = True
        End Try

        If SoftScanPref_time = True Then
            'create an expiry date
            Dim FutureDate As DateTime = DateTime.Now
            FutureDate = FutureDate.AddDays(42) 'return 42 days from now
            Dim Expire_Date As Date = FutureDate.ToString

            ' ToFileTime gives the end moment as a count of 100-nanosecond ticks. CheckExpiryDate
            ' turns it back into a date with DateTime.FromFileTime.
            Dim Create_SoftScan_Pref As String = FutureDate.ToFileTime
            Create_SoftScan_Pref = psEncrypt(Create_SoftScan_Pref, "YOUR_ENCRYPTION_KEY")

            'Create Registry Key
            My.Computer.Registry.ClassesRoot.CreateSubKey("AppID\{12C7938E-D7bA-41C6-A37A-A5E4E6-809D4C}")
            My.Computer.Registry.SetValue _
            ("HKEY_CLASSES_ROOT\AppID\{12C7938E-D7bA-41C6-A37A-A5E4E6-809D4C}", _
            "FCLO", Create_SoftScan_Pref)

            'Create subkey for the expiry date
            My.Computer.Registry.LocalMachine.CreateSubKey _
                   ("SOFTWARE\Branelio")
            My.Computer.Registry.LocalMachine.CreateSubKey _
                   ("SOFTWARE\Branelio\Student-Screen-Monitor_Teacher_1.0")
            ' The plain ExpiryDate copy is for display only. CheckExpiryDate reads only the
            ' encrypted FCLO value.
            My.Computer.Registry.SetValue _
            ("HKEY_LOCAL_MACHINE\SOFTWARE\Branelio\Student-Screen-Monitor_Teacher_1.0", _
             "ExpiryDate", Expire_Date)
        End If
    End Sub

    ''' <summary>
    ''' Returns the end date as text while the trial is still valid. After the end date it returns
    ''' "Fail;" followed by the date. If the value is "0" or any read, decrypt or parse step throws,
    ''' it returns "invalid". Callers must tell these three forms apart by their text.
    ''' </summary>
    Private Function CheckExpiryDate()
        'Key FCLO controles ExpiryDate
        Dim FileTimeStamp_Encrypted As String
        Dim FileTimeStamp As Long
        Dim CurrentTime As DateTime
        Dim ValidupTo As String
        Dim ValidTo As DateTime
        Dim AppDataFolder As String = Environment.GetFolderPath _
                            (Environment.SpecialFolder.ApplicationData)
        Try
            FileTimeStamp_Encrypted = My.Computer.Registry.GetValue _
            ("HKEY_CLASSES_ROOT\AppID\{12C7938E-D7bA-41C6-A37A-A5E4E6-809D4C}", "FCLO", Nothing)
            FileTimeStamp_Encrypted = psDecrypt(FileTimeStamp_Encrypted, "YOUR_ENCRYPTION_KEY")

            If FileTimeStamp_Encrypted <> "0" Then
                FileTimeStamp = CLng(FileTimeStamp_Encrypted)

                CurrentTime = Now
                ValidTo = DateTime.FromFileTime(FileTimeStamp) 'valid until this date
                'Declare a result variable.
                Dim result As Integer

                ' DateTime.Compare is negative when now is earlier, zero when equal and positive
                ' when later. Only the later case fails, so the exact end moment still counts as
                ' valid.
                result = DateTime.Compare(CurrentTime, ValidTo)

                If result < 0 Then 'before;
                    ValidupTo = ValidTo
                    Return ValidupTo
                ElseIf result = 0 Then '           is the same time as
                    ValidupTo = ValidTo
                    Return ValidupTo
                Else  '                                after
                    ValidupTo = ("Fail;" & ValidTo.ToString)
                    Return ValidupTo
                End If
            Else
                ValidupTo = "invalid"
                Return ValidupTo
            End If
        Catch ex As Exception
            ValidupTo = "invalid"
            Return ValidupTo
        End Try
    End Function

    Private Sub ReadLicense()
        Dim filename As String = saverep & "SSM.clf"
        Dim LicenseInfo As String = ReadThisFile(filename, False)
        Dim LicenseInfoArray() As String = Nothing
        Dim LicensePart1 As String
        Dim LicensePart2 As String
        Dim TheKeyChar As Char
        Dim BoxKey As Byte
        Dim ValueLineKey As Byte
        Dim StartLetter As Byte
        Dim EndLetter As String
        Dim StartChars As String
        Dim BoxCode As String
        Dim CryptMode As String
        Dim EncryptedNumOfActivations As String
        Dim DecryptedNumOfActivations As String
        Dim NumberOfActivations As Byte
        Dim TheLine_Encrypted As String

        If LicenseInfo <> Nothing Then
            ' vbCrLf converted to a single Char is only the carriage return, so every line after
            ' the first starts with a line feed. The Trim calls below remove it.
            LicenseInfoArray = LicenseInfo.Split(vbCrLf) 'nb part le plus sur chaque ligne
            LicensePart2 = LicenseInfoArray(2).Trim 'nb text
            LicensePart1 = LicenseInfoArray(1).Trim

            TheKeyChar = LicensePart1.Chars(3) '3 on 4
            BoxKey = BoxKeyFromBoxChar(TheKeyChar)

            ValueLineKey = GetValueFromCharInLine(LicensePart2, 7) '7 on 8 licline
            StartLetter = GetValueFromCharInLine(LicensePart2, 5) '5 on 6 licletter

            EncryptedNumOfActivations = LicenseInfoArray(20).Trim 'for the number of activations
            BoxCode = CodeFromNumber(6, BoxKey) '6 on 7
            CryptMode = BoxCode

            'crypto activations
            DecryptedNumOfActivations = psDecrypt(EncryptedNumOfActivations, CryptMode)

            ' A decrypted "0" means no activations are left. Any other text is put into message 96
            ' in place of "$" and shown to the user.
            If DecryptedNumOfActivations = "0" Then
                NumberOfActivations = 0 'no more
            Else
                LicenseInfo = GetText(96)
                LicenseInfo = LicenseInfo.Replace("$", DecryptedNumOfActivations)
                ShowRequest(LicenseInfo, "", "", "", False, 0)
            End If
        Else
            NumberOfActivations = 0
        End If

        ' GetValueFromCharInLine yields 1 to 12, so the target line index is 5 to 16. For example,
        ' a value of 3 becomes 8 and selects LicenseInfoArray(7).
        ValueLineKey += 5 '1 on 6
        TheLine_Encrypted = LicenseInfoArray(ValueLineKey - 1).Trim 'il correspond à une ligne de texte

        ' StartLetter is 1-based here. A value of 2 takes the five characters at positions 1 to 5.
        StartChars = TheLine_Encrypted.Substring(StartLetter - 1, 5)

        ' With five or more characters, the first five are reordered as 2,1,3,0,4. For example,
        ' "abcde" becomes "cbdae". Shorter text falls back to the box code.
        If DecryptedNumOfActivations.Length < 5 Then
            EndLetter = CryptMode
        Else
            EndLetter = DecryptedNumOfActivations(2) & DecryptedNumOfActivations(1) & _
                      DecryptedNumOfActivations(3) & DecryptedNumOfActivations(0) & _
                      DecryptedNumOfActivations(4)
        End If

        ' FindStringExact returns -1 when the five characters match no entry in the chosen list
        ' box. Adding 1 then gives 0, which triggers the exit below. A match at index n gives n+1.
        NumberOfActivations = NumberFromCode(StartChars, BoxKey) + 1

        If NumberOfActivations = 0 Then
            ShowRequest(GetText(74), "", "", "", False, 0)
            Try
                Close()
                Application.Exit()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Maps the key character to one of four box numbers: 8 or H gives 1, 6 or L gives 2, 2 or P
    ''' gives 3, and any other character gives 4.
    ''' </summary>
    Private Function BoxKeyFromBoxChar(ByVal BoxChar As Char)
        Dim BoxKey As Byte

        If BoxChar = "8" Or BoxChar = "H" Then
            BoxKey = 1
        ElseIf BoxChar = "6" Or BoxChar = "L" Then
            BoxKey = 2
        ElseIf BoxChar = "2" Or BoxChar = "P" Then
            BoxKey = 3
        Else
            BoxKey = 4
        End If

        Return BoxKey
    End Function

    ''' <summary>
    ''' TheKeyChar is a zero-based index into TheLine. Each of 36 characters maps to a value from 1
    ''' to 12, three per value. Any other character leaves the Byte at its default of 0.
    ''' </summary>
    Public Function GetValueFromCharInLine _
    (ByVal TheLine As String, ByVal TheKeyChar As Byte)
        Dim TheChar As Char
        Dim ValueInLine As Byte
        TheChar = TheLine.Chars(TheKeyChar)
        If TheChar = "C" Or TheChar = "L" Or TheChar = "O" Then
            ValueInLine = 1
        ElseIf TheChar = "F" Or TheChar = "H" Or TheChar = "E" Then
            ValueInLine = 2
        ElseIf TheChar = "M" Or TheChar = "0" Or TheChar = "4" Then
            ValueInLine = 3
        ElseIf TheChar = "S" Or TheChar = "7" Or TheChar = "X" Then
            ValueInLine = 4
        ElseIf TheChar = "N" Or TheChar = "B" Or TheChar = "3" Then
            ValueInLine = 5
        ElseIf TheChar = "5" Or TheChar = "Q" Or TheChar = "9" Then
            ValueInLine = 6
        ElseIf TheChar = "D" Or TheChar = "U" Or TheChar = "8" Then
            ValueInLine = 7
        ElseIf TheChar = "1" Or TheChar = "Y" Or TheChar = "6" Then
            ValueInLine = 8
        ElseIf TheChar = "2" Or TheChar = "Z" Or TheChar = "G" Then
            ValueInLine = 9
        ElseIf TheChar = "A" Or TheChar = "I" Or TheChar = "W" Then
            ValueInLine = 10
        ElseIf TheChar = "J" Or TheChar = "V" Or TheChar = "T" Then
            ValueInLine = 11
        ElseIf TheChar = "P" Or TheChar = "K" Or TheChar = "R" Then
            ValueInLine = 12
        End If
        Return ValueInLine
    End Function

    'find the number from the code, we have the code
    Private Function NumberFromCode(ByVal TheCode As String, ByVal BoxKey As Byte)
        Dim TheNumber As Integer
        ' The box key does not map to the list box of the same number: 1 uses ListBoxCode4, 2 uses
        ' ListBoxCode3, 3 uses ListBoxCode1 and anything else uses ListBoxCode2. CodeFromNumber
        ' must use the same mapping so the two stay inverse.
        If BoxKey = 1 Then
            TheNumber = ListBoxCode4.FindStringExact(TheCode)
        ElseIf BoxKey = 2 Then
            TheNumber = ListBoxCode3.FindStringExact(TheCode)
        ElseIf BoxKey = 3 Then
            TheNumber = ListBoxCode1.FindStringExact(TheCode)
        Else
            TheNumber = ListBoxCode2.FindStringExact(TheCode)
        End If
        Return TheNumber
    End Function

    ''' <summary>
    ''' Returns the list item at index TheNumber from the box chosen by BoxKey. It is the reverse of
    ''' NumberFromCode for any index inside the list.
    ''' </summary>
    Private Function CodeFromNumber(ByVal TheNumber As Integer, ByVal BoxKey As Byte)
        Dim TheCode As String
        If BoxKey = 1 Then
            TheCode = ListBoxCode4.Items(TheNumber)
        ElseIf BoxKey = 2 Then
            TheCode = ListBoxCode3.Items(TheNumber)
        ElseIf BoxKey = 3 Then
            TheCode = ListBoxCode1.Items(TheNumber)
        Else
            TheCode = ListBoxCode2.Items(TheNumber)
        End If
        Return TheCode
    End Function


    Private Sub ComputerList_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Dim myProcess() As System.Diagnostics.Process
        Dim SingleProc As Process
        ' Every running process with this exact name is killed before setup can start.
        myProcess = Process.GetProcessesByName("Student-Screen-Monitor_Teacher_Starter1")
        For Each SingleProc In myProcess
            SingleProc.Kill()
        Next

        If FirstUse = True Then
            Timer_StartSetup.Start()
        End If
    End Sub

    Private Sub Timer_StartSetup_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_StartSetup.Tick
        ' Stopping first makes the timer fire only once per Start.
        Timer_StartSetup.Stop()

        ' A form with zero opacity is closed and the application exits. Otherwise setup begins
        ' with DefineCommonFolder(True).
        If Me.Opacity = 0 Then
            Try
                Me.Close()
                Application.Exit()
            Catch ex As Exception
            End Try
        Else
            DefineCommonFolder(True)
        End If
    End Sub

    Private Sub Button_CreateFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CreateFolder.Click
        ' The button runs the same folder routine as first-use setup, but with False.
        DefineCommonFolder(False)
    End Sub

    Private Sub NoFolder()
        ' ShowRequest returns the caption of the chosen button. Only the text-40 answer opens the
        ' info panel.
        Dim MyAnswer As String = ShowRequest(GetText(36), GetText(38), GetText(40), "", False, 0)
        If MyAnswer = GetText(40) Then
            ShowHideInfo()
            Exit Sub
        End If
    End Sub
    
    Private Sub ShowLicense()
        ' The license text holds the English version before the "§" separator and the French
        ' version after it. The language button offers whichever version is not shown.
        Dim AllText As String = License_Viewer.TextBox_LicenseTexts.Text
        Dim StringArr() As String
        Dim LicenseSeparator(0) As Char
        LicenseSeparator(0) = "§"
        StringArr = AllText.Split(LicenseSeparator)

        If DefaultLanguage = "FRANÇAIS" Then
            ' French needs at least one "§" in the text, or StringArr(1) throws.
            License_Viewer.TextBox_License.Text = StringArr(1).Trim
            License_Viewer.Button_EN_FR.Text = "See document in English"
            License_Viewer.Button_Agree.Text = "J'accepte"
            License_Viewer.Button_Refuse.Text = "Je n'accepte pas"
        Else
            License_Viewer.TextBox_License.Text = StringArr(0).Trim
            License_Viewer.Button_EN_FR.Text = "Voir document en français"
            License_Viewer.Button_Agree.Text = "I agree"
            License_Viewer.Button_Refuse.Text = "I do not agree"
        End If

        License_Viewer.Panel_License.Show()
        License_Viewer.StartPosition = FormStartPosition.CenterScreen
        License_Viewer.Text = "Ixnelin"
        License_Viewer.ShowDialog()
    End Sub

    Private Sub SetButtons()
        ' Captions come from GetText by fixed index, so the indexes must match the text table of
        ' each language.
        Setup.Text = GetText(1)
        ChangeUVNC.Text = GetText(2)
        ModifyList.Text = GetText(3)
        RedefineCommon.Text = GetText(4)
        Help.Text = GetText(5)
        SetupEx.Text = GetText(6)
        FirewallEx.Text = GetText(7)
        HideFolderServer.Text = GetText(8)
        Sound.Text = GetText(9)
        HowToUse.Text = GetText(10)
        ExistingUVNC.Text = GetText(11)
        About.Text = GetText(12) & " Student-Screen-Monitor"
        ButtonGetNames.Text = GetText(13)
        ButtonSelectAll.Text = GetText(14)
        ButtonAddName.Text = GetText(15)
        Button_CreateFolder.Text = GetText(16)
        ButtonCreateList.Text = GetText(17)
        Button_VolSetup.Text = GetText(18)
        Button_UVNC.Text = GetText(19)
        Label_Available.Text = GetText(20)
        Label_Final.Text = GetText(21)
        Label1.Text = GetText(22)
        Button_CreateFolder.Text = GetText(23)
        Label2.Text = GetText(24)
        Label3.Text = GetText(25)
        Label4.Text = GetText(26)
        Label5.Text = GetText(27)
        Label6.Text = GetText(28)
        Button_SetLanguage.Text = GetText(29)
        ' Each control is placed 8 scaled units below the previous one's Bottom, so these lines
        ' must run top to bottom. The Label_n markers copy the Top of their matching labels.
        Button_CreateFolder.Top = Label1.Bounds.Bottom + ScaleUp(8, True)
        Label2.Top = Button_CreateFolder.Bounds.Bottom + ScaleUp(8, True)
        Label3.Top = Label2.Bounds.Bottom + ScaleUp(8, True)
        Label4.Top = Label3.Bounds.Bottom + ScaleUp(8, True)
        ButtonCreateList.Top = Label4.Bounds.Bottom + ScaleUp(8, True)
        Label5.Top = ButtonCreateList.Bounds.Bottom + ScaleUp(8, True)
        Button_VolSetup.Top = Label5.Bounds.Bottom + ScaleUp(8, True)
        Label6.Top = Button_VolSetup.Bounds.Bottom + ScaleUp(8, True)
        Button_UVNC.Top = Label6.Bounds.Bottom + ScaleUp(8, True)
        Label_1.Top = Label1.Top
        Label_2.Top = Label2.Top
        Label_3.Top = Label3.Top
        Label_4.Top = Label4.Top
        Label_5.Top = Label5.Top
        Label_6.Top = Label6.Top
        ButtonSelectAll.Left = ButtonGetNames.Bounds.Right + ScaleUp(16, False)
        ButtonAddName.Left = ButtonSelectAll.Bounds.Right + ScaleUp(16, False)
    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so it only sets UpdateAvailable and does not touch the form. Any
    ''' failure, such as having no network, is swallowed and leaves the flag unset.
    ''' </summary>
    Private Sub BackgroundWorker_Update_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker_Update.DoWork
        Try
            Dim UpdateIni As New IniFile(Application.StartupPath & "\update.ini")
            Dim ReleaseNoIni As String = UpdateIni.GetString("Release", "CurrentNo", Nothing)
            Dim fromInternet As String = "http://www.branelio.example/update/SSMT/update.txt"
            Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create(fromInternet)
            Dim response As System.Net.HttpWebResponse = request.GetResponse()
            Dim ReleaseNoINET As String = ""
            Using sr As IO.StreamReader = New IO.StreamReader(response.GetResponseStream())
                ' Only the last line of the downloaded file is kept as the remote release number.
                ' Any difference from the local value, not only a higher number, counts as an
                ' update.
                While sr.Peek() >= 0
                    ReleaseNoINET = sr.ReadLine
                End While
            End Using

            If ReleaseNoIni <> ReleaseNoINET Then
                UpdateAvailable = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BackgroundWorker_Update_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker_Update.RunWorkerCompleted
        ' When WinVerNo is 8, the Documents library file is opened instead of the folder. The path
        ' starts with the first three characters of PersoFolder, for example "C:\".
        If WinVerNo = 8 Then
            Dim Documents As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            Dim EnvDrive As String = PersoFolder.Substring(0, 3)
            Dim EnvUser As String = Environment.UserName
            OpenPersoFolder = EnvDrive & "Users\" & EnvUser & "\AppData\Roaming\Microsoft\Windows\Libraries\Documents.library-ms"
        Else
            OpenPersoFolder = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        End If

        If UpdateAvailable = True Then
            ' The flag is reset so the prompt appears at most once per check.
            UpdateAvailable = False
            Dim ssmt As New IniFile(Application.StartupPath & "\SSM.ini")
            ' The prompt is skipped on first use and until SetupComplete holds a non-empty value
            ' in SSM.ini.
            If FirstUse = False And Not ssmt.GetString("Settings", "SetupComplete", Nothing) = Nothing Then
                Dim MyAnswer As String
                Dim LeTexte As String = Module1.GetText(73)
                LeTexte = LeTexte.Replace("Ixnelin", "Student-Screen-Monitor Teacher")

                MyAnswer = Module1.ShowRequest(LeTexte, "&OK", _
                                               GetText(71), "", False, 0)
                ' Only the OK answer starts the updater. A failure to launch it is ignored.
                If MyAnswer = "&OK" Then
                    Try
                        Process_Updater.StartInfo.FileName = Application.StartupPath & "\Branelio_Updater.exe"
                        Process_Updater.Start()
                    Catch ex As Exception
                    End Try
                End If
            End If
        End If
    End Sub

    Private Sub InternetVideo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternetVideo.Click
        ShowVideo()
    End Sub

End Class
