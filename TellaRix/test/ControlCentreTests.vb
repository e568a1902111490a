Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Runtime.InteropServices
Imports GarnoLix
Imports TellaRix
Imports Xunit

' The control centre as a user starts it: its start-up rules, its language and its audio link.
Public Class ControlCentreTests
    Implements IDisposable

    ' Mono takes Application.StartupPath from the command line; each test points it at a folder of its
    ' own that plays the install folder (SSM.ini, ComputerList.lst, the common folder).
    <DllImport("__Internal")>
    Friend Shared Function mono_runtime_set_main_args(ByVal argc As Integer, ByVal argv() As String) As Integer
    End Function

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "tellarix-" & Guid.NewGuid().ToString("N"))
    Private Const TrialKey As String = "HKEY_CLASSES_ROOT\AppID\{12C7938E-D7bA-41C6-A37A-A5E4E6-809D4C}"

    Public Sub New()
        Directory.CreateDirectory(Folder)
        mono_runtime_set_main_args(1, {Path.Combine(Folder, "TellaRix.exe")})
        TellaRix.My.MyProject.Forms.ControlCentre = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        TellaRix.My.MyProject.Forms.ControlCentre = Nothing
        Application.DoEvents()
        Directory.Delete(Folder, True)
    End Sub

    ' Shows the control centre as the program does, answers each dialogue with its first button and
    ' returns their texts once the window has closed (or the time is up).
    Private Function Start(ByVal ssmIni As String, Optional ByVal culture As String = "en-GB") As List(Of String)
        If ssmIni IsNot Nothing Then File.WriteAllText(Path.Combine(Folder, "SSM.ini"), "[Settings]" & vbCrLf & ssmIni & vbCrLf)
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(culture)
        Dim cc = TellaRix.My.MyProject.Forms.ControlCentre
        Dim Texts = ControlsTests.Answering(Sub()
                                                cc.Show()
                                                ControlsTests.Until(Function() cc.IsDisposed, 10)
                                            End Sub)
        Assert.True(cc.IsDisposed, "the control centre did not close")
        Return Texts
    End Function

    <Fact>
    Public Sub WithoutSsmIniItShowsText30AndCloses()
        Dim Texts = Start(Nothing)
        Assert.Equal("ENGLISH", DefaultLanguage)
        Assert.Equal(GetText(30), Texts.Single())
    End Sub

    <Theory>
    <InlineData("DefaultLanguage=ITALIANO", "fr-FR", "ITALIANO")>
    <InlineData("", "fr-FR", "FRANÇAIS")>
    <InlineData("", "en-US", "ENGLISH_US")>
    Public Sub TheLanguageComesFromSsmIniOrTheCulture(ByVal ini As String, ByVal culture As String, ByVal language As String)
        Dim Texts = Start(ini, culture)
        Assert.Equal(language, DefaultLanguage)
        Assert.Equal(GetText(30), Texts.Single())
    End Sub

    <Fact>
    Public Sub WithoutCommonItClosesAtTheSplash()
        Dim Texts = Start("Registered=1")
        Assert.Equal(GetText(30), Texts.Single())
    End Sub

    ' A common folder that is gone: text 31 and the end of start-up, though there is a licence file to copy.
    <Fact>
    Public Sub AMissingCommonFolderShowsText31()
        File.WriteAllText(Path.Combine(Folder, "SSM.clf"), "")
        Dim Texts = Start("Registered=1" & vbCrLf & "Common=" & Path.Combine(Folder, "gone") & "/")
        Assert.Equal(GetText(31), Texts.First())
    End Sub

    ' No licence file: the trial value decides, and one that is missing or unreadable is "invalid".
    <Theory>
    <InlineData(Nothing)>
    <InlineData("bm90IGEgdHJpYWw=")>
    Public Sub WithoutLicenceItStopsAtTheTrialCheck(ByVal trialValue As String)
        Dim Common = Path.Combine(Folder, "common") & "/"
        Directory.CreateDirectory(Common)
        If trialValue IsNot Nothing Then Microsoft.Win32.Registry.SetValue(TrialKey, "FCLO", trialValue)
        Try
            Dim Texts = Start("Registered=1" & vbCrLf & "Common=" & Common)
            Assert.Equal(":-(", Texts.Single())
        Finally
            If trialValue IsNot Nothing Then Microsoft.Win32.Registry.ClassesRoot.DeleteSubKey("AppID\{12C7938E-D7bA-41C6-A37A-A5E4E6-809D4C}")
        End Try
    End Sub

    <Fact>
    Public Sub ReadListTakesAtMost40Names()
        Dim List = Path.Combine(Folder, "ComputerList.lst")
        File.WriteAllText(List, String.Join(vbCrLf, Enumerable.Range(1, 45).Select(Function(n) " PC" & n.ToString("00"))))
        Dim cc = TellaRix.My.MyProject.Forms.ControlCentre
        cc.ReadList(List)
        Assert.Equal(40, cc.ListBox_Computers.Items.Count)
        Assert.Equal("PC01", cc.ListBox_Computers.Items(0))
        Assert.Equal("PC40", cc.ListBox_Computers.Items(39))
    End Sub

    ' A call: StartClient links to the student's computer (port 17820); the call counts as started once
    ' audio arrives, and StopClient ends the link.
    <Fact>
    Public Sub TheCallStartsWhenTheStudentsAudioArrives()
        Dim Student As New TcpListener(IPAddress.Loopback, 17820)
        Student.Start()
        Try
            Dim cc = TellaRix.My.MyProject.Forms.ControlCentre
            cc.Enabled = True ' as the click on the splash leaves it
            ComputerName = "localhost"
            IsAudio = True
            cc.StartClient()
            Using Link = Student.AcceptTcpClient()
                Assert.False(cc.ButtonCloseWindow.Enabled)
                Link.GetStream().Write(New Byte() {1, 2, 3, 4}, 0, 4)
                Dim Until = Now.AddSeconds(5)
                Do While Not cc.ButtonCloseWindow.Enabled AndAlso Now < Until
                    Application.DoEvents()
                    Threading.Thread.Sleep(20)
                Loop
                Assert.True(cc.ButtonCloseWindow.Enabled)
                Assert.Equal(4, cc.IpClient.BytesReceived)
                cc.StopClient()
                Link.ReceiveTimeout = 5000
                Assert.Equal(0, Link.GetStream().Read(New Byte(3) {}, 0, 4))
            End Using
        Finally
            Student.Stop()
        End Try
    End Sub

    ' SetLink joins the audio controls as Load does: what the microphone side writes reaches the
    ' student's computer through the codec and the IP client.
    <Fact>
    Public Sub SetLinkChainsTheMicrophoneToTheStudent()
        Dim Student As New TcpListener(IPAddress.Loopback, 0)
        Student.Start()
        Try
            Dim cc = TellaRix.My.MyProject.Forms.ControlCentre
            Dim SetLink = GetType(ControlCentre).GetMethod("SetLink", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            SetLink.Invoke(cc, {cc.WaveIn.GetOcx(), cc.Codec1.GetOcx()})
            SetLink.Invoke(cc, {cc.Codec1.GetOcx(), cc.IpClient.GetOcx()})
            cc.IpClient.Host = "127.0.0.1"
            cc.IpClient.Port = CType(Student.LocalEndpoint, IPEndPoint).Port
            cc.IpClient.Active = True
            Using Link = Student.AcceptTcpClient()
                Link.ReceiveTimeout = 5000
                Dim Sound As Object = New Byte() {9, 8, 7}
                Dim Until = Now.AddSeconds(5)
                Do While Link.Available = 0 AndAlso Now < Until
                    CType(cc.WaveIn.GetOcx(), IvcproConsumer).Write(Nothing, Sound)
                    Threading.Thread.Sleep(50)
                Loop
                Dim Got(2) As Byte
                Assert.Equal(3, Link.GetStream().Read(Got, 0, 3))
                Assert.Equal(New Byte() {9, 8, 7}, Got)
            End Using
            cc.IpClient.Active = False
        Finally
            Student.Stop()
        End Try
    End Sub

End Class
