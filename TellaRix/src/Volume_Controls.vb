Imports ManagedWinapi.Windows

''' <summary>
''' The teacher's own volume window: the playback and recording levels of this computer through the
''' dmm_volume calls, and a button that opens the system's sound window named in MWA_vol.ini.
''' </summary>
Public Class Volume_Controls

    ' The system's sound window once it is found; the control centre closes it when it closes.
    Public VolWindow As SystemWindow
    Private VolWindowName As String

    ' Channels of the dmm_volume calls: 0 is playback (the speakers), 1 is recording (the microphone).
    Private Const SpeakerChannel As Integer = 0
    Private Const MicChannel As Integer = 1

    Private Sub Volume_Controls_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = GetText(66)
        Label_Speaker.Text = GetText(12)
        ' The recording slider is named after the first input device, the one CheckInput compares.
        Label_Microphone.Text = WaveIn.GetDeviceName(0)

        Dim ip As New IniFile(Application.StartupPath & "\MWA_vol.ini")
        VolWindowName = ip.GetString("Volume", "VolWindowName", vbNullString)
        ' Without a window name there is no window to open or find.
        Button_SoundWindow.Text = VolWindowName
        Button_SoundWindow.Visible = VolWindowName <> vbNullString

        TrackBar_Speaker.Value = dmm_GetVolume(SpeakerChannel)
        TrackBar_Microphone.Value = dmm_GetVolume(MicChannel)
    End Sub

    Private Sub TrackBar_Speaker_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_Speaker.Scroll
        SetLevel(SpeakerChannel, TrackBar_Speaker.Value)
    End Sub

    Private Sub TrackBar_Microphone_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_Microphone.Scroll
        SetLevel(MicChannel, TrackBar_Microphone.Value)
    End Sub

    ''' <summary>
    ''' Level 0 mutes the channel and any other level unmutes it.
    ''' </summary>
    Private Sub SetLevel(ByVal Channel As Integer, ByVal Level As Integer)
        dmm_SetMute(Channel, Level = 0)
        dmm_SetVolume(Channel, Level)
    End Sub

    Private Sub Button_SoundWindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SoundWindow.Click
        ' The sound window opens as the device check opens it, on its recording tab.
        ControlCentre.Process_Win7Record.Start()
        Timer_VolWindow.Start()
    End Sub

    Private Sub Timer_VolWindow_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_VolWindow.Tick
        ' The first top-level window whose title holds the name is kept.
        For Each Win As SystemWindow In SystemWindow.AllToplevelWindows
            If InStr(Win.Title, VolWindowName) > 0 Then
                VolWindow = Win
                Timer_VolWindow.Stop()
                Exit Sub
            End If
        Next
    End Sub

End Class
