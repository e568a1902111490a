' A Windows Forms window whose designer-side part declares the controls, timers, background
' workers, process components and menu items, plus form-level state flags and a list of network
' names. It also imports three mpr.dll functions used together to walk network resources:
' WNetOpenEnum returns a handle, WNetEnumResource is called repeatedly on it, and WNetCloseEnum
' releases it. The constructor builds the control tree before anything else touches these fields,
' and Dispose tears down the designer's component container.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ComputerList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally guarantees the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose, not during finalization, and
            ' the container may be Nothing if no designer components were added.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets methods with Handles clauses in the form's code attach to
    ''' their events automatically when the field is assigned.
    ''' </summary>
    Friend WithEvents Panel_AllControls As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label_5 As System.Windows.Forms.Label
    Friend WithEvents Button_VolSetup As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label_4 As System.Windows.Forms.Label
    Friend WithEvents ButtonCreateList As System.Windows.Forms.Button
    Friend WithEvents Label_3 As System.Windows.Forms.Label
    Friend WithEvents Label_2 As System.Windows.Forms.Label
    Friend WithEvents Label_1 As System.Windows.Forms.Label
    Friend WithEvents FrameRight As System.Windows.Forms.Button
    Friend WithEvents frameLeft As System.Windows.Forms.Button
    Friend WithEvents FrameTop As System.Windows.Forms.Button
    Friend WithEvents FrameBottom As System.Windows.Forms.Button
    Friend WithEvents ButtonAddName As System.Windows.Forms.Button
    Friend WithEvents Label_Final As System.Windows.Forms.Label
    Friend WithEvents Label_Available As System.Windows.Forms.Label
    Friend WithEvents ButtonSelectAll As System.Windows.Forms.Button
    Friend WithEvents Button_UVNC As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label_search As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents block5 As System.Windows.Forms.Button
    Friend WithEvents block4 As System.Windows.Forms.Button
    Friend WithEvents block3 As System.Windows.Forms.Button
    Friend WithEvents block2 As System.Windows.Forms.Button
    Friend WithEvents block1 As System.Windows.Forms.Button
    Friend WithEvents ButtonGetNames As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both background workers run their DoWork handlers on a thread-pool thread, so those handlers
    ''' must not touch these controls directly.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Setup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeUVNC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifyList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedefineCommon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetupEx As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirewallEx As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Sound As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToUse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer_UVNCWindow As System.Windows.Forms.Timer
    ''' <summary>
    ''' Process components are configured as fields here but only run when Start is called on them.
    ''' </summary>
    Friend WithEvents Process_UVNC_Settings As System.Diagnostics.Process
    Friend WithEvents Timer_Progress As System.Windows.Forms.Timer
    Friend WithEvents ExistingUVNC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideFolderServer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label_Test As System.Windows.Forms.Label
    Friend WithEvents Button_SetLanguage As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer_StartSetup As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_6 As System.Windows.Forms.Label
    Friend WithEvents Button_CreateFolder As System.Windows.Forms.Button
    Friend WithEvents Process_Updater As System.Diagnostics.Process
    Friend WithEvents Process_RegisterOCX As System.Diagnostics.Process
    Friend WithEvents ListBox_FR As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_EN As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_IT As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_ES As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_DE As System.Windows.Forms.ListBox
    Friend WithEvents BackgroundWorker_Update As System.ComponentModel.BackgroundWorker
    Friend WithEvents InternetVideo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBoxCode2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxCode3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxCode4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxCode1 As System.Windows.Forms.ListBox
    Friend WithEvents Timer_CheckCode As System.Windows.Forms.Timer

    ''' <summary>
    ''' Public so code outside the form can read or set the window it refers to.
    ''' </summary>
    Public UVNCWindow As ManagedWinapi.Windows.SystemWindow
    Public FirstUse As Boolean
    Public UVNCSet As Boolean
    Private a As String
    Private StrProgramFilesPath As String
    Private MessageOnClose As Boolean
    Private Finished As Boolean
    Private MouseIsDown As Boolean
    Private UpdateAvailable As Boolean
    Private HoldTime As Long
    ''' <summary>
    ''' A Byte holds 0 to 255, so incrementing past 255 raises an OverflowException under Visual
    ''' Basic's default overflow checking.
    ''' </summary>
    Private Counter As Byte
    ''' <summary>
    ''' Win32 result codes: WNetEnumResource returns NO_ERROR while entries remain and
    ''' ERROR_NO_MORE_ITEMS once the enumeration is exhausted.
    ''' </summary>
    Public Const NO_ERROR As Integer = 0
    Public Const ERROR_NO_MORE_ITEMS As Integer = 259
    ''' <summary>
    ''' Created with the form, so the list is never Nothing, and it is untyped, so items need a cast
    ''' when read back.
    ''' </summary>
    Private NetworkNames As New System.Collections.ArrayList()

    ''' <summary>
    ''' On success the enumeration handle comes back through lphEnum, and it must later be passed to
    ''' WNetCloseEnum.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("mpr.dll", EntryPoint:="WNetOpenEnum")> _
    Public Shared Function WNetOpenEnum(ByVal dwScope As ComputerList.ResourceScope, ByVal dwType As ComputerList.ResourceType, ByVal dwUsage As ComputerList.ResourceUsage, ByVal lpNetResource As ComputerList.NETRESOURCE, ByRef lphEnum As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' lpcCount and lpBufferSize are in/out: the caller passes the requested entry count and the
    ''' size of an unmanaged buffer it owns, and the call writes back how many entries it filled
    ''' and, if the buffer was too small, the size it needs.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("mpr.dll", EntryPoint:="WNetEnumResource")> _
    Public Shared Function WNetEnumResource(ByVal hEnum As IntPtr, ByRef lpcCount As UInteger, ByVal lpBuffer As IntPtr, ByRef lpBufferSize As UInteger) As Integer
    End Function

    ''' <summary>
    ''' Releases the handle from WNetOpenEnum, so it belongs after the enumeration loop ends,
    ''' including when that loop exits early.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("mpr.dll", EntryPoint:="WNetCloseEnum")> _
    Public Shared Function WNetCloseEnum(ByVal hEnum As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' InitializeComponent must run before any other code in the form, because until then every
    ''' control field above is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
