' Holds the helpers that both programs share: screen scaling, the DES decryption that mirrors
' psEncrypt, modal prompts, whole-file reading and writing, and INI access. ScaleUp converts every
' pixel size the layout code uses. ShowAsk and ShowRequest both work on the single Dialogue form:
' each first restores it with ResetDialogue, then sizes and places its controls, shows it modally
' and turns the result into a string. Because of this, only one prompt can be open at a time.
' IniFile wraps the kernel32 profile functions and flushes the file to disk after every write.
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Security.Cryptography

' The members that the setup program and the control centre share; the setup program compiles this file too.
Partial Module Module1

    ''' <summary>
    ''' Widths are multiplied by ScaleW and heights by ScaleH. The Double product is stored back
    ''' into the Integer Dimension, which rounds to the nearest value with halves going to even:
    ''' with ScaleW 1.25, 75 gives 93.75 and so 94, while 10 gives 12.5 and so 12. While ScaleW or
    ''' ScaleH are still at their default of 0, every result is 0.
    ''' </summary>
    Public Function ScaleUp(ByVal Dimension As Integer, ByVal IsHeight As Boolean) As Integer

        If IsHeight = False Then
            Dimension = Dimension * ScaleW
        Else
            Dimension = Dimension * ScaleH
        End If

        ScaleUp = Dimension

    End Function

    ''' <summary>
    ''' Volume_Setup.SwitchTabs calls this so that the sound window has the focus before SendKeys
    ''' sends Ctrl+Tab to it.
    ''' </summary>
    Public Declare Auto Function SetForegroundWindow Lib "user32.dll" (ByVal Hwnd As IntPtr) As Boolean

    ''' <summary>
    ''' Blocks the calling thread for WaitTime milliseconds; on the UI thread the forms stop
    ''' responding for that time.
    ''' </summary>
    Public Declare Sub Sleep Lib "kernel32.dll" (ByVal WaitTime As Int32)

    ''' <summary>
    ''' The DES initialisation vector of psEncrypt (the setup program's) and psDecrypt.
    ''' </summary>
    Private lbtVector() As Byte = {1, 2, 3, 4, 5, 6, 7, 8}

    ''' <summary>
    ''' The reverse of psEncrypt. Text that is not Base64 throws FormatException, and a wrong key
    ''' or damaged text throws CryptographicException.
    ''' </summary>
    Public Function psDecrypt(ByVal sQueryString As String, ByVal Key As String) As String
        Dim des As New DESCryptoServiceProvider
        Dim buffer() As Byte = Convert.FromBase64String(sQueryString)
        ' Only the first 8 characters of the key count, so keys that share those 8 decrypt alike,
        ' and a shorter key is padded with spaces: "abc" becomes "abc" followed by five spaces.
        ' Encoding.ASCII turns non-ASCII characters into "?".
        des.Key = Encoding.ASCII.GetBytes(Left(Key & Space(8), 8))
        des.IV = lbtVector
        Return Encoding.UTF8.GetString(des.CreateDecryptor().TransformFinalBlock(buffer, 0, buffer.Length))
    End Function

#Region "Show Dialogue commands"

    ''' <summary>
    ''' Asks for one line of text. It returns the typed text on OK and "Cancel" for any other
    ''' result, with ";" appended when the check box was ticked. If Dialogue is already visible,
    ''' nothing is shown and the function returns Nothing.
    ''' </summary>
    Public Function ShowAsk(ByVal Question As String, Optional ByVal ButtonText2 As String = "", _
    Optional ByVal Answer As String = "", Optional ByVal ShowCheckBox As Boolean = False, Optional ByVal IsPassword As Boolean = False)

        Dim Position As Integer
        Dim MaxTextBoxSize As Point
        Dim TextTemp As Integer

        If Dialogue.Visible = False Then

            MaxTextBoxSize = New Point(ScaleUp(255, False), ScaleUp(10000, True))
            ResetDialogue()

            Dialogue.Label1.MaximumSize = MaxTextBoxSize
            Dialogue.TextBox1.Show()

            If IsPassword = True Then Dialogue.TextBox1.PasswordChar = "●"c Else Dialogue.TextBox1.PasswordChar = ""

            Dialogue.Label1.Text = Question

            ' A String compared with Nothing in VB counts as "", so an empty Answer leaves the box
            ' as ResetDialogue cleared it.
            If Answer <> Nothing Then Dialogue.TextBox1.Text = Answer

            Dialogue.Button1.Text = "&OK"

            'SHOWS A 2ND BUTTON WHEN NEEDED AND GIVES IT A APROPRIATE WIDTH

            Dialogue.Button2.Show()

            If ButtonText2 <> Nothing Then
                Dialogue.Button2.Text = ButtonText2
            Else
                Dialogue.Button2.Text = "&Cancel"
            End If

            Dialogue.Button3.Hide()

            ' Both buttons take the width of the wider one so that the pair lines up evenly.
            If Dialogue.Button1.Width > Dialogue.Button2.Width Then
                TextTemp = Dialogue.Button1.Width
                Dialogue.Button2.Width = TextTemp
            Else
                TextTemp = Dialogue.Button2.Width
                Dialogue.Button1.Width = TextTemp
            End If

            'CHECKS WHAT THE MAXIMUM WIDTH IS NEEDED FOR THE FIELD ABOVE THE BUTTONS TO DETERMIN THE APROPRIATE WIDTH

            If Dialogue.Label1.Width > Dialogue.TextBox1.Width Then 'ABOVE TEXT IS BIGGER

                ' When the question is wider than the box, the form is sized to the text plus a
                ' margin; otherwise it keeps a fixed width of 290 (scaled) and the text starts at
                ' the box's left edge.
                Dialogue.Width = Dialogue.Label1.Width + ScaleUp(30, False)
                Dialogue.Label1.Left = ScaleUp(15, False)

            Else 'BELOW TEXT IS BIGGER

                Dialogue.Width = ScaleUp(290, False)
                Dialogue.Label1.Left = Dialogue.TextBox1.Left

            End If

            'ADJUSTING THE LOCATION AND HIGH OF THE REQUEST MESSAGE BOX
            Dialogue.TextBox1.Show()

            ' Leaves room for the question, the text box, one row of buttons and the form's
            ' borders. The button height is read from the Request default instance, not from
            ' Dialogue.
            Dialogue.Height = Dialogue.Label1.Height + ScaleUp(90, True) + Request.Button1.Height + Dialogue.TextBox1.Height

            Dialogue.TextBox1.Top = Dialogue.Label1.Bottom + ScaleUp(15, True)
            Dialogue.Button1.Top = Dialogue.TextBox1.Bottom + ScaleUp(15, True)
            Dialogue.Button2.Top = Dialogue.TextBox1.Bottom + ScaleUp(15, True)

            'IF ASKED A CHECKBOX IS SHOWN AS WELL
            If ShowCheckBox = True Then
                Dialogue.Height += ScaleUp(15, True)
            Else
                Dialogue.CheckBox1.Hide()
            End If

            ' Puts Button1's right edge 7 pixels left of the centre, so the two buttons sit about
            ' the middle. With a width of 290 and 75-wide buttons, Button1.Left is 145 - 82 = 63
            ' and Button2.Left is 63 + 75 + 15 = 153.
            Position = Dialogue.Width / 2
            Position -= ScaleUp(7, False) + Dialogue.Button1.Width

            ' If the buttons would start within 5 pixels of the left edge, the question text is
            ' replaced by this warning, but the dialog is still shown.
            If Position < ScaleUp(5, False) Then Dialogue.Label1.Text = "ERROR: one or more captions too long."

            Dialogue.Button1.Left = Position
            Dialogue.Button2.Left = Dialogue.Button1.Left + Dialogue.Button1.Width + ScaleUp(15, False)
            Dialogue.Button3.Left = Dialogue.Button2.Left + Dialogue.Button2.Width + ScaleUp(15, False)

            ' Selects any preset answer so that typing replaces it.
            If Dialogue.TextBox1.Text <> Nothing Then
                Dialogue.TextBox1.SelectionStart = 0
                Dialogue.TextBox1.SelectionLength = Dialogue.TextBox1.Text.Length
            End If

            If ShowCheckBox = True Then
                Dialogue.CheckBox1.Top = Dialogue.Button1.Bounds.Bottom + ScaleUp(15, True)
                Dialogue.CheckBox1.Show()
                Dialogue.Height += ScaleUp(50, True)
            End If

            'DISPLAYES THE REQUEST BOX AND READS FROM THE CHOICES
            Dialogue.ShowDialog()

            ' Only OK returns the text; Yes and every other result, including closing the window,
            ' give "Cancel".
            If Dialogue.DialogResult = System.Windows.Forms.DialogResult.OK Then
                Answer = Dialogue.TextBox1.Text
            ElseIf Dialogue.DialogResult = System.Windows.Forms.DialogResult.Yes Then
                Answer = "Cancel"
            Else
                Answer = "Cancel"
            End If

            ' The box is unticked and hidden again so that the next dialog does not start with it
            ' ticked.
            If Dialogue.CheckBox1.Checked = True Then
                Dialogue.CheckBox1.Checked = False
                Dialogue.CheckBox1.Hide()
                Answer = Answer & ";"
            End If

            ShowAsk = Answer

        End If

    End Function

    ''' <summary>
    ''' Shows a message with one to three buttons. It returns the caption of the button that was
    ''' pressed, including any "&amp;" in it, or "Cancel" when the dialog ends any other way, with
    ''' ";" appended if the check box was ticked. A second or third button appears only when its
    ''' caption is given.
    ''' </summary>
    Public Function ShowRequest(ByVal Question As String, Optional ByVal text1 As String = "", Optional ByVal text2 As String = "", _
    Optional ByVal text3 As String = "", Optional ByVal ShowCheckBox As Boolean = False, Optional ByVal Custom As Byte = 0)

        Dim Range As Integer
        Dim Total As Integer
        Dim Winnaar As Integer
        Dim Differend As Boolean
        Dim ThirdButton As Boolean
        Dim MaxTextBoxSize As Point
        Dim MinWidth As Integer

        ' Custom 1 places the dialog near the top-left corner of the screen; Custom 2 centres it
        ' and keeps it above other windows, as Volume_Setup uses; any other value centres it
        ' normally. This is applied even when the dialog is already open.
        If Custom = 1 Then
            Dialogue.StartPosition = FormStartPosition.Manual
            Dialogue.Left = ScaleUp(20, False)
            Dialogue.Top = ScaleUp(20, True)
            Dialogue.TopMost = False
        ElseIf Custom = 2 Then
            Dialogue.StartPosition = FormStartPosition.CenterScreen
            Dialogue.TopMost = True
        Else
            Dialogue.StartPosition = FormStartPosition.CenterScreen
            Dialogue.TopMost = False
        End If

        ' While the dialog is open, nothing is shown and the result is Nothing.
        If Dialogue.Visible = False Then

            MaxTextBoxSize = New Point(ScaleUp(350, False), ScaleUp(10000, True))
            ResetDialogue()

            Dialogue.TextBox1.Hide()
            Dialogue.Label1.MaximumSize = MaxTextBoxSize
            Dialogue.Label1.Text = Question

            If text1 <> Nothing Then
                Dialogue.Button1.Text = text1
            Else
                Dialogue.Button1.Text = "&OK"
            End If


            If text2 <> Nothing Then
                Dialogue.Button2.Show()
                Dialogue.Button2.Text = text2
            Else
                Dialogue.Button2.Hide()
                Differend = True
            End If

            If text3 <> Nothing Then
                ThirdButton = True
                Dialogue.Button3.Show()
                Dialogue.Button3.Text = text3
            Else
                Dialogue.Button3.Hide()
            End If

            ' Every shown button takes the widest button's width. With three buttons, if two of
            ' them tie for the widest, none of the branches applies and the widths stay as they
            ' are.
            If ThirdButton = False Then
                If Dialogue.Button1.Width > Dialogue.Button2.Width Then
                    Total = Dialogue.Button1.Width
                    Dialogue.Button2.Width = Total
                Else
                    Total = Dialogue.Button2.Width
                    Dialogue.Button1.Width = Total
                End If
            Else
                If Dialogue.Button1.Width > Dialogue.Button2.Width And Dialogue.Button1.Width > Dialogue.Button3.Width Then
                    Total = Dialogue.Button1.Width
                    Dialogue.Button2.Width = Total
                    Dialogue.Button3.Width = Total
                ElseIf Dialogue.Button2.Width > Dialogue.Button1.Width And Dialogue.Button2.Width > Dialogue.Button3.Width Then
                    Total = Dialogue.Button2.Width
                    Dialogue.Button1.Width = Total
                    Dialogue.Button3.Width = Total
                ElseIf Dialogue.Button3.Width > Dialogue.Button1.Width And Dialogue.Button3.Width > Dialogue.Button2.Width Then
                    Total = Dialogue.Button3.Width
                    Dialogue.Button1.Width = Total
                    Dialogue.Button2.Width = Total
                End If
            End If


            ' These first positions only measure the span of the buttons, from Button1's left edge
            ' to the right edge of the last shown button.
            Dialogue.Button2.Left = Dialogue.Button1.Bounds.Right + ScaleUp(15, False)
            Dialogue.Button3.Left = Dialogue.Button2.Bounds.Right + ScaleUp(15, False)

            'CHECKS WHAT THE MAXIMUM WIDTH IS NEEDED FOR THE FIELD ABOVE THE BUTTONS TO DETERMIN THE APROPRIATE WIDTH
            If text3 <> Nothing Then
                Total = Dialogue.Button1.Left
                Winnaar = Dialogue.Button3.Bounds.Right
            ElseIf text2 <> Nothing Then
                Total = Dialogue.Button1.Left
                Winnaar = Dialogue.Button2.Bounds.Right
            Else
                Total = Dialogue.Button1.Left
                Winnaar = Dialogue.Button1.Bounds.Right
            End If

            ' The form is as wide as the buttons plus a margin, or wider when the question needs
            ' more room.
            Dialogue.Width = (Winnaar - Total) + ScaleUp(30, False)

            If Dialogue.Width < (Dialogue.Label1.Width + 30) Then Dialogue.Width = Dialogue.Label1.Width + ScaleUp(30, False)

            ' Centres the row of buttons. With three 75-wide buttons the span is 270 - 15 = 255,
            ' so the form is 285 wide; Range is then 285/2, rounded to 142, minus 255/2, rounded
            ' to 128, which puts Button1 at 14.
            MinWidth = Winnaar - Total
            Range = Dialogue.Width / 2
            Total = MinWidth / 2
            Range -= Total

            Dialogue.Button1.Left = Range
            Dialogue.Button2.Left = Dialogue.Button1.Bounds.Right + ScaleUp(15, False)
            Dialogue.Button3.Left = Dialogue.Button2.Bounds.Right + ScaleUp(15, False)
            ' The question is centred over the buttons.
            Dialogue.Label1.Left = (Dialogue.Width - Dialogue.Label1.Width) / 2
            Dialogue.Height = Dialogue.Label1.Height + ScaleUp(75, True) + Request.Button1.Height

            Dialogue.Button1.Top = Dialogue.Label1.Bottom + ScaleUp(15, True)
            Dialogue.Button2.Top = Dialogue.Label1.Bottom + ScaleUp(15, True)
            Dialogue.Button3.Top = Dialogue.Label1.Bottom + ScaleUp(15, True)

            If ShowCheckBox = True Then
                Dialogue.CheckBox1.Top = Dialogue.Button1.Bounds.Bottom + ScaleUp(15, True)
                Dialogue.CheckBox1.Show()
                Dialogue.Height += ScaleUp(50, True)
            End If

            'DISPLAYES THE REQUEST BOX AND RETURNS A VARIABEL WHEN WORKING IN A FUNCTION
            Dialogue.ShowDialog()

            ' The form's buttons must set OK, Yes and No for Button1, Button2 and Button3
            ' respectively for this mapping to work.
            If Dialogue.DialogResult = System.Windows.Forms.DialogResult.OK Then
                ShowRequest = Dialogue.Button1.Text

            ElseIf Dialogue.DialogResult = System.Windows.Forms.DialogResult.Yes Then

                ShowRequest = Dialogue.Button2.Text

            ElseIf Dialogue.DialogResult = System.Windows.Forms.DialogResult.No Then

                ShowRequest = Dialogue.Button3.Text

            Else
                ShowRequest = "Cancel"
            End If


            If Dialogue.CheckBox1.Checked = True Then
                Dialogue.CheckBox1.Checked = False
                Dialogue.CheckBox1.Hide()
                ShowRequest = ShowRequest & ";"
            End If
        End If

    End Function

    ''' <summary>
    ''' Restores the captions, sizes and positions of the buttons to their defaults (75 wide, at 15,
    ''' 105 and 195, which leaves 15-pixel gaps), so no layout from an earlier prompt carries over.
    ''' It also clears the text box and the question.
    ''' </summary>
    Public Sub ResetDialogue()

        Dialogue.TextBox1.Text = Nothing
        Dialogue.Label1.Text = Nothing
        Dialogue.Button1.Text = "&Yes"
        Dialogue.Button1.Width = ScaleUp(75, False)
        Dialogue.Button1.Height = ScaleUp(23, True)
        Dialogue.Button1.Left = ScaleUp(15, False)
        Dialogue.Button1.Top = ScaleUp(90, True)
        Dialogue.Button2.Text = "&No"
        Dialogue.Button2.Width = ScaleUp(75, False)
        Dialogue.Button2.Height = ScaleUp(23, True)
        Dialogue.Button2.Left = ScaleUp(105, False)
        Dialogue.Button2.Top = ScaleUp(90, True)
        Dialogue.Button3.Text = "&Cancel"
        Dialogue.Button3.Width = ScaleUp(75, False)
        Dialogue.Button3.Height = ScaleUp(23, True)
        Dialogue.Button3.Left = ScaleUp(195, False)
        Dialogue.Button3.Top = ScaleUp(90, True)

    End Sub

#End Region

    ''' <summary>
    ''' IsUnicode (the setup program's second argument) reads the file as UTF-16 instead of UTF-8.
    ''' </summary>
    Public Function ReadThisFile(ByVal FileName As String, Optional ByVal IsUnicode As Boolean = False)

        ' Reads the whole file at once. When the file is missing, locked or unreadable, the result
        ' is Nothing, because FileNotFoundException and DirectoryNotFoundException are both
        ' IOExceptions. Other exceptions, such as UnauthorizedAccessException, are passed on to
        ' the caller.
        Dim ss As String = ""
        Dim fs As FileStream
        Dim sr As StreamReader
        Dim Decoded As Encoding

        Try

            ' A byte order mark at the start of the file takes precedence over this choice,
            ' because StreamReader detects it by default.
            Decoded = If(IsUnicode, Encoding.Unicode, Encoding.UTF8)

            fs = New FileStream(FileName, FileMode.Open, FileAccess.Read)
            sr = New StreamReader(fs, Decoded)
            ss = sr.ReadToEnd()

            fs.Close()
            sr.Close()

            ReadThisFile = ss

        Catch ex As System.IO.IOException

            ReadThisFile = Nothing

        End Try

    End Function

    ''' <summary>
    ''' Replaces the file with Contents and returns 1. It returns 0 when an IOException stops the
    ''' write; other exceptions reach the caller.
    ''' </summary>
    Public Function WriteThisFile(ByVal FileName As String, Optional ByVal Contents As String = "")

        Dim fs As FileStream
        Dim sw As StreamWriter
        Dim Decoded As Encoding

        Try

            Decoded = Encoding.UTF8

            ' The file is deleted first so that CreateNew never finds it already there.
            If File.Exists(FileName) = True Then
                File.Delete(FileName)
            End If

            fs = New FileStream(FileName, FileMode.CreateNew, FileAccess.Write)
            ' Encoding.UTF8 writes a byte order mark first, so even an empty Contents gives a file
            ' of three bytes.
            sw = New StreamWriter(fs, Decoded)

            sw.Write(Contents)

            sw.Close()
            fs.Close()

            WriteThisFile = 1

        Catch ex As System.IO.IOException
            WriteThisFile = 0
        End Try

    End Function

''' <summary>
''' Reads and writes keys in one INI file through the Windows profile functions. Every write is
''' flushed to disk, so the file is up to date as soon as a Write method returns.
''' </summary>
Public Class IniFile

    Private strFilename As String

#Region " APIs to access INI files "

    ''' <summary>
    ''' The "A" entry points pass strings as ANSI, so characters outside the system code page do not
    ''' round-trip. The strings are marshalled as LPStr so that Nothing (a missing default, or a value
    ''' to remove) goes out as a null pointer.
    ''' </summary>
    Private Declare Function GetPrivateProfileString Lib "kernel32.dll" _
        Alias "GetPrivateProfileStringA" _
                             (<MarshalAs(UnmanagedType.LPStr)> ByVal lpApplicationName As String, _
                              <MarshalAs(UnmanagedType.LPStr)> ByVal lpKeyName As String, _
                              <MarshalAs(UnmanagedType.LPStr)> ByVal lpDefault As String, _
                              ByVal lpReturnedString As System.Text.StringBuilder, _
                              ByVal nSize As Integer, _
                              <MarshalAs(UnmanagedType.LPStr)> ByVal lpFileName As String) As Integer

    Private Declare Function WritePrivateProfileString Lib "kernel32.dll" _
        Alias "WritePrivateProfileStringA" _
                             (<MarshalAs(UnmanagedType.LPStr)> ByVal lpApplicationName As String, _
                              <MarshalAs(UnmanagedType.LPStr)> ByVal lpKeyName As String, _
                              <MarshalAs(UnmanagedType.LPStr)> ByVal lpString As String, _
                              <MarshalAs(UnmanagedType.LPStr)> ByVal lpFileName As String) As Integer

    Private Declare Function GetPrivateProfileInt Lib "kernel32.dll" _
       Alias "GetPrivateProfileIntA" _
      (<MarshalAs(UnmanagedType.LPStr)> ByVal lpApplicationName As String, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpKeyName As String, _
        ByVal nDefault As Integer, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpFileName As String) As Integer

    Private Declare Function FlushPrivateProfileString Lib "kernel32.dll" _
       Alias "WritePrivateProfileStringA" _
      (ByVal lpApplicationName As Integer, _
        ByVal lpKeyName As Integer, _
        ByVal lpString As Integer, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpFileName As String) As Integer
#End Region

    ''' <summary>
    ''' The name is passed to Windows exactly as given. A name without a full path is looked for in
    ''' the Windows directory, which is why callers such as Volume_Setup.SaveSettings build it from
    ''' Application.StartupPath.
    ''' </summary>
    Sub New(ByVal Filename As String)
        strFilename = Filename
    End Sub

#Region " Sub Declarations "

    ''' <summary>
    ''' The result is the text in the buffer: the stored value, or Default when the key or the file
    ''' is missing. At most 255 characters come back, because the buffer holds 256 including the
    ''' terminating null.
    ''' </summary>
    Function GetString(ByVal Section As String, _
            ByVal Key As String, ByVal [Default] As String) As String

        Dim intCharCount As Integer
        Dim objResult As New System.Text.StringBuilder(256)

        intCharCount = GetPrivateProfileString( _
                       Section, Key, [Default], objResult, _
                       objResult.Capacity, strFilename)

        If intCharCount > 0 Then
            GetString = Left(objResult.ToString, intCharCount)
        End If

        Return objResult.ToString()

    End Function

    ''' <summary>
    ''' Returns Default when the key is missing. Windows reads the leading digits of the value, so
    ''' "12abc" gives 12.
    ''' </summary>
    Function GetInteger(ByVal Section As String, _
            ByVal Key As String, ByVal [Default] As Integer) As Integer
        GetInteger = GetPrivateProfileInt(Section, Key, [Default], strFilename)
    End Function

    Function GetBoolean(ByVal Section As String, _
            ByVal Key As String, ByVal [Default] As Boolean) As Boolean
        ' Any value other than zero reads as True. A True default is passed as CInt(True), which
        ' in VB is -1.
        GetBoolean = (GetPrivateProfileInt(Section, Key, CInt([Default]), strFilename) <> 0)
    End Function

    ''' <summary>
    ''' A Value of Nothing removes the key, and a Key of Nothing removes the whole section.
    ''' </summary>
    Sub WriteString(ByVal Section As String, _
        ByVal Key As String, ByVal Value As String)
        WritePrivateProfileString(Section, Key, Value, strFilename)
        Flush()
    End Sub

    Sub WriteInteger(ByVal Section As String, _
        ByVal Key As String, ByVal Value As Integer)
        ' The Integer is converted to its decimal text before it is written, so 5 is stored as
        ' "5".
        WriteString(Section, Key, Value)
        Flush()
    End Sub

    Sub WriteBoolean(ByVal Section As String, _
        ByVal Key As String, ByVal Value As Boolean)
        ' True is stored as "-1" and False as "0", following VB's CInt.
        WriteString(Section, Key, CStr(CInt(Value)))
        Flush()
    End Sub

#End Region

    ReadOnly Property FileName() As String
        ' This property is READ ONLY!
        ' You can only specify the INI-file
        ' through the "New" constructor as
        ' a Parameter
        Get
            FileName = strFilename
        End Get
    End Property

    ''' <summary>
    ''' Calling WritePrivateProfileString with all three strings null makes Windows write its cached
    ''' copy of the file to disk. Passing 0 as each Integer produces those null pointers.
    ''' </summary>
    Private Sub Flush()
        ' Updates the ini file to disk
        FlushPrivateProfileString(0, 0, 0, strFilename)
    End Sub

End Class

End Module
