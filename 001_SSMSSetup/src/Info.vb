''' <summary>
''' When loaded, the form fills its caption, labels and link from localized text looked up by index.
''' Clicking the link opens a help page chosen by the current language, and shows a wait cursor that
''' a timer clears on its first tick.
''' </summary>
Public Class Info

    Private Sub Information_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Indexes 81 to 92 map in order onto Label1 to Label12; 93 is the caption and 94 is the
        ' link text.
        Me.Text = GetText(93)
        Label1.Text = GetText(81)
        Label2.Text = GetText(82)
        Label3.Text = GetText(83)
        Label4.Text = GetText(84)
        Label5.Text = GetText(85)
        Label6.Text = GetText(86)
        Label7.Text = GetText(87)
        Label8.Text = GetText(88)
        Label9.Text = GetText(89)
        Label10.Text = GetText(90)
        Label11.Text = GetText(91)
        Label12.Text = GetText(92)
        LinkLabel1.Text = GetText(94)
    End Sub

    Private Sub LinkLabel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel1.Click
        Dim url As String
        ' Names must match exactly, including accents; any other value falls back to the English
        ' page.
        If DefaultLanguage = "FRANÇAIS" Then
            url = "https://www.branelio.com/Help/fr/SSMS_Win11/index.html"
        ElseIf DefaultLanguage = "ITALIANO" Then
            url = "https://www.branelio.com/Help/it/SSMS_Win11/index.html"
        ElseIf DefaultLanguage = "ESPAÑOL" Then
            url = "https://www.branelio.com/Help/es/SSMS_Win11/index.html"
        ElseIf DefaultLanguage = "DEUTSCH" Then
            url = "https://www.branelio.com/Help/de/SSMS_Win11/index.html"
        Else
            url = "https://www.branelio.com/Help/en/SSMS_Win11/index.html"
        End If
        Application.UseWaitCursor = True
        ' Dropping TopMost lets the opened page appear above this form.
        Me.TopMost = False
        Dim myProcess As New Process
        Try
            myProcess.StartInfo = New ProcessStartInfo(url)
            myProcess.Start()
        Catch ex As Exception
            ' If starting fails, the cursor is restored at once and the timer never starts.
            Application.UseWaitCursor = False
            Exit Sub
        Finally
            ' Disposing frees only this Process object, not the launched program.
            myProcess.Dispose()
        End Try
        Timer_ChangeCursor.Start()
    End Sub

    Private Sub Timer_ChangeCursor_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_ChangeCursor.Tick
        ' Stopping first makes each Start produce a single tick.
        Timer_ChangeCursor.Stop()
        Application.UseWaitCursor = False
    End Sub
End Class
