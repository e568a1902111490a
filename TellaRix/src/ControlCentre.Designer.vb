<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlCentre
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Instructions As System.Windows.Forms.Label
    Friend WithEvents Shadow As System.Windows.Forms.Button
    Friend WithEvents Label_Play As System.Windows.Forms.Label
    Friend WithEvents LightOn As System.Windows.Forms.Button
    Friend WithEvents ButtonPlay As System.Windows.Forms.Button
    Friend WithEvents Label_Microphone As System.Windows.Forms.Label
    Friend WithEvents ButtonPause As System.Windows.Forms.Button
    Friend WithEvents frameLeft As System.Windows.Forms.Button
    Friend WithEvents FrameTop As System.Windows.Forms.Button
    Friend WithEvents LightOff As System.Windows.Forms.Button
    Friend WithEvents TimerVNCWin As System.Windows.Forms.Timer
    Friend WithEvents FrameRight As System.Windows.Forms.Button
    Friend WithEvents FrameBottom As System.Windows.Forms.Button
    Friend WithEvents ListBox_Computers As System.Windows.Forms.ListBox
    Friend WithEvents Label_Pause As System.Windows.Forms.Label
    Friend WithEvents ButtonShutdown As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpEx As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents General As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer_GetErrorWindow As System.Windows.Forms.Timer
    Friend WithEvents ShowVolume As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer_LightOn As System.Windows.Forms.Timer
    Friend WithEvents TextBox_Modes As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Timer_ShowSplash As System.Windows.Forms.Timer
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents IntercomModes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowVolume2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBox_FR As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_EN As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_IT As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_ES As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_DE As System.Windows.Forms.ListBox
    Friend WithEvents BackgroundWorker_Updates As System.ComponentModel.BackgroundWorker
    Friend WithEvents OtherProgs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InternetVideo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer_IsRemoteWindowOpen As System.Windows.Forms.Timer
    Friend WithEvents TimerPause As System.Windows.Forms.Timer
    Friend WithEvents TimerCheckAudioStarted As System.Windows.Forms.Timer
    Friend WithEvents Timer_AudioQuery As System.Windows.Forms.Timer
    Friend WithEvents Process_VNC As System.Diagnostics.Process
    Friend WithEvents SeparateOff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparateOn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Process_Win7Record As System.Diagnostics.Process
    Friend WithEvents ButtonCall As System.Windows.Forms.Button
    Friend WithEvents ButtonCloseWindow As System.Windows.Forms.Button
    Friend WithEvents ButtonIntercom As System.Windows.Forms.Button
    Friend WithEvents ButtonMessage As System.Windows.Forms.Button
    Friend WithEvents ButtonQuit As System.Windows.Forms.Button
    Friend WithEvents ButtonVolume As System.Windows.Forms.Button
    Friend WithEvents ButtonShowMessage As System.Windows.Forms.Button
    Friend WithEvents ButtonShowMessage2 As System.Windows.Forms.Button
    Friend WithEvents Label_VELRENIA As Label

    Private ProgDataFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
    Private Connected As Boolean
    Private ClosingWindow As Boolean
    Private TeacherUpdateAvailable As Boolean
    Private StudentUpdateAvailable As Boolean
    Private IntercomType As Byte
    Private HoldIntercomType As Byte
    Private CallStarted As Boolean
    Private VideoStarted As Boolean
    Private Separate As Boolean
    Private IsMic As Boolean
    Private IsResized As Boolean
    Private myPos As ManagedWinapi.Windows.POINT = New ManagedWinapi.Windows.POINT()
    Private lbtVector() As Byte = {1, 2, 3, 4, 5, 6, 7, 8}

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
