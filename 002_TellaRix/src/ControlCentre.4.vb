Imports System.Security.Cryptography
Imports VCProXLib
Partial Class ControlCentre
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click toggles the volume window, choosing show or close from its current visibility.
    ''' </summary>
    Private Sub ButtonVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVolume.Click, ShowVolume.Click, ShowVolume2.Click
        ' if program volume control is hidden, show it, else hide it
        If (Not Volume_Controls.Visible) Then
            Volume_Controls.Show()
            SetForegroundWindow(Me.Handle)
        Else
            Volume_Controls.Close()
        End If
    End Sub

    ''' <summary>
    ''' Reads what the setup program's psEncrypt wrote: Base64 of DES (CBC, PKCS7) with lbtVector as IV
    ''' and the first 8 characters of Key as key. Throws on text it cannot decrypt.
    ''' </summary>
    Public Function psDecrypt(ByVal Text As String, ByVal Key As String) As String
        Dim DES As New DESCryptoServiceProvider
        Dim InputBytes() As Byte = Convert.FromBase64String(Text)
        Dim Decryptor As ICryptoTransform = DES.CreateDecryptor(System.Text.Encoding.ASCII.GetBytes(Strings.Left(Key & Space(8), 8)), lbtVector)
        Return System.Text.Encoding.UTF8.GetString(Decryptor.TransformFinalBlock(InputBytes, 0, InputBytes.Length))
    End Function

End Class
