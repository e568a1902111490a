' Shows a floating status window whose caption doubles as its input. Another part of the program
' writes "message;count" into the caption through MyText, and TimerUpdate reads it on each tick to
' show or hide the form by opacity, colour the labels and place the count. TimerUpdate also starts
' TimerProgress, whose ticks run GetProgress to light ten blocks in turn as a looping bar.
Imports System.Windows
Imports System.Runtime.InteropServices

Public Class Link_Monitor

#Region " ----- Declarations ----- "

    <DllImport("user32.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function SetForegroundWindow(ByVal Hwnd As IntPtr) As Boolean
        'Make a specific Window come to front
    End Function

#End Region

#Region " ----- Update Form Events ----- "

    Private Sub TimerUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdate.Tick

        Dim ArrayStatus() As String

        ' InStr returns 0 when the caption has no semicolon, so a plain caption means no status,
        ' and the form is made invisible rather than closed.
        Select Case InStr(Me.Text, ";")
            Case 0
                If Me.Opacity = 1 Then
                    Me.Opacity = 0
                End If
            Case Else
                ArrayStatus = Me.Text.Split(CChar(";"))
                TimerProgress.Start()
                Label_Progress.Text = ArrayStatus(0).Trim()
                ' The count text is compared with a number, so VB converts it first; "Linking;5"
                ' turns all three labels red, while "Linking;2" keeps them black.
                If ArrayStatus(1).Trim() > 3 Then
                    Label_Progress.ForeColor = Color.Red
                    Label_Attempts.ForeColor = Color.Red
                    Label_Total.ForeColor = Color.Red
                Else
                    Label_Progress.ForeColor = Color.Black
                    Label_Attempts.ForeColor = Color.Black
                    Label_Total.ForeColor = Color.Black
                    ' A count of zero ends the status: the new caption has no semicolon, so later
                    ' ticks fall into Case 0 and the form stays hidden until a new status arrives.
                    If ArrayStatus(1).Trim() = 0 Then
                        Me.Text = "Ixnelin Link ..."
                        Me.Opacity = 0
                        Label_Attempts.Text = "0"
                        Label_Attempts.Left = 268
                        Exit Sub
                    End If
                End If

                ' Two-digit counts move 5 pixels left, so "Linking;12" puts "12" at 263 and
                ' "Linking;7" puts "7" at 268.
                If ArrayStatus(1).Trim() < 10 Then
                    Label_Attempts.Left = 268
                Else
                    Label_Attempts.Left = 263
                End If

                Label_Attempts.Text = ArrayStatus(1).Trim()

                ' Only the change from hidden to shown brings the window to the front, so a
                ' visible window is not pulled forward on every tick.
                If Me.Opacity = 0 Then
                    Me.Opacity = 1
                    ' Put the Propagation Dialog in Front of every topmost Windows (WindowsMediaCenter, GoggleEarth, VideoLAN Player)
                    SetForegroundWindow(Me.Handle)
                End If
        End Select


    End Sub

    Private Sub TimerProgress_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerProgress.Tick
        GetProgress()
    End Sub

#End Region

#Region " ----- Update Form Functions ----- "

    ''' <summary>
    ''' The status "message;count" that TimerUpdate reads from the caption.
    ''' </summary>
    Public Property MyText() As String
        Get
            Return Me.Text
        End Get
        Set(ByVal value As String)
            Me.Text = value
        End Set
    End Property

    Private Sub GetProgress()

        ' Select Case False matches the first block that is not visible, so each tick shows one
        ' more block in order. Once all ten show, Case Else hides them all, and the next tick
        ' starts again from block1.
        Select Case False
            Case block1.Visible
                block1.Show()
                Me.Update()
            Case block2.Visible
                block2.Show()
                Me.Update()
            Case block3.Visible
                block3.Show()
                Me.Update()
            Case block4.Visible
                block4.Show()
                Me.Update()
            Case block5.Visible
                block5.Show()
                Me.Update()
            Case block6.Visible
                block6.Show()
                Me.Update()
            Case block7.Visible
                block7.Show()
                Me.Update()
            Case block8.Visible
                block8.Show()
                Me.Update()
            Case block9.Visible
                block9.Show()
                Me.Update()
            Case block10.Visible
                block10.Show()
                Me.Update()
            Case Else
                block1.Hide()
                block2.Hide()
                block3.Hide()
                block4.Hide()
                block5.Hide()
                block6.Hide()
                block7.Hide()
                block8.Hide()
                block9.Hide()
                block10.Hide()
        End Select

    End Sub

    ''' <summary>
    ''' Only hides the blocks; TimerProgress keeps running, so its next tick starts the bar again
    ''' from block1.
    ''' </summary>
    Public Sub EndProgress()
        block1.Hide()
        block2.Hide()
        block3.Hide()
        block4.Hide()
        block5.Hide()
        block6.Hide()
        block7.Hide()
        block8.Hide()
        block9.Hide()
        block10.Hide()
    End Sub

    ''' <summary>
    ''' Stopping both timers keeps their ticks from touching the form's controls while it closes.
    ''' </summary>
    Private Sub Link_Monitor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        TimerProgress.Stop()
        TimerUpdate.Stop()
    End Sub


#End Region

End Class
