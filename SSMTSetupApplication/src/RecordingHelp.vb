' Declares the controls, timers and process component of a Windows Forms window, plus a few state
' fields, and releases the designer's component container when the form is disposed. Every
' WithEvents field is Nothing until the constructor's InitializeComponent call creates and assigns
' it, so nothing may touch a control before that call returns. The controls sit under four panel
' fields: Panel_Help, Panel_UVNCHelp, Panel_Unblock and Panel_HideServer. On disposal the
' container is freed first, and control then passes to the base Form, so the window's own teardown
' still completes if freeing the container throws.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RecordingHelp
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even when components.Dispose raises, so the
        ' window handle and child controls are not left alive after a failed container cleanup.
        Try
            ' disposing is False on the finalizer path, where other managed objects may already be
            ' finalized, so the container is only touched on an explicit Dispose; the Nothing
            ' check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form call runs in both modes and frees the window handle and child
            ' controls, so an override must keep it last and unconditional.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new instance to a
    ''' field moves those handlers from the old instance to the new one; the field stays Nothing
    ''' until InitializeComponent fills it.
    ''' </summary>
    Friend WithEvents Panel_Help As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button_Next1 As System.Windows.Forms.Button
    Friend WithEvents Label_Next1 As System.Windows.Forms.Label
    Friend WithEvents Label_Next2 As System.Windows.Forms.Label
    Friend WithEvents Button_Next2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button_Next3 As System.Windows.Forms.Button
    Friend WithEvents Label_Next3 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button_Next4 As System.Windows.Forms.Button
    Friend WithEvents Label_Next4 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button_Next5 As System.Windows.Forms.Button
    Friend WithEvents Label_Next5 As System.Windows.Forms.Label
    Friend WithEvents Button_Next6 As System.Windows.Forms.Button
    Friend WithEvents Label_Next6 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label_Next7 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label_Next10 As System.Windows.Forms.Label
    Friend WithEvents Button_Next10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label_Next11 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop, so its
    ''' handler can change controls directly without Invoke, and ticks are delayed while that thread
    ''' is busy.
    ''' </summary>
    Friend WithEvents Timer_Position As System.Windows.Forms.Timer
    Friend WithEvents Button_Back1 As System.Windows.Forms.Button
    Friend WithEvents Label_Back2 As System.Windows.Forms.Label
    Friend WithEvents Button_Back2 As System.Windows.Forms.Button
    Friend WithEvents Label_Back1 As System.Windows.Forms.Label
    Friend WithEvents Label_Back4 As System.Windows.Forms.Label
    Friend WithEvents Button_Back4 As System.Windows.Forms.Button
    Friend WithEvents Label_Back3 As System.Windows.Forms.Label
    Friend WithEvents Button_Back3 As System.Windows.Forms.Button
    Friend WithEvents Label_Back9 As System.Windows.Forms.Label
    Friend WithEvents Button_Back9 As System.Windows.Forms.Button
    Friend WithEvents Label_Back8 As System.Windows.Forms.Label
    Friend WithEvents Label_Back6 As System.Windows.Forms.Label
    Friend WithEvents Button_Back6 As System.Windows.Forms.Button
    Friend WithEvents Label_Back5 As System.Windows.Forms.Label
    Friend WithEvents Button_Back5 As System.Windows.Forms.Button
    Friend WithEvents Label_Back10 As System.Windows.Forms.Label
    Friend WithEvents Button_Back10 As System.Windows.Forms.Button
    Friend WithEvents Button_Next11 As System.Windows.Forms.Button
    Friend WithEvents Button_XPNext1 As System.Windows.Forms.Button
    Friend WithEvents Button_XP2 As System.Windows.Forms.Button
    Friend WithEvents Label_XPNext1 As System.Windows.Forms.Label
    Friend WithEvents Button_XPBack1 As System.Windows.Forms.Button
    Friend WithEvents Label_XP2 As System.Windows.Forms.Label
    Friend WithEvents Button_XPNext2 As System.Windows.Forms.Button
    Friend WithEvents Label_XPNext2 As System.Windows.Forms.Label
    Friend WithEvents Label_XPBack1 As System.Windows.Forms.Label
    Friend WithEvents Button_XP3 As System.Windows.Forms.Button
    Friend WithEvents Button_XPBack2 As System.Windows.Forms.Button
    Friend WithEvents Label_XPBack2 As System.Windows.Forms.Label
    Friend WithEvents Label_XRNext2 As System.Windows.Forms.Label
    Friend WithEvents Button_XRNext2 As System.Windows.Forms.Button
    Friend WithEvents Label_XR2 As System.Windows.Forms.Label
    Friend WithEvents Button_XRBack1 As System.Windows.Forms.Button
    Friend WithEvents Label_XRNext1 As System.Windows.Forms.Label
    Friend WithEvents Button_XR2 As System.Windows.Forms.Button
    Friend WithEvents Button_XRNext1 As System.Windows.Forms.Button
    Friend WithEvents Button_XP1 As System.Windows.Forms.Button
    Friend WithEvents Label_XP1 As System.Windows.Forms.Label
    Friend WithEvents Label_info As System.Windows.Forms.Label
    Friend WithEvents Label_info2 As System.Windows.Forms.Label
    Friend WithEvents Label_info3 As System.Windows.Forms.Label
    Friend WithEvents Label_Back7 As System.Windows.Forms.Label
    Friend WithEvents Label_Next8 As System.Windows.Forms.Label
    Friend WithEvents Button_Next7 As System.Windows.Forms.Button
    Friend WithEvents Button_Back8 As System.Windows.Forms.Button
    Friend WithEvents Button_Back7 As System.Windows.Forms.Button
    Friend WithEvents Button_Next9 As System.Windows.Forms.Button
    Friend WithEvents Label_Next9 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button_Next8 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Panel_UVNCHelp As System.Windows.Forms.Panel
    Friend WithEvents Button_UVNCNext2 As System.Windows.Forms.Button
    Friend WithEvents Label_UVNC1 As System.Windows.Forms.Label
    Friend WithEvents Button_UVNC1 As System.Windows.Forms.Button
    Friend WithEvents Label_UVNCNext3 As System.Windows.Forms.Label
    Friend WithEvents Button_UVNCNext3 As System.Windows.Forms.Button
    Friend WithEvents Label_UVNC3 As System.Windows.Forms.Label
    Friend WithEvents Label_UVNCBack2 As System.Windows.Forms.Label
    Friend WithEvents Button_UVNCBack2 As System.Windows.Forms.Button
    Friend WithEvents Button_UVNC3 As System.Windows.Forms.Button
    Friend WithEvents Label_UVNCBack1 As System.Windows.Forms.Label
    Friend WithEvents Label_UVNCNext2 As System.Windows.Forms.Label
    Friend WithEvents Label_UVNC2 As System.Windows.Forms.Label
    Friend WithEvents Button_UVNCBack1 As System.Windows.Forms.Button
    Friend WithEvents Label_UVNCNext1 As System.Windows.Forms.Label
    Friend WithEvents Button_UVNC2 As System.Windows.Forms.Button
    Friend WithEvents Button_UVNCNext1 As System.Windows.Forms.Button
    Friend WithEvents Panel_Unblock As System.Windows.Forms.Panel
    Friend WithEvents Button_FirewallBlocking As System.Windows.Forms.Button
    Friend WithEvents Button_UnblockClose As System.Windows.Forms.Button
    Friend WithEvents Panel_HideServer As System.Windows.Forms.Panel
    Friend WithEvents Button_HideServerClose As System.Windows.Forms.Button
    Friend WithEvents Label_HideServer As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Process component is declared WithEvents so its events can be handled; the Process class
    ''' only raises Exited when EnableRaisingEvents is True.
    ''' </summary>
    Friend WithEvents Process_SSMT As System.Diagnostics.Process
    ''' <summary>
    ''' These three Forms timers share the UI thread with Timer_Position and Timer_CheckCode, so
    ''' each Tick handler runs between the others and never at the same time as another one.
    ''' </summary>
    Friend WithEvents Timer_SetSecondWindow As System.Windows.Forms.Timer
    Friend WithEvents Timer_GetSecondWindow As System.Windows.Forms.Timer
    Friend WithEvents Timer_UVNCWindow2 As System.Windows.Forms.Timer
    Friend WithEvents Label_Unblock As System.Windows.Forms.Label
    Friend WithEvents Label_Exceptions As System.Windows.Forms.Label
    Friend WithEvents Button_Exceptions As System.Windows.Forms.Button
    Friend WithEvents Timer_CheckCode As System.Windows.Forms.Timer

    ''' <summary>
    ''' Public and default 0 until something assigns it, so any code holding the form can read or
    ''' change it.
    ''' </summary>
    Public Pos As Integer
    ''' <summary>
    ''' Starts as False and keeps that value until code sets it, so readers must treat False as the
    ''' default state rather than as a recorded result.
    ''' </summary>
    Public NormalClose As Boolean
