' Checks whether the UltraVNC password and RC4 key in the application folder agree with the copies
' kept under the saverep Profiles folder, and reports the result in a localized message. It also
' opens the localized online help page and declares managed versions of the Win32 NETRESOURCE
' structure and its enumerations.
Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class ComputerList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Joins DefaultLanguage(0) and DefaultLanguage(1) to make the language suffix of the help page
    ''' name.
    ''' </summary>
    Private Sub ShowVideo()
        Dim DFL As String = DefaultLanguage(0) + DefaultLanguage(1)

        Using New HourGlass
            Process.Start("https://www.vendor.example/Help/SSMT_" & DFL & ".html#setup")
            ' The one-second pause keeps the HourGlass scope open while the browser starts.
            Sleep(1000)
        End Using
    End Sub
    ''' <summary>
    ''' Compares the installed VNC password and RC4 key with the saved profile copies, then shows
    ''' one of four messages.
    ''' </summary>
    Private Sub CheckFiles()
        Dim PasswordsMatch As Boolean
        Dim MyText() As String
        Dim KeysMatch As Boolean

        Dim SavedPass As New IniFile(Application.StartupPath & "\SSM.ini")
        Dim VNCini As IniFile
        If WinVerNo < 8 Then
            VNCini = New IniFile(Application.StartupPath & "\ultravnc.ini")
        Else
            VNCini = New IniFile(Application.StartupPath & "\WIN8\ultravnc.ini")
        End If
        Dim RC4Key As FileInfo
        If WinVerNo < 8 Then
            RC4Key = New FileInfo(Application.StartupPath & "\RC4.key")
        Else
            RC4Key = New FileInfo(Application.StartupPath & "\WIN8\RC4.key")
        End If
        Dim RC4ClientKey As New FileInfo(saverep & "\Profiles\user2.dat")
        Dim Pw1 As String = VNCini.GetString("ultravnc", "passwd", Nothing)
        Dim Pw2 As String = CStr(ReadThisFile(saverep & "\Profiles\user1.dat", False))
        ' Decryption is skipped when user1.dat gives Nothing or empty text.
        If Pw2 <> Nothing Then Pw2 = psDecrypt(Pw2, "ENCRYPTION_KEY_PLACEHOLDER")
        ' Keys count as matching when size and last-write time agree; contents are never compared.
        ' A missing client key does not match; Length throws if RC4.key is missing.
        If RC4ClientKey.Exists AndAlso RC4Key.Length = RC4ClientKey.Length And RC4Key.LastWriteTime = RC4ClientKey.LastWriteTime Then
            KeysMatch = True
        End If
        ' VB string equality treats Nothing and "" as equal, so a password missing on both sides
        ' counts as matching.
        PasswordsMatch = (Pw1 = Pw2)

        Dim FileTxt As String = CStr(ReadThisFile(saverep & "\Profiles\user3.dat", False))
        Dim TempList() As String = Split(FileTxt, ";")
        Dim SString As String = Nothing
        ' The four branches cover every combination and select text 131 to 134. Each text needs at
        ' least two periods, or MyText(2) is out of range. For example, "A. B. C." splits into
        ' "A", " B", " C", "" and is rebuilt as three trimmed sentences separated by blank lines.
        If KeysMatch = True And PasswordsMatch = True Then
            MyText = GetVolText(131, 0, False).Split(".")
            SString = MyText(0).Trim & "." & vbNewLine & vbNewLine & MyText(1).Trim & "." & vbNewLine & vbNewLine & MyText(2).Trim & "."
        ElseIf KeysMatch = False And PasswordsMatch = True Then
            MyText = GetVolText(132, 0, False).Split(".")
            SString = MyText(0).Trim & "." & vbNewLine & vbNewLine & MyText(1).Trim & "." & vbNewLine & vbNewLine & MyText(2).Trim & "."
        ElseIf KeysMatch = True And PasswordsMatch = False Then
            MyText = GetVolText(133, 0, False).Split(".")
            SString = MyText(0).Trim & "." & vbNewLine & vbNewLine & MyText(1).Trim & "." & vbNewLine & vbNewLine & MyText(2).Trim & "."
        ElseIf KeysMatch = False And PasswordsMatch = False Then
            MyText = GetVolText(134, 0, False).Split(".")
            SString = MyText(0).Trim & "." & vbNewLine & vbNewLine & MyText(1).Trim & "." & vbNewLine & vbNewLine & MyText(2).Trim & "."
        End If

        ' When user3.dat has at least one semicolon, its first two fields are added after texts
        ' 137 and 138.
        If TempList.Length > 1 Then
            ShowRequest(SString & vbNewLine & vbNewLine & GetVolText(137, 0, False) & " " & TempList(0).Trim & vbNewLine & GetVolText(138, 0, False) & TempList(1).Trim, "", "", "", False, 0)
        Else
            ShowRequest(SString, "", "", "", False, 0)
        End If

    End Sub

    ''' <summary>
    ''' The values match the Win32 constants of the same names.
    ''' </summary>
    Public Enum ResourceScope As Integer
        RESOURCE_CONNECTED = 1
        RESOURCE_GLOBALNET = 2
        RESOURCE_REMEMBERED = 3
    End Enum
    ''' <summary>
    ''' Sequential layout fixes the field order for native calls, so the fields must not be
    ''' reordered. dwScope starts at 0, which is not a named member.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Public Class NETRESOURCE
        Public dwScope As ResourceScope = 0
        Public dwType As ResourceType = ResourceType.RESOURCETYPE_ANY
        Public dwDisplayType As ResourceDisplayType = ResourceDisplayType.RESOURCEDISPLAYTYPE_GENERIC
        Public dwUsage As ResourceUsage = ResourceUsage.RESOURCEUSAGE_ALL
        Public lpLocalName As String = Nothing
        Public lpRemoteName As String = Nothing
        Public lpComment As String = Nothing
        Public lpProvider As String = Nothing
    End Class
    Public Enum ResourceType As Integer
        RESOURCETYPE_ANY = 0
        RESOURCETYPE_DISK = 1
        RESOURCETYPE_PRINT = 2
    End Enum
    Public Enum ResourceDisplayType As Integer
        RESOURCEDISPLAYTYPE_GENERIC = 0
        RESOURCEDISPLAYTYPE_DOMAIN = 1
        RESOURCEDISPLAYTYPE_SERVER = 2
        RESOURCEDISPLAYTYPE_SHARE = 3
    End Enum
    Public Enum ResourceUsage As Integer
        RESOURCEUSAGE_ALL = 0
        RESOURCEUSAGE_CONNECTABLE = 1
        RESOURCEUSAGE_CONTAINER = 2
    End Enum

End Class
