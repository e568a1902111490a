Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports TellaRix
Imports Xunit

' The remote view of the computer called, started with the video button (audio and video separate),
' through the viewer that the build puts beside the tests; the computer is "localhost", and it answers
' when a listener holds the viewer's port.
Public Class RemoteViewTests
    Implements IDisposable

    Private Const Hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
    Private ReadOnly Ini As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SSM.ini")
    Private ReadOnly cc As ControlCentre

    ' The build folder plays the install folder; SSM.ini holds the password as the setup program stores it.
    Public Sub New()
        ControlCentreTests.mono_runtime_set_main_args(1, {Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TellaRix.exe")})
        Dim Des As New System.Security.Cryptography.DESCryptoServiceProvider With {
            .Key = System.Text.Encoding.ASCII.GetBytes(Left("ENCRYPTION_KEY_PLACEHOLDER", 8)), .IV = {1, 2, 3, 4, 5, 6, 7, 8}}
        Dim Password() As Byte = System.Text.Encoding.UTF8.GetBytes("secret")
        File.WriteAllText(Ini, "[Settings]" & vbCrLf & "EncryptionFile=MSRC4Plugin_NoReg.dsm" & vbCrLf & "Password=" &
                          Convert.ToBase64String(Des.CreateEncryptor().TransformFinalBlock(Password, 0, Password.Length)) & vbCrLf)
        TellaRix.My.MyProject.Forms.ControlCentre = Nothing
        cc = TellaRix.My.MyProject.Forms.ControlCentre
        cc.Enabled = True ' as the click on the splash leaves it
        GetType(ControlCentre).GetField("Separate", Hidden).SetValue(cc, True)
        ComputerName = "localhost"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not cc.Process_VNC.HasExited Then cc.Process_VNC.Kill()
        TellaRix.My.MyProject.Forms.ControlCentre = Nothing
        File.Delete(Ini)
    End Sub

    ' Clicks the video button and answers each question with its first button until Done; returns the questions.
    Private Function StartTheView(ByVal Done As Func(Of Boolean)) As List(Of String)
        Return ControlsTests.Answering(Sub()
                                           ClassroomTests.Raise(TellaRix.My.MyProject.Forms.Video.ButtonVideo, "OnClick")
                                           Assert.True(ControlsTests.Until(Done, 20))
                                       End Sub)
    End Function

    <Fact>
    Public Sub TheViewOpensIsPlacedAndEndsWithButtonCloseWindow()
        Dim Student As New TcpListener(IPAddress.Loopback, 5900)
        Student.Start()
        Try
            Assert.Empty(StartTheView(Function() cc.ButtonCloseWindow.Enabled))
            Using Link = Student.AcceptTcpClient()
                Assert.Equal(Point.Empty, MyWindow.Location) ' myPos: the viewer opens elsewhere
                ClassroomTests.Raise(cc.ButtonCloseWindow, "OnClick")
                Assert.True(cc.Process_VNC.WaitForExit(5000))
                Assert.True(ControlsTests.Until(Function() cc.ListBox_Computers.Enabled, 20))
                Link.ReceiveTimeout = 5000
                Assert.Equal(0, Link.GetStream().Read(New Byte(0) {}, 0, 1))
            End Using
        Finally
            Student.Stop()
        End Try
    End Sub

    ' Each attempt's error window is closed and the viewer started again; the fifth asks, and Yes gives up.
    <Fact>
    Public Sub AComputerThatDoesNotAnswerIsAskedAboutAtTheFifthAttempt()
        Dim Asked = StartTheView(Function() cc.ListBox_Computers.Enabled)
        Assert.Equal({"VNC " & GetText(79) & " " & GetText(80)}, Asked)
        Assert.Equal(5, CInt(Attempts))
        Assert.True(cc.Process_VNC.WaitForExit(5000))
    End Sub

End Class
