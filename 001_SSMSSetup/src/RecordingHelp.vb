Partial Public Class RecordingHelp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' While True during first use, closing the form is intercepted and turned into RunMyApps.
    ''' </summary>
    Public AppsNotRun As Boolean

    Friend WithEvents Label_DefInfo As System.Windows.Forms.Label
    Friend WithEvents Label_DefBack6 As System.Windows.Forms.Label
    Friend WithEvents Label_DefBack5 As System.Windows.Forms.Label
    Friend WithEvents Label_DefBack4 As System.Windows.Forms.Label
    Friend WithEvents Label_DefBack3 As System.Windows.Forms.Label
    Friend WithEvents Label_DefBack2 As System.Windows.Forms.Label
    Friend WithEvents Label_DefBack1 As System.Windows.Forms.Label
    Friend WithEvents Label_DefNext7 As System.Windows.Forms.Label
    Friend WithEvents Label_Def9 As System.Windows.Forms.Label
    Friend WithEvents Label_DefNext6 As System.Windows.Forms.Label
    Friend WithEvents Label_Def8 As System.Windows.Forms.Label
    Friend WithEvents Label_DefNext5 As System.Windows.Forms.Label
    Friend WithEvents Label_Def7 As System.Windows.Forms.Label
    Friend WithEvents Label_DefNext4 As System.Windows.Forms.Label
    Friend WithEvents Label_Def6 As System.Windows.Forms.Label
    Friend WithEvents Label_DefNext3 As System.Windows.Forms.Label
    Friend WithEvents Label_Def5 As System.Windows.Forms.Label
    Friend WithEvents Label_DefNext2 As System.Windows.Forms.Label
    Friend WithEvents Label_DefNext1 As System.Windows.Forms.Label
    Friend WithEvents Label_Def4 As System.Windows.Forms.Label
    Friend WithEvents Label_Def3 As System.Windows.Forms.Label
    Friend WithEvents Label_USB As System.Windows.Forms.Label
    ''' <summary>
    ''' Starts syswimap.exe from the startup folder when the help is finished.
    ''' </summary>
    Friend WithEvents Process_syswimap As System.Diagnostics.Process
    Friend WithEvents Button_Exceptions As System.Windows.Forms.Button
    Friend WithEvents Label_Exceptions As System.Windows.Forms.Label
    Friend WithEvents Label_BackB As System.Windows.Forms.Label
    Friend WithEvents LabelCardInfo As System.Windows.Forms.Label

    ''' <summary>
    ''' Minimizes this help form and brings Volume_Setup to its recording-device step: the mixer and
    ''' destination lists and their instructions are shown, and Quit, Skip and the second
    ''' instructions are hidden.
    ''' </summary>
    Public Sub XRNext()
        Me.WindowState = FormWindowState.Minimized
        Volume_Setup.Button_Quit.Hide()

        ' Both coordinates pass through ScaleUp, with the second argument set differently for X
        ' and Y. The volume window's position therefore follows the same scaling as the rest of
        ' the layout.
        Volume_Setup.VolWindow.Location = New Point(ScaleUp(500, False), ScaleUp(400, True))
        Volume_Setup.Label_RecordingInstructions.Show()
        Volume_Setup.Label_DeviceToSelect.Show()
        Volume_Setup.ListBox_Mixers.Show()
        Volume_Setup.ListBox_DestLines.Show()
        Volume_Setup.Label_Box1.Show()
        Volume_Setup.Label_Box2.Show()
        Volume_Setup.Label_Instructions2.Hide()
        Volume_Setup.Button_Examples.Show()
        Volume_Setup.Button_Fail.Show()
        Volume_Setup.Button_Skip.Hide()
        ' Focus goes to the Examples button so keyboard input lands on the step just shown, not on
        ' the minimized form.
        Volume_Setup.Button_Examples.Focus()
    End Sub

    ''' <summary>
    ''' During first-use setup, and not while shutting down, a close is cancelled while AppsNotRun
    ''' is True and sent through RunMyApps instead. RunMyApps clears the flag before it calls Close
    ''' again, so the second pass is let through rather than looping back here.
    ''' </summary>
    Private Sub RecordingHelp_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not ShutDown AndAlso FirstUse Then
            If AppsNotRun Then
                e.Cancel = True
                RunMyApps()
            Else
                ' Control goes back to Start_Form, by setting RunTheApps and starting its timer,
                ' only when the Def help panel is showing and Start_Form reports AntiSpyShown. Any
                ' other close of an already-run form does nothing more here.
                If Me.Panel_DefHelp.Visible AndAlso Start_Form.AntiSpyShown Then
                    Start_Form.RunTheApps = True
                    Start_Form.Timer_UVNCSetup.Start()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the help labels with translated text for the current Windows version. The XP and XR
    ''' labels are used when WinVerNo is 5, and the numbered labels otherwise. The Def panel and
    ''' card info labels are filled in both cases.
    ''' </summary>
    Private Sub SetLabels()
        Dim Spanish As Boolean
        ' Versions above 5 take the newer images and text 51, and every other value takes the XP
        ' images and text 52. The layout choice below tests for equality with 5, so a value below
        ' 5 gets the XP images here but the newer layout's text there.
        If WinVerNo > 5 Then
            Button_FirewallBlocking.BackgroundImage = My.Resources.Blocked7
            Button_Exceptions.BackgroundImage = My.Resources.Exceptions
            Label_Exceptions.Text = GetText(51)
        Else
            Button_FirewallBlocking.BackgroundImage = My.Resources.BlockedXP
            Button_Exceptions.BackgroundImage = My.Resources.ExceptionsXP
            Label_Exceptions.Text = GetText(52)
        End If

        ' Spanish is True only for the exact string "ESPAÑOL". Each Next label is then moved 32
        ' pixels left. The shifts add up on every call, so a second call to SetLabels on the same
        ' form moves them another 32 pixels.
        Spanish = (DefaultLanguage = "ESPAÑOL")
        Label_USB.Text = GetVolText(131)
        If WinVerNo = 5 Then
            Label_info.Text = GetVolText(56)
            Label_info3.Text = GetVolText(56)


            Label_XPBack1.Text = GetVolText(96)
            Label_XPBack2.Text = GetVolText(96)
            Label_XPBack3.Text = GetVolText(96)
            Label_XPBack4.Text = GetVolText(96)
            Label_XPBack5.Text = GetVolText(96)
            Label_XPGoStart.Text = GetVolText(128)
            Label_XRGoStart.Text = GetVolText(128)

            Label_XPNext7.Text = GetVolText(32)
            Label_XRNext7.Text = GetVolText(32)


            Label_XPNext1.Text = GetVolText(32)
            If Spanish Then Label_XPNext1.Left -= 32

            Label_XPNext2.Text = GetVolText(32)
            If Spanish Then Label_XPNext2.Left -= 32

            Label_XPNext3.Text = GetVolText(32)
            If Spanish Then Label_XPNext3.Left -= 32

            Label_XPNext4.Text = GetVolText(32)
            If Spanish Then Label_XPNext4.Left -= 32

            Label_XPNext5.Text = GetVolText(32)
            If Spanish Then Label_XPNext5.Left -= 32

            Label_XPNext6.Text = GetVolText(32)
            If Spanish Then Label_XPNext6.Left -= 32

            Label_XRBack1.Text = GetVolText(96)
            Label_XRBack2.Text = GetVolText(96)
            Label_XRBack3.Text = GetVolText(96)
            Label_XRBack4.Text = GetVolText(96)
            Label_XRBack5.Text = GetVolText(96)

            Label_XRNext1.Text = GetVolText(32)
            If Spanish Then Label_XRNext1.Left -= 32

            Label_XRNext2.Text = GetVolText(32)
            If Spanish Then Label_XRNext2.Left -= 32

            Label_XRNext3.Text = GetVolText(32)
            If Spanish Then Label_XRNext3.Left -= 32

            Label_XRNext4.Text = GetVolText(32)
            If Spanish Then Label_XRNext4.Left -= 32

            Label_XRNext5.Text = GetVolText(32)
            If Spanish Then Label_XRNext5.Left -= 32

            Label_XRNext6.Text = GetVolText(32)
            If Spanish Then Label_XRNext6.Left -= 32

            Label_XP1.Text = GetVolText(68)
            Label_XP2.Text = GetVolText(69)
            Label_XP3.Text = GetVolText(70)
            Label_XP4.Text = GetVolText(71)
            Label_XP5.Text = GetVolText(72)
            Label_XP6.Text = GetVolText(73)
            Label_XP7.Text = GetVolText(74)

            Label_XR1.Text = GetVolText(75)
            Label_XR2.Text = GetVolText(76)
            Label_XR3.Text = GetVolText(77)
            Label_XR4.Text = GetVolText(78)
            Label_XR5.Text = GetVolText(79)
            Label_XR6.Text = GetVolText(80)
            Label_XR7.Text = GetVolText(81)

        Else

            Label_info2.Text = GetVolText(56)

            Label_Back1.Text = GetVolText(96)
            Label_Back2.Text = GetVolText(96)
            Label_Back3.Text = GetVolText(96)
            Label_Back4.Text = GetVolText(96)
            Label_Back5.Text = GetVolText(96)
            Label_Back6.Text = GetVolText(96)
            Label_Back7.Text = GetVolText(96)
            Label_Back8.Text = GetVolText(96)
            Label_Back9.Text = GetVolText(96)
            Label_Back10.Text = GetVolText(96)
            Label_BackB.Text = GetVolText(96)

            Label_Next1.Text = GetVolText(32)
            If Spanish Then Label_Next1.Left -= 32

            Label_Next2.Text = GetVolText(32)
            If Spanish Then Label_Next2.Left -= 32

            Label_Next3.Text = GetVolText(32)
            If Spanish Then Label_Next3.Left -= 32

            Label_Next4.Text = GetVolText(32)
            If Spanish Then Label_Next4.Left -= 32

            Label_Next5.Text = GetVolText(32)
            If Spanish Then Label_Next5.Left -= 32

            Label_Next6.Text = GetVolText(32)
            If Spanish Then Label_Next6.Left -= 32

            Label_Next7.Text = GetVolText(32)
            If Spanish Then Label_Next7.Left -= 32

            Label_Next8.Text = GetVolText(32)
            If Spanish Then Label_Next8.Left -= 32

            Label_Next9.Text = GetVolText(32)
            If Spanish Then Label_Next9.Left -= 32

            Label_Next10.Text = GetVolText(32)
            If Spanish Then Label_Next10.Left -= 32

            ' The last step of the newer layout reads as Next while Volume_Setup is showing.
            ' Otherwise it uses text 94, the same text given to Label_DefClose, as the step that
            ' ends the help.
            If Volume_Setup.Visible Then
                Label_Next11.Text = GetVolText(32)
            Else
                Label_Next11.Text = GetVolText(94)
            End If
            If Spanish Then Label_Next11.Left -= 32

            Label1.Text = GetVolText(57)
            Label10.Text = GetVolText(58)
            Label11.Text = GetVolText(59)
            Label2.Text = GetVolText(60)
            Label3.Text = GetVolText(61)
            Label4.Text = GetVolText(62)
            Label5.Text = GetVolText(63)
            Label6.Text = GetVolText(64)
            Label7.Text = GetVolText(65)

            Label8.Text = GetVolText(66)
            Label9.Text = GetVolText(67)
        End If

        Label_Def1.Text = GetVolText(133)
        Label_Def2.Text = GetVolText(134)
        Label_Def3.Text = GetVolText(135)
        Label_Def4.Text = GetVolText(136)
        Label_Def5.Text = GetVolText(137)
        Label_Def6.Text = GetVolText(138)
        Label_Def7.Text = GetVolText(139)
        Label_Def8.Text = GetVolText(140)
        Label_Def9.Text = GetVolText(141)
        LabelCardInfo.Text = GetText(68)
    End Sub

    Private Sub Button_RunApp_Click(sender As System.Object, e As System.EventArgs) Handles Button_RunApp.Click
        RunMyApps()
    End Sub

    Private Sub RunMyApps()
        Dim IniF As IniFile
        ' This must be cleared before Me.Close below. Close raises FormClosing, and a flag still
        ' True would cancel that close and call this method again.
        AppsNotRun = False
        ' RunOnce=Yes goes into SSMS.ini in the startup folder before the window closes, so it is
        ' recorded on every path through here, whether or not the companion program is started.
        IniF = New IniFile(System.Windows.Forms.Application.StartupPath + "\SSMS.ini")
        IniF.WriteString("Settings", "RunOnce", "Yes")
        Start_Form.IsSetupComplete()
        If WinVerNo = 5 Then MirrorInstallation = 1
        ' The companion program is skipped only when the button shows exactly GetText(46). Because
        ' this compares translated text, the button caption must come from that same GetText call
        ' in the current language.
        If Not Button_RunApp.Text = GetText(46) Then
            Process_syswimap.StartInfo.FileName = System.Windows.Forms.Application.StartupPath + "\syswimap.exe"
            Process_syswimap.Start()
        End If
        Me.Close()
    End Sub

    Private Sub Button_DefClose_Click(sender As System.Object, e As System.EventArgs) Handles Button_DefClose.Click
        Me.Close()
    End Sub
    Private Sub Button_USB_Close_Click(sender As System.Object, e As System.EventArgs) Handles Button_USB_Close.Click
        Me.Close()
    End Sub
    Private Sub Button_HideServerClose_Click(sender As System.Object, e As System.EventArgs) Handles Button_HideServerClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Fills the Def help panel and marks this mode with a MistyRose background. Unlike SetLabels,
    ''' no label is moved here for Spanish.
    ''' </summary>
    Public Sub SetDefLabels()
        Me.BackColor = Color.MistyRose

        Label_DefInfo.Text = GetVolText(56)

        Label_DefBack1.Text = GetVolText(96)
        Label_DefBack2.Text = GetVolText(96)
        Label_DefBack3.Text = GetVolText(96)
        Label_DefBack4.Text = GetVolText(96)
        Label_DefBack5.Text = GetVolText(96)
        Label_DefBack6.Text = GetVolText(96)
        Label_DefBack7.Text = GetVolText(96)
        Label_DefBack8.Text = GetVolText(96)

        Label_DefNext1.Text = GetVolText(32)
        Label_DefNext2.Text = GetVolText(32)
        Label_DefNext3.Text = GetVolText(32)
        Label_DefNext4.Text = GetVolText(32)
        Label_DefNext5.Text = GetVolText(32)
        Label_DefNext6.Text = GetVolText(32)
        Label_DefNext7.Text = GetVolText(32)
        Label_DefNext8.Text = GetVolText(32)

        ' The panel's last step shows text 94 in place of Next.
        Label_DefClose.Text = GetVolText(94)
    End Sub

    ''' <summary>
    ''' Runs only in the Normal window state, so minimizing from XRNext leaves the size and place
    ''' alone. The height is 324 scaled for versions above 5 and 330 scaled otherwise.
    ''' </summary>
    Private Sub RecordingHelp_SizeChanged(sender As Object, e As System.EventArgs) Handles Me.SizeChanged
        If WindowState = FormWindowState.Normal Then
            If WinVerNo > 5 Then
                Me.Height = ScaleUp(324, True)
            Else
                Me.Height = ScaleUp(330, True)
            End If
            Me.Left = 0
            ' Keeps the form at the bottom-left of the primary screen's full bounds. For example,
            ' a screen 1080 high and a height of 324 give Top = 756.
            Me.Top = My.Computer.Screen.Bounds.Height - Me.Height
        End If
    End Sub

    Private Sub RecordingHelp_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        SetLabels()
    End Sub

    Private Sub Timer_Position_Tick(sender As Object, e As System.EventArgs) Handles Timer_Position.Tick
        RecordingHelp_SizeChanged(sender, e)
    End Sub

    ''' <summary>
    ''' The end of the older branch's first help part: the help goes on with its recording part and
    ''' the wizard with the recording settings (PhaseNo 1).
    ''' </summary>
    Public Sub XPNext()
        Panel_XPHelp1.Hide()
        Panel_XPHelp2.Left = 0
        Panel_XPHelp2.Show()
        PhaseNo = 1
    End Sub

    ''' <summary>
    ''' The newer branch's hand-back: as XRNext, and the help, which has no other part, closes.
    ''' </summary>
    Public Sub QuitHelp()
        XRNext()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The steps of every panel stand side by side, as far apart as the first two Next buttons.
    ''' </summary>
    Private ReadOnly Property StepWidth As Integer
        Get
            Return Button_Next2.Left - Button_Next1.Left
        End Get
    End Property

    ''' <summary>
    ''' Next moves its panel one step on. The last step hands back to the wizard instead, or closes
    ''' the help when no wizard is open.
    ''' </summary>
    Private Sub Button_Next_Click(sender As System.Object, e As System.EventArgs) Handles Button_Next1.Click, Button_Next2.Click, Button_Next3.Click, Button_Next4.Click, Button_Next5.Click, Button_Next6.Click, _
            Button_Next7.Click, Button_Next8.Click, Button_Next9.Click, Button_Next10.Click, Button_Next11.Click, Button_XPNext1.Click, _
            Button_XPNext2.Click, Button_XPNext3.Click, Button_XPNext4.Click, Button_XPNext5.Click, Button_XPNext6.Click, Button_XPNext7.Click, _
            Button_XRNext1.Click, Button_XRNext2.Click, Button_XRNext3.Click, Button_XRNext4.Click, Button_XRNext5.Click, Button_XRNext6.Click, _
            Button_XRNext7.Click, Button_DefNext1.Click, Button_DefNext2.Click, Button_DefNext3.Click, Button_DefNext4.Click, Button_DefNext5.Click, _
            Button_DefNext6.Click, Button_DefNext7.Click, Button_DefNext8.Click
        If sender Is Button_Next11 Then
            If Volume_Setup.Visible Then QuitHelp() Else Me.Close()
        ElseIf sender Is Button_XPNext7 Then
            XPNext()
        ElseIf sender Is Button_XRNext7 Then
            XRNext()
        Else
            sender.Parent.Left -= StepWidth
        End If
    End Sub

    Private Sub Button_Back_Click(sender As System.Object, e As System.EventArgs) Handles Button_Back1.Click, Button_Back2.Click, Button_Back3.Click, Button_Back4.Click, Button_Back5.Click, Button_Back6.Click, _
            Button_Back7.Click, Button_Back8.Click, Button_Back9.Click, Button_Back10.Click, Button_BackB.Click, Button_XPBack1.Click, _
            Button_XPBack2.Click, Button_XPBack3.Click, Button_XPBack4.Click, Button_XPBack5.Click, Button_XRBack1.Click, Button_XRBack2.Click, _
            Button_XRBack3.Click, Button_XRBack4.Click, Button_XRBack5.Click, Button_DefBack1.Click, Button_DefBack2.Click, Button_DefBack3.Click, _
            Button_DefBack4.Click, Button_DefBack5.Click, Button_DefBack6.Click, Button_DefBack7.Click, Button_DefBack8.Click
        sender.Parent.Left += StepWidth
    End Sub

    Private Sub Button_GoStart_Click(sender As System.Object, e As System.EventArgs) Handles Button_XPGoStart.Click, Button_XRGoStart.Click
        sender.Parent.Left = 0
    End Sub
End Class
