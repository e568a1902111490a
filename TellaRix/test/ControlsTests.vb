Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports ManagedWinapi.Windows
Imports TellaRix
Imports Xunit

' The control centre's own windows and menus: volume, separate audio and video, help, the device check, quitting.
Public Class ControlsTests
    Implements IDisposable

    ''' <summary>
    ''' Each instance gets a temporary folder of its own that plays the install folder, the common
    ''' folder and the settings folder at once, so tests never see one another's files; Dispose
    ''' deletes it.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "tellarix-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The module field is overwritten with "ME" below, so its value at construction is kept here
    ''' for Dispose to put back.
    ''' </summary>
    Private ReadOnly ThisPC As String = MyComputerName
    Private ReadOnly cc As ControlCentre
    Private Const Hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ' As start-up leaves it: the install folder (MWA_vol.ini), the common folder with the student "localhost"
    ' (mode 3), the settings folder, the form enabled by the click on the splash.
    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Folder, "localhost"))
        Directory.CreateDirectory(Path.Combine(Folder, "SSM"))
        File.WriteAllText(Student("name.ini"), "Eve")
        ' The student's mode is read from this file; mode 3 is the one whose text 51
        ' SeparateAudioAndVideo expects in the mode label.
        File.WriteAllText(Student("IntercomType.ini"), "3")
        ' DeviceMic names a device the first input device cannot match, so the device check fails;
        ' VolWindowName "Sound" becomes the volume window's button text.
        File.WriteAllText(Path.Combine(Folder, "MWA_vol.ini"), "[Volume]" & vbCrLf & "DeviceMic=No such microphone" & vbCrLf & "VolWindowName=Sound" & vbCrLf)
        ' Application.StartupPath now points at Folder, so MWA_vol.ini is read from there.
        ControlCentreTests.mono_runtime_set_main_args(1, {Path.Combine(Folder, "TellaRix.exe")})
        ' Paths are built by joining SSMrep directly to a computer name, so it must end with a
        ' separator.
        SSMrep = Folder & "/"
        MyComputerName = "ME"
        ComputerName = "localhost"
        MDC = False
        DefaultLanguage = "ENGLISH"
        ' With the default instance reset to Nothing, the next read creates a new control centre,
        ' and each test starts from an unused form.
        TellaRix.My.MyProject.Forms.ControlCentre = Nothing
        cc = TellaRix.My.MyProject.Forms.ControlCentre
        ' ProgDataFolder is private, so reflection sets it; the separate.dat marker is then
        ' expected under Folder's "SSM" folder.
        GetType(ControlCentre).GetField("ProgDataFolder", Hidden).SetValue(cc, Folder)
        cc.ListBox_Computers.Items.AddRange({"ME", "localhost"})
        cc.Enabled = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MyComputerName = ThisPC
        ' The volume test moves channel 0 to 40 for real, so playback is set back to 100
        ' afterwards.
        dmm_SetVolume(0, 100)
        With TellaRix.My.MyProject.Forms
            ' Every default form a test may have opened is reset, so the next test creates fresh
            ' ones rather than reusing disposed or hidden forms.
            .IntercomInfo = Nothing : .Video = Nothing : .Volume_Controls = Nothing : .Link_Monitor = Nothing : .ControlCentre = Nothing
        End With
        Directory.Delete(Folder, True)
    End Sub

    Private Function Student(ByVal name As String) As String
        Return Path.Combine(Folder, "localhost", name)
    End Function

    ''' <summary>
    ''' Pumps the message loop every 20 ms until the condition holds or the limit passes, then
    ''' reports the condition once more. With 5 seconds that is at most about 250 passes. Form
    ''' timers and events run only while DoEvents runs on this thread.
    ''' </summary>
    Friend Shared Function Until(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 5) As Boolean
        Dim Limit = Now.AddSeconds(seconds)
        Do Until done() OrElse Now > Limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return done()
    End Function

    ' Runs what the user does, answering each dialogue with its first button; gives the dialogues' texts.
    Friend Shared Function Answering(ByVal act As Action) As List(Of String)
        Dim Texts As New List(Of String)
        ' A Windows Forms timer ticks on this thread, so while act shows a modal Dialogue the tick
        ' runs inside that dialogue's own loop and answers it.
        Using Answer As New Timer With {.Interval = 100}
            AddHandler Answer.Tick, Sub()
                                        ' Both statements after Then belong to the single-line If,
                                        ' so the text is recorded before the click closes the
                                        ' dialogue.
                                        If Dialogue.Visible Then Texts.Add(Dialogue.Label1.Text) : Dialogue.Button1.PerformClick()
                                    End Sub
            Answer.Start()
            act()
        End Using
        ' The list is empty when no dialogue was visible at any tick.
        Return Texts
    End Function

    <Fact>
    Public Sub TheVolumeWindowTogglesAndItsLevelsReachDmmVolume()
        ClassroomTests.Raise(cc.ButtonVolume, "OnClick")
        Dim Volume = TellaRix.My.MyProject.Forms.Volume_Controls
        Assert.True(Volume.Visible)
        Assert.Equal("Sound", Volume.Button_SoundWindow.Text)
        ' Setting Value does not raise Scroll, so the event is raised by hand; SetLevel then
        ' unmutes channel 0 and sets it to 40.
        Volume.TrackBar_Speaker.Value = 40
        ClassroomTests.Raise(Volume.TrackBar_Speaker, "OnScroll")
        Assert.Equal(40, dmm_GetVolume(0))
        cc.ShowVolume.PerformClick()
        Assert.False(Volume.Visible)
        cc.ShowVolume2.PerformClick()
        Assert.True(TellaRix.My.MyProject.Forms.Volume_Controls.Visible)
        ' 40 holds whether the form was reused or created again, since Load reads the level back
        ' from dmm_GetVolume.
        Assert.Equal(40, TellaRix.My.MyProject.Forms.Volume_Controls.TrackBar_Speaker.Value)
    End Sub

    ' Separate: the call starts with audio only (the student's mode shown, text 51 for mode 3); closing the
    ' remote window from the Video form keeps the audio; Audio + Video ends the call and forgets the choice.
    <Fact>
    Public Sub SeparateAudioAndVideo()
        Dim Marker = Path.Combine(Folder, "SSM", "separate.dat")
        Dim Video = TellaRix.My.MyProject.Forms.Video
        cc.SeparateOn.PerformClick()
        Assert.True(File.Exists(Marker) And Video.Visible)
        ' Moving the control centre must move Video with it, to the same place Video_Load gives.
        cc.Location = New Drawing.Point(cc.Left + 20, cc.Top + 30) ' the video window follows
        Assert.Equal(New Drawing.Point(cc.Left - Video.Width, cc.Top), Video.Location)
        Dim StudentPC As New TcpListener(IPAddress.Loopback, 17820)
        StudentPC.Start()
        Try
            ' Selecting the student and raising Click starts the call, whose link the listener on
            ' port 17820 accepts.
            cc.ListBox_Computers.SelectedIndex = 1
            ClassroomTests.Raise(cc.ListBox_Computers, "OnClick")
            Using Link = StudentPC.AcceptTcpClient()
                ' These four bytes are the arriving audio that enables ButtonCloseWindow and
                ' brings Video to full opacity.
                Link.GetStream().Write(New Byte() {1, 2, 3, 4}, 0, 4)
                Assert.True(Until(Function() cc.ButtonCloseWindow.Enabled))
                Assert.Equal(1.0, Video.Opacity)
                Dim Mode = TellaRix.My.MyProject.Forms.IntercomInfo.Label_Mode.Text
                Assert.Equal(GetText(70) & vbCrLf & GetText(51) & vbCrLf & vbCrLf & GetText(72), Mode)
                Assert.Contains(vbCrLf & "Mode 3: ", Mode)
                ' A form titled with the student's name is opened and MyWindow set to its handle,
                ' so CloseVNCWindow, reached through ButtonVideoOff, has a window to close.
                Using Viewer As New Form With {.Text = "localhost"}
                    Viewer.Show()
                    MyWindow = New SystemWindow(Viewer.Handle)
                    Video.ButtonVideoOff.Show()
                    ClassroomTests.Raise(Video.ButtonVideoOff, "OnClick")
                    Assert.True(Until(Function() Viewer.IsDisposed))
                End Using
                Assert.False(Video.ButtonVideoOff.Visible)
                ' Two more bytes after the remote window has closed show the audio link is still
                ' up: the count goes from 4 to 6.
                Link.GetStream().Write(New Byte() {5, 6}, 0, 2)
                Assert.True(Until(Function() cc.IpClient.BytesReceived = 6))
                cc.SeparateOff.PerformClick()
                Assert.False(File.Exists(Marker) Or Video.Visible)
                Link.ReceiveTimeout = 5000
                ' A read of 0 bytes means the control centre closed its end of the link.
                Assert.Equal(0, Link.GetStream().Read(New Byte(3) {}, 0, 4))
            End Using
        Finally
            StudentPC.Stop()
        End Try
    End Sub

    ' Separate, no audio arrives: the fifth attempt asks text 50's question; giving up drops the student.
    <Fact>
    Public Sub WithoutAudioTheCallAsksWhetherToGiveUp()
        cc.SeparateOn.PerformClick()
        Dim StudentPC As New TcpListener(IPAddress.Loopback, 17820)
        StudentPC.Start()
        Try
            cc.ListBox_Computers.SelectedIndex = 1
            ' Nothing is written to the link, so no audio arrives; Answering clicks the dialogue's
            ' first button, which gives up and deletes name.ini. The 15 seconds allow for the
            ' attempts before the question.
            Dim Texts = Answering(Sub()
                                      ClassroomTests.Raise(cc.ListBox_Computers, "OnClick")
                                      Until(Function() Not File.Exists(Student("name.ini")), 15)
                                  End Sub)
            Assert.Equal("AudioQuery No audio is coming from this student's computer. Give up?", Texts.Single())
            Assert.False(File.Exists(Student("name.ini")))
        Finally
            StudentPC.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub TheHelpMenusAndHints()
        Dim Texts = Answering(Sub()
                                  cc.General.PerformClick()
                                  cc.IntercomModes.PerformClick()
                              End Sub)
        ' The General text is texts 41, 43 to 47, then 42, each pair separated by a blank line.
        Assert.Equal(String.Join(vbCrLf & vbCrLf, {41, 43, 44, 45, 46, 47, 42}.Select(Function(n) GetText(n))), Texts(0))
        Assert.Equal(GetText(70) & vbCrLf & vbCrLf & GetText(71) & vbCrLf & String.Join(vbCrLf, {48, 49, 51, 52, 53}.Select(Function(n) GetText(n))) & vbCrLf & vbCrLf & GetText(72), Texts(1))
        Assert.Matches("Mode 1: .*\r\nMode 2: .*\r\nMode 3: .*\r\nMode 4: .*\r\nMode 5: ", Texts(1))
        cc.About.PerformClick()
        Assert.True(TellaRix.My.MyProject.Forms.IntercomInfo.Panel_Splash.Visible)
        ' The form stays hidden (no start-up), so the hint's own visibility is read: Mono's is_visible.
        Dim Shown = Function(c As Control) CBool(GetType(Control).GetField("is_visible", Hidden).GetValue(c))
        ' Entering ButtonCall shows the hint (text 29) and its shadow; entering Label_Microphone
        ' hides both again.
        ClassroomTests.Raise(cc.ButtonCall, "OnMouseEnter")
        Assert.True(Shown(cc.Instructions) And Shown(cc.Shadow))
        Assert.Equal(GetText(29), cc.Instructions.Text)
        ClassroomTests.Raise(cc.Label_Microphone, "OnMouseEnter")
        Assert.False(Shown(cc.Instructions) Or Shown(cc.Shadow))
    End Sub

    ' Closing the splash runs the device check: a DeviceMic that the first input device does not match (no
    ' device at all included) opens the sound window, names the device and that window (text 54) and closes.
    <Fact>
    Public Sub ClosingTheSplashChecksTheInputDevice()
        ' The check starts Process_Win7Record, which stays running after the control centre closes
        ' and is killed below.
        WinVerNo = 7
        Dim Texts = Answering(Sub()
                                  ' Timer_ShowSplash brings up IntercomInfo; clicking
                                  ' Label_ClickToStart closes the splash and runs the device
                                  ' check.
                                  cc.Timer_ShowSplash.Start()
                                  Assert.True(Until(Function() TellaRix.My.MyProject.Forms.IntercomInfo.Visible))
                                  ClassroomTests.Raise(TellaRix.My.MyProject.Forms.IntercomInfo.Label_ClickToStart, "OnClick")
                                  Until(Function() cc.IsDisposed)
                              End Sub)
        cc.Process_Win7Record.Kill()
        ' In text 54 "$" becomes the device name followed by "...", and "£" becomes the sound
        ' window's name.
        Assert.Equal(GetText(54).Replace("$", "No such microphone...").Replace("£", "Sound"), Texts.Single())
        Assert.True(cc.IsDisposed)
    End Sub

    ' Quit or the close box while the student listens to the teacher (mode 4): setmix.ini is written once.
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub QuittingPutsTheStudentBackToMixOnce(ByVal quitButton As Boolean)
        ' Mode 4 with a left mouse down leaves the student listening to the teacher, so quitting
        ' has to send setmix.ini.
        GetType(ControlCentre).GetField("IntercomType", Hidden).SetValue(cc, CByte(4))
        ClassroomTests.Raise(cc.ButtonIntercom, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Dim Writes = 0, Window As New SystemWindow(cc.Handle)
        Using Watcher As New FileSystemWatcher(Path.Combine(Folder, "localhost"), "setmix.ini") With {.EnableRaisingEvents = True}
            AddHandler Watcher.Created, Sub() Threading.Interlocked.Increment(Writes)
            If quitButton Then
                ClassroomTests.Raise(cc.ButtonQuit, "OnClick")
            Else
                Window.SendClose()
            End If
            Assert.True(Until(Function() cc.IsDisposed))
            ' One more second of pumping lets a late second write still be counted before the
            ' watcher is disposed.
            Until(Function() False, 1)
        End Using
        ' Exactly one creation is expected whichever way the window closes.
        Assert.Equal(1, Writes)
    End Sub

End Class
