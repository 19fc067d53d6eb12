''' <summary>
''' A form that pages through example pictures with captions, using Counter as the current page
''' number. Load shows page 1. Next and Previous change Counter, then redraw the picture, the
''' caption and any extra note for the new page. WinVerNo picks one of two sequences: six pages when
''' it equals 5, five pages otherwise. Previous is hidden on page 1 and Next on the last page, so
''' the visible buttons keep Counter in range, and each handler ends by resizing a shadow button to
''' fit the caption.
''' </summary>
Public Class Examples

    ''' <summary>
    ''' Current page, counted from 1. It starts at 1 on load, and the bound checks in the click
    ''' handlers keep it between 1 and the sequence's last page (6 or 5).
    ''' </summary>
    Dim Counter As Integer

    Private Sub Examples_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Places this form slightly offset from Volume_Setup's top-left corner, passing the 5-unit
        ' offset through ScaleUp with True for the vertical offset and False for the horizontal
        ' one.
        Me.Left = Volume_Setup.Left + ScaleUp(5, False)
        Me.Top = Volume_Setup.Top + ScaleUp(5, True)

        Button_Close.Text = GetVolText(94)
        GroupBox1.Text = GetVolText(95)

        Counter = 1

        ' Page 1 depends on WinVerNo. Previous redraws the same picture and text pair when Counter
        ' returns to 1.
        If WinVerNo = 5 Then
            Button_Picture.BackgroundImage = My.Resources.ATI_Mic
            Label_Description.Text = GetVolText(82)
        Else
            Button_Picture.BackgroundImage = My.Resources.SoundMax_mic
            Label_Description.Text = GetVolText(93)
        End If

        AdjustShadow()
    End Sub

    Private Sub Button_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Next.Click
        If WinVerNo = 5 Then
            ' Counter stops at 6. The last page hides Next, so at 6 this handler would only redraw
            ' page 6 unchanged.
            If Counter < 6 Then
                Counter = Counter + 1
                Button_Previous.Show()
            End If

            If Counter = 2 Then
                Button_Picture.BackgroundImage = My.Resources.ATI_mix
                Label_Description.Text = GetVolText(86)
            ElseIf Counter = 3 Then
                Button_Picture.BackgroundImage = My.Resources.ESS_Mic
                Label_Description.Text = GetVolText(87)
            ElseIf Counter = 4 Then
                Button_Picture.BackgroundImage = My.Resources.ESS_Mixer
                Label_Description.Text = GetVolText(88)
            ElseIf Counter = 5 Then
                ' Pages 5 and 6 of this sequence add a note in Label_SpecialCase, and
                ' Button_Shadow3 is sized to the label's current dimensions. Going from 5 to 6
                ' only changes the note's text, because only Previous hides it.
                Label_SpecialCase.Text = GetVolText(84)
                Label_SpecialCase.Show()

                Button_Shadow3.Width = Label_SpecialCase.Width
                Button_Shadow3.Height = Label_SpecialCase.Height
                Button_Shadow3.Show()

                Button_Picture.BackgroundImage = My.Resources.Realtek
                Label_Description.Text = GetVolText(89)
            ElseIf Counter = 6 Then
                Label_SpecialCase.Text = GetVolText(85)
                Label_SpecialCase.Show()

                Button_Shadow3.Width = Label_SpecialCase.Width
                Button_Shadow3.Height = Label_SpecialCase.Height
                Button_Shadow3.Show()

                ' Page 6 is the last page, so Next is hidden here and Previous shows it again.
                Button_Next.Hide()
                Button_Picture.BackgroundImage = My.Resources.Realtek_limited
                Label_Description.Text = GetVolText(90)
            End If
        Else
            ' This sequence has five pages. Only page 5 carries the note, and it also hides Next.
            If Counter < 5 Then
                Counter = Counter + 1
                Button_Previous.Show()
            End If

            If Counter = 2 Then
                Button_Picture.BackgroundImage = My.Resources.SoundMax_mix
                Label_Description.Text = GetVolText(83)
            ElseIf Counter = 3 Then
                Button_Picture.BackgroundImage = My.Resources.Realtek2_mic
                Label_Description.Text = GetVolText(90)
            ElseIf Counter = 4 Then
                Button_Picture.BackgroundImage = My.Resources.Realtek2_mix
                Label_Description.Text = GetVolText(91)
            ElseIf Counter = 5 Then
                Label_SpecialCase.Text = GetVolText(85)
                Label_SpecialCase.Show()

                Button_Shadow3.Width = Label_SpecialCase.Width
                Button_Shadow3.Height = Label_SpecialCase.Height
                Button_Shadow3.Show()

                Button_Picture.BackgroundImage = My.Resources.HD
                Label_Description.Text = GetVolText(92)
                Button_Next.Hide()
            End If
        End If

        AdjustShadow()
    End Sub

    Private Sub Button_Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Previous.Click
        ' Example: on page 6 with WinVerNo = 5, Counter becomes 5 and Next reappears. The note is
        ' hidden just below, then the page-5 branch shows it again with text 84.
        If Counter > 1 Then
            Counter = Counter - 1
            Button_Next.Show()
        End If
        ' Hiding the note first clears it for pages 1 to 4. Only page 5 of the WinVerNo = 5
        ' sequence shows it again.
        Label_SpecialCase.Hide()
        Button_Shadow3.Hide()

        ' Neither branch handles its sequence's last page, because Previous always moves Counter
        ' below it.
        If WinVerNo = 5 Then
            If Counter = 1 Then
                Button_Previous.Hide()
                Button_Picture.BackgroundImage = My.Resources.ATI_Mic
                Label_Description.Text = GetVolText(82)
            ElseIf Counter = 2 Then
                Button_Picture.BackgroundImage = My.Resources.ATI_mix
                Label_Description.Text = GetVolText(86)
            ElseIf Counter = 3 Then
                Label_Description.Text = GetVolText(87)
                Button_Picture.BackgroundImage = My.Resources.ESS_Mic
            ElseIf Counter = 4 Then
                Button_Picture.BackgroundImage = My.Resources.ESS_Mixer
                Label_Description.Text = GetVolText(88)
            ElseIf Counter = 5 Then
                Label_SpecialCase.Text = GetVolText(84)
                Label_SpecialCase.Show()

                Button_Shadow3.Width = Label_SpecialCase.Width
                Button_Shadow3.Height = Label_SpecialCase.Height
                Button_Shadow3.Show()

                Button_Picture.BackgroundImage = My.Resources.Realtek
                Label_Description.Text = GetVolText(89)
            End If
        Else
            If Counter = 1 Then
                Button_Previous.Hide()
                Button_Picture.BackgroundImage = My.Resources.SoundMax_mic
                Label_Description.Text = GetVolText(93)
            ElseIf Counter = 2 Then
                Button_Picture.BackgroundImage = My.Resources.SoundMax_mix
                Label_Description.Text = GetVolText(83)
            ElseIf Counter = 3 Then
                Label_Description.Text = GetVolText(90)
                Button_Picture.BackgroundImage = My.Resources.Realtek2_mic
            ElseIf Counter = 4 Then
                Button_Picture.BackgroundImage = My.Resources.Realtek2_mix
                Label_Description.Text = GetVolText(91)
            End If
        End If

        AdjustShadow()
    End Sub

    ''' <summary>
    ''' Makes Button_Shadow2 the same size as Label_Description. Every handler calls this after
    ''' setting the caption, so the shadow follows the caption's new size.
    ''' </summary>
    Private Sub AdjustShadow()
        Button_Shadow2.Width = Label_Description.Width
        Button_Shadow2.Height = Label_Description.Height
    End Sub

    Private Sub Button_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close.Click
        Me.Close()
    End Sub
End Class
