Imports System.Runtime.InteropServices
Imports ManagedWinapi.Windows

''' <summary>
''' Step 3 of the setup: the sound. The Windows sound window is opened beside this form and the help
''' window below it; the user chooses the recording device and sets and tests the recording level.
''' The result goes to MWA_vol.ini [Volume]: InputVol, DeviceMic, VolWindowName and IntercomType.
''' </summary>
Public Class Volume_Setup

    Public VolWindow As SystemWindow
    Public HelpClosed As Boolean

    Private VolProcessName As String
    Private VolWindowName As String = ""
    Private DeviceMic As String = ""
    Private DeviceDone As Boolean
    Private LevelDone As Boolean

#Region "Mixers"
    Private Const MIXER_OBJECTF_MIXER As Integer = 0
    Private Const MIXER_GETLINEINFOF_DESTINATION As Integer = 0

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
    Private Structure MIXERCAPS
        Public wMid As Short
        Public wPid As Short
        Public vDriverVersion As Integer
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)> Public szPname As String
        Public fdwSupport As Integer
        Public cDestinations As Integer
    End Structure

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
    Private Structure MIXERLINE
        Public cbStruct As Integer
        Public dwDestination As Integer
        Public dwSource As Integer
        Public dwLineID As Integer
        Public fdwLine As Integer
        Public dwUser As IntPtr
        Public dwComponentType As Integer
        Public cChannels As Integer
        Public cConnections As Integer
        Public cControls As Integer
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=16)> Public szShortName As String
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=64)> Public szName As String
        Public dwType As Integer
        Public dwDeviceID As Integer
        Public wMid As Short
        Public wPid As Short
        Public vDriverVersion As Integer
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)> Public szPname As String
    End Structure

    Private Declare Function mixerGetNumDevs Lib "winmm.dll" () As Integer
    Private Declare Ansi Function mixerGetDevCaps Lib "winmm.dll" Alias "mixerGetDevCapsA" (ByVal uMxId As Integer, ByRef pmxcaps As MIXERCAPS, ByVal cbmxcaps As Integer) As Integer
    Private Declare Ansi Function mixerGetLineInfo Lib "winmm.dll" Alias "mixerGetLineInfoA" (ByVal hmxobj As IntPtr, ByRef pmxl As MIXERLINE, ByVal fdwInfo As Integer) As Integer

    ''' <summary>
    ''' The sound devices (mixers) go to ListBox_Mixers. Without the Windows mixer functions the list
    ''' stays empty and Label_DeviceToSelect says that no device was found.
    ''' </summary>
    Private Sub FillMixers()
        ListBox_Mixers.Items.Clear()
        Try
            For MixerNo As Integer = 0 To mixerGetNumDevs() - 1
                Dim Caps As New MIXERCAPS
                If mixerGetDevCaps(MixerNo, Caps, Marshal.SizeOf(Caps)) = 0 Then ListBox_Mixers.Items.Add(Caps.szPname)
            Next
        Catch ex As Exception

        End Try
        If ListBox_Mixers.Items.Count = 0 Then Label_DeviceToSelect.Text = GetVolText(20, 0, False)
    End Sub

    ''' <summary>
    ''' The destination lines of one mixer, e.g. its playback and recording lines.
    ''' </summary>
    Private Sub FillDestLines(ByVal MixerNo As Integer)
        ListBox_DestLines.Items.Clear()
        Try
            Dim Caps As New MIXERCAPS
            If mixerGetDevCaps(MixerNo, Caps, Marshal.SizeOf(Caps)) <> 0 Then Exit Sub
            For LineNo As Integer = 0 To Caps.cDestinations - 1
                Dim MixerLine As New MIXERLINE
                MixerLine.cbStruct = Marshal.SizeOf(MixerLine)
                MixerLine.dwDestination = LineNo
                If mixerGetLineInfo(New IntPtr(MixerNo), MixerLine, MIXER_OBJECTF_MIXER Or MIXER_GETLINEINFOF_DESTINATION) = 0 Then
                    ListBox_DestLines.Items.Add(MixerLine.szName)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
