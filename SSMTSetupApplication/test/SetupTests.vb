Imports System.IO
Imports System.Reflection
Imports Microsoft.Win32
Imports SSMTSetup_Application
Imports Xunit

''' <summary>
''' The setup program's start-up rules and jobs, run through its own form and Module1.
''' </summary>
Public Class SetupTests

    ''' <summary>
    ''' Subkey under HKEY_CLASSES_ROOT whose FCLO value CheckExpiryDate reads; TrialKey is the full
    ''' path that Registry.GetValue and SetValue take.
    ''' </summary>
    Private Const TrialSubKey As String = "AppID\{12C7938E-D7bA-41C6-A37A-A5E4E6-809D4C}"
    Private Const TrialKey As String = "HKEY_CLASSES_ROOT\" & TrialSubKey
    ''' <summary>
    ''' SSM.ini beside the test host; tests that write it delete it in Finally.
    ''' </summary>
    Private ReadOnly Ini As String = Path.Combine(Application.StartupPath, "SSM.ini")

    ''' <summary>
    ''' Calls a member of the form that the program reaches through its own events.
    ''' </summary>
    Private Shared Function Run(ByVal Form As ComputerList, ByVal Name As String, ByVal ParamArray Args() As Object) As Object
        ' Unlike SetupJobsTests.Run the arguments pass as given, so handlers need (Nothing,
        ' EventArgs.Empty) and members without parameters, such as ReadLicense, take none; public
        ' members are found too.
        Return GetType(ComputerList).GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(Form, Args)
    End Function

    Private Shared Sub WaitFor(ByVal Done As Func(Of Boolean))
        ' Polls for up to 20 seconds, pumping messages so the form's timers and events go on; the
        ' last assert fails the test if Done never became true.
        Dim Until As Date = Now.AddSeconds(20)
        Do Until Done() Or Now > Until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(Done())
    End Sub

    <Fact>
    Public Sub LanguageComesFromSSMiniElseFromTheCulture()
        Dim Culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Try
            ' With no SSM.ini the language follows the culture: fr-FR gives FRANÇAIS.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-FR")
            Dim Form As New ComputerList
            Dim Asked As List(Of String) = SetupJobsTests.Answering(Sub() Run(Form, "ComputerList_Load", Nothing, EventArgs.Empty))
            Assert.Equal("FRANÇAIS", Module1.DefaultLanguage)
            ' Outside the install folder the program says so and closes.
            Assert.Equal({Module1.GetText(90).Replace("$", Application.StartupPath)}, Asked)
            Assert.True(Form.IsDisposed)
            ' A DefaultLanguage in SSM.ini wins over the culture, which is still French here.
            File.WriteAllText(Ini, "[Settings]" & vbCrLf & "DefaultLanguage=DEUTSCH" & vbCrLf)
            SetupJobsTests.Answering(Sub() Run(New ComputerList, "ComputerList_Load", Nothing, EventArgs.Empty))
            Assert.Equal("DEUTSCH", Module1.DefaultLanguage)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Culture
            File.Delete(Ini)
        End Try
    End Sub

    <Fact>
    Public Sub EncryptedTextComesBackOnlyWithItsKey()
        Dim Secret As String = Module1.psEncrypt("130000000000000000", "Key1")
        Assert.Equal("130000000000000000", Module1.psDecrypt(Secret, "Key1"))
        ' ThrowsAny also accepts exceptions derived from CryptographicException; input that is not
        ' Base64 fails with FormatException instead.
        Assert.ThrowsAny(Of Security.Cryptography.CryptographicException)(Function() Module1.psDecrypt(Secret, "OtherKey"))
        Assert.Throws(Of FormatException)(Function() Module1.psDecrypt("not base64!", "Key1"))
    End Sub

    <Fact>
    Public Sub TrialValueMissingOrUnreadableIsInvalidAndAPastDateFails()
        Dim Form As New ComputerList
        Dim Saved As Object = Registry.GetValue(TrialKey, "FCLO", Nothing)
        Try
            ' SetValue creates the subkey if needed, so OpenSubKey finds it and the value can be
            ' deleted, leaving the key without FCLO.
            Registry.SetValue(TrialKey, "FCLO", "")
            Registry.ClassesRoot.OpenSubKey(TrialSubKey, True).DeleteValue("FCLO")
            ' A missing value and an unreadable one both give "invalid"; one that decrypts to
            ' yesterday's file time gives a result starting with "Fail;".
            Assert.Equal("invalid", Run(Form, "CheckExpiryDate"))
            Registry.SetValue(TrialKey, "FCLO", "garbage")
            Assert.Equal("invalid", Run(Form, "CheckExpiryDate"))
            Registry.SetValue(TrialKey, "FCLO", Module1.psEncrypt(CStr(Now.AddDays(-1).ToFileTime), "YOUR_ENCRYPTION_KEY"))
            Assert.StartsWith("Fail;", CStr(Run(Form, "CheckExpiryDate")))
        Finally
            ' Without a saved value the whole subkey goes; False keeps DeleteSubKeyTree from
            ' throwing when it is already gone.
            If Saved Is Nothing Then Registry.ClassesRoot.DeleteSubKeyTree(TrialSubKey, False) Else Registry.SetValue(TrialKey, "FCLO", Saved)
        End Try
    End Sub

    <Fact>
    Public Sub LicenceWhoseCodeIsNotInTheTablesCloses()
        Dim Form As New ComputerList
        Module1.DefaultLanguage = "ENGLISH"
        ' Ends in "/" so that saverep & "SSM.clf" makes the file's path.
        Module1.saverep = Path.Combine(Path.GetTempPath(), "ssmt-clf-" & Guid.NewGuid.ToString("N")) & "/"
        Directory.CreateDirectory(Module1.saverep)
        Try
            ' Twenty-one lines, 0 to 20; lines left Nothing join as empty lines.
            Dim Lines(20) As String
            Lines(1) = "AAA8"            ' box key 1
            Lines(2) = "AAAAACAC"        ' code from the first letter of line 5
            Lines(5) = "ZZZZZZZZ"
            Lines(20) = Module1.psEncrypt("0", CStr(Form.ListBoxCode4.Items(6)))
            File.WriteAllText(Module1.saverep & "SSM.clf", String.Join(vbCrLf, Lines))
            Dim Asked As List(Of String) = SetupJobsTests.Answering(Sub() Run(Form, "ReadLicense"))
            ' Text 74 alone is shown and the form closes.
            Assert.Equal({Module1.GetText(74)}, Asked)
            Assert.True(Form.IsDisposed)
        Finally
            Directory.Delete(Module1.saverep, True)
        End Try
    End Sub

    <Fact>
    Public Sub CreateListWritesOneNameALineAndListDone()
        Dim Form As New ComputerList
        Dim List As String = Path.Combine(Application.StartupPath, "ComputerList.lst")
        Module1.DefaultLanguage = "ENGLISH"
        ' Given out of order; the file must list them sorted.
        Form.ListBox2.Items.AddRange(New Object() {"PC02", "PC01"})
        Try
            SetupJobsTests.Answering(Sub() Run(Form, "ButtonCreateList_Click", Nothing, EventArgs.Empty))
            Assert.Equal(New String() {"PC01", "PC02"}, File.ReadAllLines(List))
            ' The job also records ListDone=Yes in SSM.ini beside the program.
            Assert.Equal("Yes", New IniFile(Application.StartupPath & "\SSM.ini").GetString("Settings", "ListDone", Nothing))
        Finally
            File.Delete(List)
            File.Delete(Ini)
        End Try
    End Sub

    <Fact>
    Public Sub SelectAllTakesEachNameOnceAndFortyAtMost()
        Dim Form As New ComputerList
        Module1.DefaultLanguage = "ENGLISH"
        For i = 1 To 45
            Form.ListBox1.Items.Add("PC" & i)
        Next
        ' PC3 is already chosen, so 39 of the 45 names fit below the limit of 40; none may repeat,
        ' and text 52 is shown once.
        Form.ListBox2.Items.Add("PC3")
        Dim Asked As List(Of String) = SetupJobsTests.Answering(Sub() Run(Form, "ButtonSelectAll_Click", Nothing, EventArgs.Empty))
        Assert.Equal(40, Form.ListBox2.Items.Count)
        Assert.Equal(40, Form.ListBox2.Items.Cast(Of String).Distinct.Count)
        Assert.Equal({Module1.GetText(52)}, Asked)
    End Sub

    <Fact>
    Public Sub ComputersOfTheNetworkAreListed()
        Dim Form As New ComputerList
        Dim Hosts As String = Path.GetTempFileName()
        Module1.DefaultLanguage = "ENGLISH"
        File.WriteAllText(Hosts, "PC02" & vbLf & "PC01" & vbLf)
        Environment.SetEnvironmentVariable("SSM_NETWORK_HOSTS", Hosts)
        Try
            Run(Form, "ButtonGetNames_Click", Nothing, EventArgs.Empty)
            ' The names are gathered while Timer_Progress runs; its stop marks the end.
            WaitFor(Function() Not Form.Timer_Progress.Enabled)
            ' Sorted before comparing, so the test holds whatever order the names arrive in.
            Assert.Equal(New String() {"PC01", "PC02"}, Form.ListBox1.Items.Cast(Of String).OrderBy(Function(Name) Name))
        Finally
            Environment.SetEnvironmentVariable("SSM_NETWORK_HOSTS", Nothing)
            File.Delete(Hosts)
        End Try
    End Sub

    <Fact>
    Public Sub HidingHelpShowsItsOwnPageOnly()
        Dim Help As RecordingHelp = Global.SSMTSetup_Application.My.MyProject.Forms.RecordingHelp
        Module1.DefaultLanguage = "ENGLISH"
        ' The handler shows the default RecordingHelp instance, the one checked and closed here.
        Run(New ComputerList, "HideFolderServer_Click", Nothing, EventArgs.Empty)
        Try
            Assert.True(Help.Panel_HideServer.Visible)
            Assert.False(Help.Panel_Help.Visible Or Help.Panel_UVNCHelp.Visible Or Help.Panel_Unblock.Visible)
        Finally
            Help.Close()
        End Try
    End Sub

    ' The UltraVNC wizard, on the forms' default instances as they reach each other: the settings
    ' program (the build's stand-in beside the tests) is found in front, makes the key, and closing
    ' the help installs it.
    <Fact>
    Public Sub TheUltraVncWizardInstallsTheNewKey()
        Dim Form As ComputerList = Global.SSMTSetup_Application.My.MyProject.Forms.ComputerList
        Dim Help As RecordingHelp = Global.SSMTSetup_Application.My.MyProject.Forms.RecordingHelp
        ' The test output folder becomes the install folder; the files in Made are deleted from it
        ' afterwards.
        Dim Folder As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
        Dim Made() As String = {"SSM.ini", "ultravnc.ini", "RC4.key", "WIN8/ultravnc.ini", "WIN8/RC4.key", "new_rc4.key"}
        SetupJobsTests.mono_runtime_set_main_args(1, {Path.Combine(Folder, "SSMTSetupApplication.exe")})
        Module1.DefaultLanguage = "ENGLISH"
        ' With version 8 the new key is also expected in WIN8/RC4.key.
        Module1.WinVerNo = 8
        Module1.ScaleW = Form.Width / 812   ' as ComputerList_Load sets them
        Module1.ScaleH = Form.Height / 768
        Module1.saverep = Path.Combine(Path.GetTempPath(), "ssmt-uvnc-" & Guid.NewGuid.ToString("N")) & "/"
        Directory.CreateDirectory(Module1.saverep & "Profiles")
        Form.Process_UVNC_Settings.StartInfo.FileName = Application.StartupPath & "\uvnc_settings.exe"   ' as ComputerList_Load sets it
        Try
            Dim Asked As List(Of String) = SetupJobsTests.Answering(
                Sub()
                    Run(Form, "Button_UVNC_Click", Nothing, EventArgs.Empty)
                    ' UVNCSet turns true once the settings window is found, and UVNCWindow then
                    ' holds it.
                    WaitFor(Function() Form.UVNCSet)
                    Help.Button_UVNCNext1.PerformClick()
                    ' xdotool sends the key g straight to that window; the test goes on once
                    ' new_rc4.key appears.
                    Process.Start("xdotool", "key --window " & Form.UVNCWindow.HWnd.ToString & " g").WaitForExit()
                    WaitFor(Function() File.Exists(Path.Combine(Folder, "new_rc4.key")))
                    Help.Button_UVNCNext2.PerformClick()
                    Help.Button_UVNCNext3.PerformClick()
                End Sub)
            Assert.Equal({Module1.GetText(80)}, Asked)
            Assert.True(Form.Process_UVNC_Settings.WaitForExit(5000))
            ' The installed key must match Profiles/user2.dat and WIN8/RC4.key byte for byte, and
            ' ultravnc.ini's plugin must be what SSM.ini records as EncryptionFile.
            Dim Key() As Byte = File.ReadAllBytes(Path.Combine(Folder, "RC4.key"))
            Assert.Equal(Key, File.ReadAllBytes(Module1.saverep & "Profiles/user2.dat"))
            Assert.Equal(Key, File.ReadAllBytes(Path.Combine(Folder, "WIN8/RC4.key")))
            Dim Plugin As String = New IniFile(Application.StartupPath & "\ultravnc.ini").GetString("admin", "DSMPlugin", "")
            Assert.NotEqual("", Plugin)
            Assert.Equal(Plugin, New IniFile(Application.StartupPath & "\SSM.ini").GetString("Settings", "EncryptionFile", Nothing))
            ' Button_UVNC's check (its first answer) finds the key and the password that the wizard just made.
            Asked = SetupJobsTests.Answering(Sub() Run(Form, "Button_UVNC_Click", Nothing, EventArgs.Empty))
            Assert.Equal(Module1.GetText(92), Asked(0))
            ' Only the part before the first full stop is compared, so the rest of the message may
            ' vary.
            Assert.StartsWith(Module1.GetVolText(131).Split("."c)(0).Trim, Asked(1))
            ' A profile not made yet (no key, password or user): the check finds that neither matches.
            For Each ProfileFile As String In Directory.GetFiles(Module1.saverep & "Profiles")
                File.Delete(ProfileFile)
            Next
            Asked = SetupJobsTests.Answering(Sub() Run(Form, "Button_UVNC_Click", Nothing, EventArgs.Empty))
            Assert.StartsWith(Module1.GetVolText(134).Split("."c)(0).Trim, Asked(1))
        Finally
            If Not Form.Process_UVNC_Settings.HasExited Then Form.Process_UVNC_Settings.Kill()
            If Not Help.IsDisposed Then Help.Close()
            Directory.Delete(Module1.saverep, True)
            For Each Name As String In Made
                File.Delete(Path.Combine(Folder, Name))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub SoundSetUpWritesTheLevelDeviceWindowAndIntercomType()
        ' The default instance is the form Button_VolSetup_Click opens, so its controls are driven
        ' directly.
        Dim Setup As Volume_Setup = Global.SSMTSetup_Application.My.MyProject.Forms.Volume_Setup
        Dim Vol As String = Path.Combine(Application.StartupPath, "MWA_vol.ini")
        Module1.DefaultLanguage = "ENGLISH"
        ' Not 5: Load starts rundll32 with the Sound control panel, and Button_Skip only calls
        ' RecordingHelp.QuitHelp.
        Module1.WinVerNo = 8
        Dim Form As New ComputerList
        Module1.ScaleW = Form.Width / 812   ' as ComputerList_Load sets them
        Module1.ScaleH = Form.Height / 768
        File.Delete(Vol)
        Try
            Dim Texts() As String = {Module1.GetVolText(19), Module1.GetVolText(17), Module1.GetVolText(18)}
            Run(Form, "Button_VolSetup_Click", Nothing, EventArgs.Empty)
            ' The timer places the sound window and keeps its title, later saved as VolWindowName.
            WaitFor(Function() Setup.VolWindow IsNot Nothing)
            Dim Title As String = Setup.VolWindow.Title
            ' Fail empties DeviceMic and shows text 19; the first Continue, test box unticked,
            ' shows 17 and stops; the second sets LevelDone, and with DeviceDone set SaveSettings
            ' shows 18 and closes.
            Dim Asked As List(Of String) = SetupJobsTests.Answering(Sub()
                                                         Setup.Button_Skip.PerformClick()
                                                         Setup.Button_Fail.PerformClick()
                                                         Setup.TrackBar1.Value = 7
                                                         Setup.CheckBox1.Checked = True
                                                         Setup.Button_Continue.PerformClick()
                                                         Setup.CheckBox_Test.Checked = True
                                                         Setup.Button_Continue.PerformClick()
                                                     End Sub)
            Assert.Equal(Texts, Asked)
            Assert.True(Setup.IsDisposed)
            Dim MWAini As New IniFile(Application.StartupPath & "\MWA_vol.ini")
            Assert.Equal("7", MWAini.GetString("Volume", "InputVol", Nothing))
            ' The default "none" tells an empty DeviceMic written by SaveSettings from a missing
            ' key.
            Assert.Equal("", MWAini.GetString("Volume", "DeviceMic", "none"))
            Assert.NotEqual("", Title)
            Assert.Equal(Title, MWAini.GetString("Volume", "VolWindowName", Nothing))
            ' CheckBox1 was ticked, so IntercomType is 3 rather than 0.
            Assert.Equal("3", MWAini.GetString("Volume", "IntercomType", Nothing))
        Finally
            File.Delete(Vol)
            ' The sound window's process is killed if closing the form left it running.
            If Not Setup.Process_VolWindow.HasExited Then Setup.Process_VolWindow.Kill()
        End Try
    End Sub

End Class
