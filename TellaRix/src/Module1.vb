' Shared state and helper routines for a program that works with other computers through files in
' shared folders. The folder roots (SSMrep, MDCrep), ComputerName and DefaultLanguage are public
' fields that are not assigned in this module, and the helpers read them. InstructionFile drops an
' empty .ini file, named after its type, into a per-computer subfolder, and GetUserName reads
' name.ini from the same layout under SSMrep. GetText takes an interface string from one of the
' ControlCentre language list boxes. The dmm_ declarations bind to an external volume DLL.
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Windows.Forms
Imports System.Drawing.Imaging
Imports ManagedWinapi
Imports ManagedWinapi.Windows

Module Module1

    ''' <summary>
    ''' Read once when the module initialises. GetValue returns Nothing when the registry key is
    ''' absent, so this can be Nothing. It is separate from ComputerName, which is the name the
    ''' helpers below use.
    ''' </summary>
    Public MyComputerName As String = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\system\currentcontrolset\control\computername\computername", "computername", Nothing)
    Public UserName As String
    Public ComputerName As String

    Public SSMrep As String
    Public MDCrep As String
    Public DefaultLanguage As String
    Public DeviceRequired As String
    Public VNCNo As IntPtr
    Public ScaleW As Double
    Public ScaleH As Double
    Public MDC As Boolean
    Public IsAudio As Boolean
    Public WinVerNo As Byte
    Public Attempts As Byte
    Public MyWindow As SystemWindow

    Public Dialogue As New Request

    Public Declare Sub dmm_RegVolume Lib "dmm_volume.dll" (ByVal code As String)

    Public Declare Auto Function dmm_SetVolume Lib "dmm_volume.dll" (ByVal chanel As Integer, ByVal value As Integer) As Integer

    Public Declare Auto Function dmm_GetVolume Lib "dmm_volume.dll" (ByVal chanel As Integer) As Integer

    Public Declare Auto Function dmm_SetMute Lib "dmm_volume.dll" (ByVal chanel As Integer, ByVal value As Boolean) As Boolean

    Sub InstructionFile(ByVal FileType As String, ByVal rep As String)

        Dim IniFilename As String
        Dim Contents As String
        Dim Completed As Boolean

        Dim oWrite As StreamWriter

        ' Built by plain concatenation, so rep must end with a backslash. For example, rep
        ' "C:\Share\", ComputerName "PC1" and FileType "lock" give "C:\Share\PC1\lock.ini".
        IniFilename = rep & ComputerName & "\" & FileType & ".ini"
        ' The file is written empty, because its existence is the signal. StreamWriter overwrites
        ' any existing file with the same name.
        Contents = ""
        Completed = False

        ' This blocks the calling thread, checking every 100 ms, until the file exists. A missing
        ' or unwritable folder ends it at once; other write errors are swallowed and retried, and
        ' a file that already exists ends the loop at once.
        While Not Completed

            Try
                oWrite = New StreamWriter(IniFilename)
                oWrite.Write(Contents)
                oWrite.Close()
            Catch e As DirectoryNotFoundException
                Exit Sub
            Catch e As UnauthorizedAccessException
                Exit Sub
            Catch e As Exception
            End Try

            If File.Exists(IniFilename) = True Then
                Completed = True
            Else
                Completed = False
                Sleep(100)
            End If

        End While

    End Sub

    Function GetUserName(ByVal NameOfComputer As String)

        ' Uses the same per-computer layout as InstructionFile, but with SSMrep as the fixed root.
        Dim FileName As String = SSMrep & NameOfComputer & "\" & "name.ini"
        Return ReadThisFile(FileName)

    End Function

    Function ScreenResolutionX() As String

        ' The Integer width is converted to String by the function's return type.
        Return Screen.PrimaryScreen.Bounds.Width

    End Function

    Function ScreenResolutionY() As String

        Return Screen.PrimaryScreen.Bounds.Height

    End Function

    Sub ClearListBox()

        ControlCentre.ListBox_Computers.Items.Clear()

    End Sub

    Function GetText(ByVal LineNo As Integer)

        Dim Info As String = ""

        ' Comparisons are exact and case-sensitive. Any other value, including ENGLISH_US or
        ' Nothing, falls back to the English list. LineNo is a zero-based index and must exist in
        ' the chosen list.
        If DefaultLanguage = "FRANÇAIS" Then
            Info = ControlCentre.ListBox_FR.Items(LineNo)
        ElseIf DefaultLanguage = "ITALIANO" Then
            Info = ControlCentre.ListBox_IT.Items(LineNo)
        ElseIf DefaultLanguage = "ESPAÑOL" Then
            Info = ControlCentre.ListBox_ES.Items(LineNo)
        ElseIf DefaultLanguage = "DEUTSCH" Then
            Info = ControlCentre.ListBox_DE.Items(LineNo)
        Else
            Info = ControlCentre.ListBox_EN.Items(LineNo)
        End If

        ' Only these two words are changed, and Replace is case-sensitive. For example, "Licence"
        ' becomes "License", while "licence" is left unchanged.
        If DefaultLanguage = "ENGLISH_US" Then
            Info = Info.Replace("Licence", "License")
            Info = Info.Replace("programme", "program")
        End If

        ' A "#" in the stored text marks a line break, so "One#Two" is displayed on two lines.
        Info = Info.Replace("#", vbCrLf)

        Return Info

    End Function


End Module