#End Region

    Private Sub Volume_Setup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Left = ComputerList.Left + ScaleUp(10, False)
        Me.Top = ComputerList.Top + ScaleUp(30, True)
        SetLabels()
        FillMixers()

        ' The Windows sound window: the Sound control panel from Vista on, the volume control on XP.
        If WinVerNo > 5 Then
            Process_VolWindow.StartInfo.FileName = "rundll32.exe"
            Process_VolWindow.StartInfo.Arguments = "shell32.dll,Control_RunDLL mmsys.cpl,,0"
            VolProcessName = "rundll32"
        Else
            Process_VolWindow.StartInfo.FileName = "sndvol32.exe"
            VolProcessName = "sndvol32"
        End If
        Try
            Process_VolWindow.Start()
            Timer_VolWindow.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Volume_Setup_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If WinVerNo = 5 Then
            ShowHelpPanel(RecordingHelp.Panel_XPHelp1)
        Else
            ShowHelpPanel(RecordingHelp.Panel_Help)
        End If
    End Sub

    Private Sub SetLabels()
        Me.Text = GetVolText(0, 0, False)
        Label_Instructions2.Text = GetVolText(1, 0, False)
        Button_Skip.Text = GetVolText(2, 0, False)
        Button_Quit.Text = GetVolText(3, 0, False)
        Label_RecordingInstructions.Text = GetVolText(4, 0, False)
        Label_Box1.Text = GetVolText(5, 0, False)
        Label_Box2.Text = GetVolText(6, 0, False)
        Button_Examples.Text = GetVolText(8, 0, False)
        Button_Fail.Text = GetVolText(9, 0, False)
        Label_Instructions.Text = GetVolText(10, 0, False)
        Label_Primary.Text = GetVolText(11, 0, False)
        CheckBox1.Text = GetVolText(12, 0, False)
        Label_Test_Instruction.Text = GetVolText(13, 0, False)
        CheckBox_Test.Text = GetVolText(14, 0, False)
        Button_Continue.Text = GetVolText(15, 0, False)
    End Sub

    ''' <summary>
    ''' Looks for the sound window started at Load, as RecordingHelp looks for the UltraVNC windows,
    ''' and puts it to the right of this form.
    ''' </summary>
    Private Sub Timer_VolWindow_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_VolWindow.Tick
        Try
            For Each w As SystemWindow In SystemWindow.AllToplevelWindows
                ' A window that has gone, or has no known process, is passed over.
                Try
                    If InStr(w.Process.ToString, VolProcessName) > 0 And w.Title <> "" Then
                        VolWindow = w
                        VolWindowName = w.Title
                        VolWindow.Location = New Point(ScaleUp(500, False), ScaleUp(5, True))
                        Timer_VolWindow.Enabled = False
                        Exit Sub
                    End If
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The sound window opens on its playback tab; Ctrl+Tab brings its recording tab forward.
    ''' </summary>
    Public Sub SwitchTabs()
        Try
            SetForegroundWindow(VolWindow.HWnd)
            SendKeys.SendWait("^{TAB}")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' RecordingHelp sets HelpClosed when its window is closed by the user while this form is open:
    ''' the user is told why, and the setup stops.
    ''' </summary>
    Private Sub Timer_HelpClosed_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_HelpClosed.Tick
        If HelpClosed Then
            HelpClosed = False
            ShowRequest(GetVolText(16, 0, False), "", "", "", False, 2)
            Me.Close()
        End If
    End Sub

    Private Sub Button_Skip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Skip.Click
        If WinVerNo = 5 And Not LevelDone Then
            RecordingHelp.XPNext()
        ElseIf WinVerNo = 5 Then
            RecordingHelp.XRNext()
        Else
            RecordingHelp.QuitHelp()
        End If
    End Sub

    Private Sub Button_Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Quit.Click
        Me.Close()
    End Sub

    Private Sub Button_Examples_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Examples.Click
        Examples.ShowDialog()
    End Sub

    Private Sub ListBox_Mixers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox_Mixers.Click
        If ListBox_Mixers.SelectedIndex < 0 Then Exit Sub
        FillDestLines(ListBox_Mixers.SelectedIndex)
        DeviceMic = ListBox_Mixers.SelectedItem.ToString
        Label_DeviceToSelect.Text = GetVolText(7, 0, False) & " " & DeviceMic
    End Sub

    Private Sub ListBox_DestLines_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox_DestLines.Click
        If ListBox_DestLines.SelectedIndex < 0 Then Exit Sub
        ChooseDevice()
    End Sub

    ''' <summary>
    ''' No listed device will do: DeviceMic stays empty, so the control centre asks for none.
    ''' </summary>
    Private Sub Button_Fail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Fail.Click
        DeviceMic = ""
        ShowRequest(GetVolText(19, 0, False), "", "", "", False, 2)
        ChooseDevice()
    End Sub

    ''' <summary>
    ''' The device is chosen: the level and test follow, or the end when they are done (Windows XP).
    ''' </summary>
    Private Sub ChooseDevice()
        DeviceDone = True
        ListBox_Mixers.Hide()
        ListBox_DestLines.Hide()
        Label_Box1.Hide()
        Label_Box2.Hide()
        Label_DeviceToSelect.Hide()
        Label_RecordingInstructions.Hide()
        Button_Examples.Hide()
        Button_Fail.Hide()
        If LevelDone Then
            SaveSettings()
        Else
            RecordingHelp.XPNext()
        End If
    End Sub

    Private Sub TrackBar_Test_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_Test.Scroll
        Media.SystemSounds.Beep.Play()
    End Sub

    Private Sub Button_Continue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Continue.Click
        If Not CheckBox_Test.Checked Then
            ShowRequest(GetVolText(17, 0, False), "", "", "", False, 2)
            Exit Sub
        End If
        LevelDone = True
        Label_Instructions.Hide()
        Label_Primary.Hide()
        TrackBar1.Hide()
        CheckBox1.Hide()
        Label_Test_Instruction.Hide()
        TrackBar_Test.Hide()
        CheckBox_Test.Hide()
        Button_Continue.Hide()
        If DeviceDone Then
            SaveSettings()
        Else
            ' Windows XP: the recording part of the help comes after the level.
            Label_Instructions2.Show()
            Button_Skip.Show()
            Button_Quit.Show()
            ShowHelpPanel(RecordingHelp.Panel_XPHelp2)
        End If
    End Sub

    ''' <summary>
    ''' IntercomType 3 makes the control centre mute the loudspeakers while the teacher speaks; 0
    ''' leaves the type to each student computer.
    ''' </summary>
    Private Sub SaveSettings()
        Dim MWAini As New IniFile(Application.StartupPath & "\MWA_vol.ini")
        MWAini.WriteString("Volume", "InputVol", CStr(TrackBar1.Value))
        MWAini.WriteString("Volume", "DeviceMic", DeviceMic)
        MWAini.WriteString("Volume", "VolWindowName", VolWindowName)
        If CheckBox1.Checked Then
            MWAini.WriteString("Volume", "IntercomType", "3")
        Else
            MWAini.WriteString("Volume", "IntercomType", "0")
        End If
        ShowRequest(GetVolText(18, 0, False), "", "", "", False, 2)
        Me.Close()
    End Sub

    Private Sub Volume_Setup_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Timer_VolWindow.Enabled = False
        Timer_HelpClosed.Enabled = False
        Try
            VolWindow.SendClose()
        Catch ex As Exception

        End Try
        If RecordingHelp.Visible Then
            RecordingHelp.NormalClose = True
            RecordingHelp.Close()
        End If
    End Sub
End Class