#Region "SSMT"
    ''' <summary>
    ''' Class-level Dim fields are Private; this flag starts as False and SecondWindow starts as
    ''' Nothing, so code must check the flag or test for Nothing before calling SecondWindow's
    ''' members.
    ''' </summary>
    Dim SecondWindowSet As Boolean
    ''' <summary>
    ''' ManagedWinapi's SystemWindow wraps a native window handle, which may belong to another
    ''' process, and exposes its properties through that handle.
    ''' </summary>
    Dim SecondWindow As ManagedWinapi.Windows.SystemWindow
    ''' <summary>
    ''' Like SecondWindow, this starts as Nothing, and its companion flag UVNCSet2 starts as False.
    ''' </summary>
    Dim UVNCWindow2 As ManagedWinapi.Windows.SystemWindow
    Dim UVNCSet2 As Boolean
#End Region

    ''' <summary>
    ''' Both are Private and start as False; nothing in this declaration resets them, so they keep
    ''' any value set on this instance until the form is discarded.
    ''' </summary>
    Dim PasswordEntered As Boolean
    Dim UVNCNewKey As Boolean

    ''' <summary>
    ''' DebuggerNonUserCode lets the debugger step over this constructor under Just My Code;
    ''' InitializeComponent must stay its first call so every control field is assigned before other
    ''' code runs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
