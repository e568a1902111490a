Imports System.IO
Imports System.Threading.Tasks
Imports TellaRix
Imports Xunit

' The form and module fields are shared, so no two tests run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The control centre's commands to the student computers: files it writes in the common folder.
Public Class ClassroomTests
    Implements IDisposable

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "tellarix-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly ThisPC As String = MyComputerName
    Private ReadOnly cc As ControlCentre
    Private Const Hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ' As start-up leaves it: PC1 (called) runs the student program (name.ini), OFF not; ME is this PC.
    Public Sub New()
        For Each PC In {"ME", "PC1", "OFF", "machines/PC1"}
            Directory.CreateDirectory(Path.Combine(Folder, PC))
        Next
        File.WriteAllText(Student("name.ini"), "Eve")
        File.WriteAllText(Student("name.ini", "ME"), "")
        SSMrep = Folder & "/"
        MDCrep = SSMrep
        MyComputerName = "ME"
        ComputerName = "PC1"
        MDC = False
        TellaRix.My.MyProject.Forms.ControlCentre = Nothing
        cc = TellaRix.My.MyProject.Forms.ControlCentre
        cc.ListBox_Computers.Items.AddRange({"ME", "PC1", "OFF"})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MyComputerName = ThisPC
        TellaRix.My.MyProject.Forms.ControlCentre = Nothing
        Directory.Delete(Folder, True)
    End Sub

    Private Function Student(ByVal name As String, Optional ByVal PC As String = "PC1") As String
        Return Path.Combine(Folder, PC, name)
    End Function

    ' Raises a control's event, and so the handlers the form joins to it.
    Friend Shared Sub Raise(ByVal c As Control, ByVal name As String, Optional ByVal e As EventArgs = Nothing)
        c.GetType().GetMethod(name, Hidden).Invoke(c, {If(e, EventArgs.Empty)})
    End Sub

    Private Sub OnlyPC1Gets(ByVal name As String)
        Assert.Equal({True, False, False}, {"PC1", "ME", "OFF"}.Select(Function(PC) File.Exists(Student(name, PC))))
    End Sub

    Private Sub Intercom(ByVal type As Byte, ByVal button As MouseButtons)
        GetType(ControlCentre).GetField("IntercomType", Hidden).SetValue(cc, type)
        Raise(cc.ButtonIntercom, "OnMouseDown", New MouseEventArgs(button, 1, 0, 0, 0))
    End Sub

    <Fact>
    Public Sub PauseAndPlayTellTheClassMedia()
        ' ControlMDC waits for its file: a broken one would hang.
        Assert.True(Task.Run(Sub() Raise(cc.ButtonPause, "OnClick")).Wait(5000))
        Assert.True(Task.Run(Sub() Raise(cc.ButtonPlay, "OnClick")).Wait(5000))
        Assert.True(File.Exists(Student("pause.ini", "machines/PC1")) And File.Exists(Student("restart.ini", "machines/PC1")))
        ComputerName = "OFF" ' no machines/OFF folder: the command is dropped, not waited for
        Assert.True(Task.Run(Sub() Raise(cc.ButtonPause, "OnClick")).Wait(5000))
    End Sub

    <Fact>
    Public Sub CallAllSendsAttention()
        Raise(cc.ButtonCall, "OnClick")
        OnlyPC1Gets("attention.ini")
    End Sub

    ' Two Yes: the students are told, then MDC_shutdown.exe (the build's, beside the tests) is started.
    <Fact>
    Public Sub ShutdownTellsTheStudentsThenStartsMdcShutdown()
        ControlCentreTests.mono_runtime_set_main_args(1, {Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TellaRix.exe")})
        Dim Asked = ControlsTests.Answering(Sub() Raise(cc.ButtonShutdown, "OnClick"))
        Assert.Equal({GetText(21), GetText(24)}, Asked)
        OnlyPC1Gets("shutdown.ini")
    End Sub

    ' Type 1: a click puts the student on the microphone, the next back on the mix.
    <Fact>
    Public Sub TheIntercomTogglesTheStudentsMicrophone()
        Intercom(1, MouseButtons.Left)
        Assert.True(File.Exists(Student("setmic.ini")) And Not File.Exists(Student("setmix.ini")))
        Intercom(1, MouseButtons.Left)
        Assert.True(File.Exists(Student("setmix.ini")))
    End Sub

    ' Type 3 (push-to-talk): the left button puts the student on the microphone while held; letting go
    ' or another button stops it.
    <Fact>
    Public Sub PushToTalkStopsOnReleaseAndOnTheOtherButton()
        Intercom(3, MouseButtons.Left)
        Assert.True(File.Exists(Student("setmic.ini")))
        Raise(cc.ButtonIntercom, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.True(File.Exists(Student("stopmic.ini")))
        File.Delete(Student("stopmic.ini"))
        Intercom(3, MouseButtons.Right)
        Assert.True(File.Exists(Student("stopmic.ini")))
    End Sub

    ' Chat: msgout.rtf out; msgin.rtf shown under the student's name, then deleted; msgover.ini at close.
    <Fact>
    Public Sub TheChatSendsAndReadsTheReply()
        Raise(cc.ButtonMessage, "OnClick")
        Dim Chat = TellaRix.My.MyProject.Forms.message
        Chat.TextMessage.Text = "Hello"
        Chat.ButtonSend.PerformClick()
        Assert.Contains("Hello", File.ReadAllText(Student("msgout.rtf")))
        File.WriteAllText(Student("msgin.rtf"), "{\rtf1\ansi Hi there\par}")
        Dim Until = Now.AddSeconds(5)
        Do While File.Exists(Student("msgin.rtf")) AndAlso Now < Until
            Application.DoEvents()
        Loop
        Assert.False(File.Exists(Student("msgin.rtf")))
        Assert.EndsWith(vbCrLf & "Eve: Hi there", Chat.TextConversation.Text)
        Chat.Close()
        Assert.True(File.Exists(Student("msgover.ini")))
        ComputerName = "GONE" ' no folder: closing does not wait for msgover.ini
        Dim Other As New message
        Assert.True(Task.Run(Sub() Raise(Other, "OnFormClosing", New FormClosingEventArgs(CloseReason.UserClosing, False))).Wait(5000))
    End Sub

End Class
