''' <summary>
''' Shows an information window that closes when the user clicks any of its parts, or on the first
''' tick of Timer_CloseWindow if CloseWindow was set before it was shown. Closing hides the mode
''' label, resets the cursor, runs ControlCentre.CheckInput once if CheckInput was set, and returns
''' focus to ControlCentre. Button_Close instead exits the application.
''' </summary>
Public Class IntercomInfo

    Public CloseWindow As Boolean
    Public CheckInput As Boolean

    Private Sub IntercomInfo_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Label_Mode.Hide()
        Me.Cursor = Cursors.Default
        If CheckInput Then
            ' Cleared before the call so each request triggers the input check once.
            CheckInput = False
            ControlCentre.CheckInput()
        End If
        ControlCentre.Focus()
    End Sub
    Private Sub IntercomInfo_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Label_Mode.Hide()
    End Sub
    Private Sub IntercomInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Label_ClickToStart.Text = GetText(62) ' Click here to start.
    End Sub
    Private Sub IntercomInfo_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        If CloseWindow Then
            ' Cleared so the automatic close applies only to this showing, not later ones.
            CloseWindow = False
            Timer_CloseWindow.Start()
        End If
    End Sub
    Private Sub Timer_CloseWindow_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_CloseWindow.Tick
        ' Stopped first so the tick closes the window only once.
        Timer_CloseWindow.Stop()
        MyBase.Close()
    End Sub
    Private Sub Close_Box() Handles Me.Click, Label_ClickToStart.Click, Label_Details.Click, Label_Mode.Click, Label_Title.Click, Panel_Splash.Click, Button_Background.Click
        Panel_Splash.Cursor = Cursors.WaitCursor
        Me.Cursor = Cursors.WaitCursor
        ' Stopped so a pending tick cannot try to close the window again.
        Timer_CloseWindow.Stop()
        Panel_Splash.Hide()
        MyBase.Close()
        ControlCentre.Enabled = True
    End Sub
    Private Sub Button_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close.Click
        Try
            Me.Close()
            Application.Exit()
        Catch exc As Exception
        End Try
    End Sub

End Class
