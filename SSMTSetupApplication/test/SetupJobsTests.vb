Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports SSMTSetup_Application
Imports Xunit

' The form and module fields are shared, so no two tests run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The setup program's jobs, each in a folder of its own that plays the install folder.
Public Class SetupJobsTests
    Implements IDisposable

    ''' <summary>
    ''' Mono runtime entry that replaces the command-line arguments the runtime reports; here it
    ''' makes the program's own path, the first argument, lie inside Folder.
    ''' </summary>
    <DllImport("__Internal")>
    Friend Shared Function mono_runtime_set_main_args(ByVal argc As Integer, ByVal argv() As String) As Integer
    End Function

    Private ReadOnly Args() As String = Environment.GetCommandLineArgs()
    ''' <summary>
    ''' A new folder for each test instance, named with a GUID so that no two runs share files.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "ssmt-jobs-" & Guid.NewGuid.ToString("N"))
    ''' <summary>
    ''' The SSM.ini the program writes once its path points into Folder; tests read its records back
    ''' here.
    ''' </summary>
    Private ReadOnly Ini As New IniFile(Folder & "\SSM.ini")

    Public Sub New()
        Directory.CreateDirectory(Folder)
        ' From here the program's path is Folder\SSMTSetupApplication.exe, so the files it keeps
        ' beside itself land in Folder.
        mono_runtime_set_main_args(1, {Path.Combine(Folder, "SSMTSetupApplication.exe")})
        Module1.DefaultLanguage = "ENGLISH"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The saved arguments go back before the folder and all it holds are removed.
        mono_runtime_set_main_args(Args.Length, Args)
        Directory.Delete(Folder, True)
    End Sub

    Private Shared Function Run(ByVal Form As ComputerList, ByVal Name As String, Optional ByVal E As EventArgs = Nothing) As Object
        ' Calls a private handler by name as its control would, with Nothing as sender and
        ' EventArgs.Empty when no E is given.
        Return GetType(ComputerList).GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Form, {Nothing, If(E, EventArgs.Empty)})
    End Function

    ' Answers each question in turn: types the reply where a text is asked, clicks the button that
    ' reads the reply, else the first; returns the questions.
    Friend Shared Function Answering(ByVal Action As Action, ByVal ParamArray Replies() As String) As List(Of String)
        Dim Asked As New List(Of String)
        ' The timer ticks through the UI message loop, so it answers only while Action waits in
        ' one, such as a shown dialog; it is disposed when Action returns.
        Using Clicker As New Timer With {.Interval = 50}
            AddHandler Clicker.Tick, Sub()
                                         Dim D As Request = Module1.Dialogue
                                         If Not D.Visible Then Exit Sub
                                         ' The reply is picked by how many questions came before;
                                         ' past the end of Replies it is Nothing.
                                         Dim Reply As String = Replies.ElementAtOrDefault(Asked.Count)
                                         Asked.Add(D.Label1.Text)
                                         If D.TextBox1.Visible Then D.TextBox1.Text = Reply
                                         ' In Visual Basic "" equals Nothing, so an empty reply
                                         ' types an empty text and still clicks Button1; Button2
                                         ' is clicked only when its caption is the reply.
                                         If Reply <> Nothing AndAlso D.Button2.Text = Reply Then D.Button2.PerformClick() Else D.Button1.PerformClick()
                                     End Sub
            Clicker.Start()
            Action()
        End Using
        Application.DoEvents()
        Return Asked
    End Function

    <Fact>
    Public Sub CommonFolderIsMadeAndRecordedAndAMissingOneEndsWithText51()
        Dim Form As New ComputerList
        Dim Common As String = Path.Combine(Folder, "common")
        Directory.CreateDirectory(Common)
        Module1.ComputerName = "TEACHER"
        ' Question 91 gets Button1, 49 gets the folder typed in, and 50 gets Button1.
        Dim Asked As List(Of String) = Answering(Sub() Run(Form, "Button_CreateFolder_Click"), Nothing, Common)
        Assert.Equal({Module1.GetText(91), Module1.GetText(49), Module1.GetText(50)}, Asked)
        Assert.True(Directory.Exists(Path.Combine(Common, "Profiles")) And Directory.Exists(Path.Combine(Common, "machines", "TEACHER")))
        Assert.Equal(Common & "\", Ini.GetString("Settings", "Common", Nothing))
        ' A folder that does not exist ends with text 51 and the form closing, and the recorded
        ' Common stays as it was.
        Asked = Answering(Sub() Run(Form, "RedefineCommon_Click"), Nothing, Path.Combine(Folder, "none"))
        Assert.Equal({Module1.GetText(63), Module1.GetText(49), Module1.GetText(51)}, Asked)
        Assert.True(Form.IsDisposed)
        Assert.Equal(Common & "\", Ini.GetString("Settings", "Common", Nothing))
    End Sub

    <Fact>
    Public Sub AddNameTakesANewTrimmedNameFortyAtMostAndAClickRemovesOne()
        Dim Form As New ComputerList
        For i = 1 To 39
            Form.ListBox2.Items.Add("PC" & i)
        Next
        ' With 39 names listed each click asks text 54: blank adds nothing, " PC40 " is stored
        ' trimmed as the fortieth, "PC40" again adds nothing, and "PC41" brings text 52.
        Dim Asked As List(Of String) = Answering(Sub()
                                                     For i = 1 To 4
                                                         Run(Form, "ButtonAddName_Click")
                                                     Next
                                                 End Sub, "  ", " PC40 ", "PC40", "PC41")
        Assert.Equal({Module1.GetText(54), Module1.GetText(54), Module1.GetText(54), Module1.GetText(54), Module1.GetText(52)}, Asked)
        Assert.Equal(40, Form.ListBox2.Items.Count)
        Assert.Contains("PC40", Form.ListBox2.Items.Cast(Of String))
        Form.ListBox2.SelectedItem = "PC40"
        Run(Form, "ListBox2_Click")
        Assert.Equal(39, Form.ListBox2.Items.Count)
        Assert.DoesNotContain("PC40", Form.ListBox2.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub AnExistingUVNCPasswordIsStoredAndTheControlCentreGivesItToTheViewer()
        Dim Form As New ComputerList
        Dim No As String = Module1.GetText(45)
        ' The first click ends after 55 gets Button1; after "No", password text 56 follows, where
        ' text 71 brings 57, an empty one brings 83, and vnc7Pass ends the click.
        Dim Asked As List(Of String) = Answering(Sub()
                                                     For i = 1 To 4
                                                         Run(Form, "ExistingUVNC_Click")
                                                     Next
                                                 End Sub, Nothing, No, Module1.GetText(71), Nothing, No, "", Nothing, No, "vnc7Pass")
        Dim Q As String = Module1.GetText(55), P As String = Module1.GetText(56)
        Assert.Equal({Q, Q, P, Module1.GetText(57), Q, P, Module1.GetText(83), Q, P}, Asked)
        Dim Centre As TellaRix.ControlCentre = TellaRix.My.MyProject.Forms.ControlCentre
        Try
            Centre.StartVNC()
            Assert.Contains(" -password vnc7Pass -dsmplugin ", Centre.Process_VNC.StartInfo.Arguments)
        Finally
            ' Both default forms are cleared so a later test gets fresh instances.
            TellaRix.My.MyProject.Forms.Link_Monitor = Nothing
            TellaRix.My.MyProject.Forms.ControlCentre = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub ClosingAsksOnceAllFiveSettingsAreThere()
        File.WriteAllText(Path.Combine(Folder, "SSM.ini"), "[Settings]" & vbCrLf & "Common=C:\SSM\" & vbCrLf & "ListDone=Yes" & vbCrLf & "password=x" & vbCrLf & "EncryptionFile=k" & vbCrLf)
        Dim Closing As Func(Of List(Of String)) = Function() Answering(Sub() Run(New ComputerList, "ComputerList_FormClosing", New FormClosingEventArgs(CloseReason.UserClosing, False)), Module1.GetText(45))
        ' Only the four SSM.ini settings are present, so closing asks nothing.
        Assert.Empty(Closing())
        File.WriteAllText(Path.Combine(Folder, "MWA_vol.ini"), "[Volume]" & vbCrLf & "InputVol=7" & vbCrLf)
        ' InputVol in MWA_vol.ini is the fifth: closing now asks once, the answer records
        ' SetupComplete=Yes, and later closings ask no more.
        Assert.Equal({Module1.GetText(31) & vbCrLf & Module1.GetText(32)}, Closing())
        Assert.Equal("Yes", Ini.GetString("Settings", "SetupComplete", Nothing))
        Assert.Empty(Closing())
    End Sub

End Class
