Public Class Start_Form

    ''' <summary>
    ''' Set when a first use goes on to the default-device help: closing that help then hands back
    ''' here through RunTheApps and Timer_UVNCSetup.
    ''' </summary>
    Public AntiSpyShown As Boolean

    ''' <summary>
    ''' Set by the help as it closes; Timer_UVNCSetup then shows the firewall panel, from which the
    ''' companion programs are run.
    ''' </summary>
    Public RunTheApps As Boolean

    Private Sub Start_Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        IO.Directory.CreateDirectory(saverep & "Profiles")
        IO.Directory.CreateDirectory(saverep & "machines\" & ComputerName)
        Me.Text = GetText(2)
        Label_VolSetup.Text = GetText(3)
        Label_Setup.Text = GetText(4)
        Button_VolSetup.Text = GetVolText(31)
        Button_Info.Text = GetText(93)
        IsSetupComplete()
    End Sub

    ''' <summary>
    ''' Shows Yes or No for the audio setup, done once MWA_vol.ini holds its IntercomType, and for
    ''' the whole setup, done once the companion programs have also run. An audio setup done on
    ''' first use goes on with the default-device help.
    ''' </summary>
    Public Function IsSetupComplete() As Boolean
        Dim VolSetupDone As Boolean = New IniFile(Application.StartupPath & "\MWA_vol.ini").GetString("Volume", "IntercomType", Nothing) <> Nothing
        TextBox_VolSetup.Text = If(VolSetupDone, GetVolText(99), GetVolText(100))
        TextBox_Setup.Text = If(VolSetupDone And Not FirstUse, GetVolText(99), GetVolText(100))
        If VolSetupDone And FirstUse Then
            AntiSpyShown = True
            RecordingHelp.SetDefLabels()
            RecordingHelp.Panel_DefHelp.Show()
            RecordingHelp.Show()
        End If
        Return VolSetupDone
    End Function

    Private Sub Timer_UVNCSetup_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer_UVNCSetup.Tick
        Timer_UVNCSetup.Stop()
        If RunTheApps Then
            RunTheApps = False
            RecordingHelp.AppsNotRun = True
            ' Only the firewall panel, wider than the help, is scrolled: the other panels step by
            ' their buttons, which a form that scrolls to a clicked button would take off their steps.
            RecordingHelp.AutoScroll = True
            RecordingHelp.Panel_Unblock.Show()
            RecordingHelp.Show()
        End If
    End Sub

    Private Sub Button_VolSetup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_VolSetup.Click
        Volume_Setup.Show()
    End Sub

    Private Sub Button_Info_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Info.Click
        Info.Show()
    End Sub

    Private Sub Start_Form_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ShutDown = True
    End Sub

End Class
