''' <summary>
''' A paged viewer that steps through pictures with matching descriptions, using Counter as the
''' current page number. The load handler positions the form, sets its captions and shows page one.
''' Button_Next_Click and Button_Previous_Click move Counter by one and redraw that page's picture
''' and text. The sequence has four pages when WinVerNo is 5 and three otherwise. After each redraw,
''' AdjustShadow resizes the shadow buttons to fit the labels.
''' </summary>
Public Class Examples
    ''' <summary>
    ''' Current page, starting at 1. Next hides itself on the last page and Previous hides itself on
    ''' page 1, which keeps Counter within 1–4 when WinVerNo is 5 and 1–3 otherwise.
    ''' </summary>
    Private Counter As Integer

    Private Sub Examples_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form opens offset from Volume_Setup, with both offsets passed through ScaleUp.
        Me.Left = Volume_Setup.Left + ScaleUp(5, False)
        Me.Top = Volume_Setup.Top + ScaleUp(5, True)
        Me.Text = CStr(GetVolText(49, 0, False))
        Button_Close.Text = CStr(GetVolText(94, 0, False))
        GroupBox1.Text = CStr(GetVolText(95, 0, False))
        Counter = 1

        ' Page one's picture and text must match the Counter = 1 branches in
        ' Button_Previous_Click, or going back to the start would show a different first page.
        If WinVerNo = 5 Then
            Button_Picture.BackgroundImage = My.Resources.Resources.ATI_Mic1
            Label_Description.Text = CStr(GetVolText(82, 0, False))
        Else
            Button_Picture.BackgroundImage = My.Resources.Resources.SoundMax_mic
            Label_Description.Text = CStr(GetVolText(93, 0, False))
        End If

        AdjustShadow()
    End Sub

    Private Sub Button_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Next.Click
        ' Every move starts by hiding the special-case label and its shadow. Only pages 3 and 4 of
        ' the WinVerNo 5 sequence show them again.
        Label_SpecialCase.Hide()
        Button_Shadow3.Hide()

        If WinVerNo = 5 Then
            ' This guard caps Counter at the last page, even though reaching page 4 already hides
            ' Next.
            If Counter >= 5 Then Exit Sub
            Counter = Counter + 1
            Button_Previous.Show()

            If Counter = 2 Then
                Button_Picture.BackgroundImage = My.Resources.Resources.ESS_Mic
                Label_Description.Text = CStr(GetVolText(87, 0, False))
            ElseIf Counter = 3 Then
                Button_Picture.BackgroundImage = My.Resources.Resources.Realtek
                Label_Description.Text = CStr(GetVolText(89, 0, False))
                Label_SpecialCase.Text = CStr(GetVolText(84, 0, False))
                Label_SpecialCase.Show()
                Button_Shadow3.Show()
            ElseIf Counter = 4 Then
                Button_Picture.BackgroundImage = My.Resources.Resources.Realtek_limited
                Label_Description.Text = CStr(GetVolText(90, 0, False))
                Label_SpecialCase.Text = CStr(GetVolText(85, 0, False))
                Label_SpecialCase.Show()
                Button_Shadow3.Show()
                Button_Next.Hide()
            End If
        Else
            ' The same cap applies to the three-page sequence. Going from 2 to 3 shows the final
            ' page and hides Next.
            If Counter >= 4 Then Exit Sub
            Counter = Counter + 1
            Button_Previous.Show()

            If Counter = 2 Then
                Button_Picture.BackgroundImage = My.Resources.Resources.Realtek2_mic
                Label_Description.Text = CStr(GetVolText(90, 0, False))
            ElseIf Counter = 3 Then
                Button_Picture.BackgroundImage = My.Resources.Resources.HD
                Label_Description.Text = CStr(GetVolText(92, 0, False))
                Button_Next.Hide()
            End If
        End If

        AdjustShadow()
    End Sub

    Private Sub Button_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Previous.Click
        Label_SpecialCase.Hide()
        Button_Shadow3.Hide()

        ' A click on page 1 changes nothing. Going back from page 3 in the three-page sequence
        ' sets Counter to 2, restores that page's picture and text, and shows Next again.
        If Counter > 1 Then
            Counter = Counter - 1
            Button_Next.Show()

            ' No Counter = 4 case is needed here, because the highest page before decrementing is
            ' 4.
            If WinVerNo = 5 Then
                If Counter = 1 Then
                    Button_Previous.Hide()
                    Button_Picture.BackgroundImage = My.Resources.Resources.ATI_Mic1
                    Label_Description.Text = CStr(GetVolText(82, 0, False))
                ElseIf Counter = 2 Then
                    Label_Description.Text = CStr(GetVolText(87, 0, False))
                    Button_Picture.BackgroundImage = My.Resources.Resources.ESS_Mic
                ElseIf Counter = 3 Then
                    Button_Picture.BackgroundImage = My.Resources.Resources.Realtek
                    Label_Description.Text = CStr(GetVolText(89, 0, False))
                    Label_SpecialCase.Text = CStr(GetVolText(84, 0, False))
                    Label_SpecialCase.Show()
                    Button_Shadow3.Show()
                End If
            Else
                If Counter = 1 Then
                    Button_Previous.Hide()
                    Button_Picture.BackgroundImage = My.Resources.Resources.SoundMax_mic
                    Label_Description.Text = CStr(GetVolText(93, 0, False))
                ElseIf Counter = 2 Then
                    Button_Picture.BackgroundImage = My.Resources.Resources.Realtek2_mic
                    Label_Description.Text = CStr(GetVolText(90, 0, False))
                End If
            End If

            AdjustShadow()
        End If
    End Sub

    Private Sub AdjustShadow()
        ' AdjustShadow runs after the label texts change, so the shadows take the labels' current
        ' sizes.
        Button_Shadow2.Width = Label_Description.Width
        Button_Shadow2.Height = Label_Description.Height

        Button_Shadow3.Width = Label_SpecialCase.Width
        Button_Shadow3.Height = Label_SpecialCase.Height
    End Sub

    Private Sub Button_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close.Click
        ' The special-case label and its shadow are hidden before the form closes.
        Label_SpecialCase.Hide()
        Button_Shadow3.Hide()
        Me.Close()
    End Sub
End Class
