Imports System.Text
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography

Module Module1

    Public ComputerName As String
    Public DefaultLanguage As String
    Public ScaleW As Double
    Public ScaleH As Double
    Public WinVerNo As Byte
    ''' <summary>
    ''' The common folder, with a trailing "\".
    ''' </summary>
    Public saverep As String
    Public OpenPersoFolder As String
    ''' <summary>
    ''' The user's own documents folder; its first three characters are the drive root.
    ''' </summary>
    Public PersoFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
    ''' <summary>
    ''' Set when Windows ends the session, so that closing asks nothing.
    ''' </summary>
    Public ShutDown As Boolean
    ''' <summary>
    ''' True when an UltraVNC password and key were already made (SSM.ini EncryptionFile).
    ''' </summary>
    Public UVNCAlreadyDone As Boolean

    Public Dialogue As New Request

    ''' <summary>
    ''' LineNo is the zero-based row in the language's list box. A row out of range throws.
    ''' </summary>
    Function GetText(ByVal LineNo As Integer)

        Dim Info As String = ""

        If DefaultLanguage = "FRANÇAIS" Then
            Info = ComputerList.ListBox_FR.Items(LineNo)
        ElseIf DefaultLanguage = "ITALIANO" Then
            Info = ComputerList.ListBox_IT.Items(LineNo)
        ElseIf DefaultLanguage = "ESPAÑOL" Then
            Info = ComputerList.ListBox_ES.Items(LineNo)
        ElseIf DefaultLanguage = "DEUTSCH" Then
            Info = ComputerList.ListBox_DE.Items(LineNo)
        Else
            Info = ComputerList.ListBox_EN.Items(LineNo)
        End If

        If DefaultLanguage = "ENGLISH_US" Then
            Info = Info.Replace("Licence", "License")
            Info = Info.Replace("programme", "program")
        End If

        ' "#" in the stored text marks a line break.
        Info = Info.Replace("#", vbCrLf)

        Return Info

    End Function

    ''' <summary>
    ''' Any language other than the four named ones falls back to the English list. LineNo must be a
    ''' valid index in that list. A "#" in a stored line becomes a line break, so "A#B" shows as two
    ''' lines.
    ''' </summary>
    Function GetVolText(LineNo As Integer, Optional ItemNo As Integer = 0, Optional IsDefaultLanguage As Boolean = False)
        Dim Txt = ""
        If DefaultLanguage = "FRANÇAIS" Then
            Txt = Volume_Setup.ListBox_FR.Items(LineNo)
        ElseIf DefaultLanguage = "ITALIANO" Then
            Txt = Volume_Setup.ListBox_IT.Items(LineNo)
        ElseIf DefaultLanguage = "ESPAÑOL" Then
            Txt = Volume_Setup.ListBox_ES.Items(LineNo)
        ElseIf DefaultLanguage = "DEUTSCH" Then
            Txt = Volume_Setup.ListBox_DE.Items(LineNo)
        Else
            Txt = Volume_Setup.ListBox_EN.Items(LineNo)
        End If
        Txt = Txt.Replace("#", vbNewLine)
        Return Txt
    End Function

    ''' <summary>
    ''' DES in CBC mode with PKCS7 padding; the key is the first 8 characters of Key (padded with
    ''' spaces), the text is UTF-8 and the result Base64. The control centre's psDecrypt reads it.
    ''' </summary>
    Public Function psEncrypt(ByVal sInputVal As String, ByVal Key As String) As String
        Dim des As New DESCryptoServiceProvider
        Dim buffer() As Byte = Encoding.UTF8.GetBytes(sInputVal)
        des.Key = Encoding.ASCII.GetBytes(Left(Key & Space(8), 8))
        des.IV = lbtVector
        Return Convert.ToBase64String(des.CreateEncryptor().TransformFinalBlock(buffer, 0, buffer.Length))
    End Function

    Private Generator As New Random

    ''' <summary>
    ''' A whole number from Min to Max, both included.
    ''' </summary>
    Public Function RandomNumber(ByVal Max As Integer, ByVal Min As Integer) As Integer
        Return Generator.Next(Min, Max + 1)
    End Function

    ''' <summary>
    ''' Ends every running process of that name.
    ''' </summary>
    Public Sub KillProg(ByVal processName As String)
        For Each Prog As Process In Process.GetProcessesByName(processName)
            Prog.Kill()
        Next
    End Sub

    ''' <summary>
    ''' Ends the programs that use the files the setup rewrites (the viewer and the UltraVNC
    ''' settings). Returns 1 when none of them is left running, 0 when one could not be ended.
    ''' </summary>
    Public Function CloseProgs() As Byte
        Try
            KillProg("vncviewer")
            KillProg("uvnc_settings")
        Catch ex As Exception
            Return 0
        End Try
        Return 1
    End Function

    ''' <summary>
    ''' Shows the help page on hiding the common folder and its server.
    ''' </summary>
    Public Sub ShowHideInfo()
        ShowHelpPanel(RecordingHelp.Panel_HideServer)
    End Sub

    ''' <summary>
    ''' Opens the help window on one of its panels, from its first page.
    ''' </summary>
    Public Sub ShowHelpPanel(ByVal ThePanel As Panel)
        For Each HelpPanel As Panel In New Panel() {RecordingHelp.Panel_Help, RecordingHelp.Panel_XPHelp1, RecordingHelp.Panel_XPHelp2, _
                                                    RecordingHelp.Panel_UVNCHelp, RecordingHelp.Panel_Unblock, RecordingHelp.Panel_HideServer}
            HelpPanel.Visible = HelpPanel Is ThePanel
        Next
        RecordingHelp.Pos = 0
        RecordingHelp.WindowState = FormWindowState.Normal
        RecordingHelp.Show()
        RecordingHelp.BringToFront()
    End Sub

''' <summary>
''' The wait cursor, for as long as the object lives: Using New HourGlass ... End Using.
''' </summary>
Public Class HourGlass
    Implements IDisposable

    Sub New()
        Application.UseWaitCursor = True
        Cursor.Current = Cursors.WaitCursor
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Application.UseWaitCursor = False
        Cursor.Current = Cursors.Default
    End Sub

End Class

End Module
