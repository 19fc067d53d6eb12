Imports System.IO
Imports SSMS_Setup

Public Class HelpTests

    ''' <summary>
    ''' Opens the audio setup from the main window and its sound settings, which show the help.
    ''' </summary>
    Private Shared Function OpenHelp() As Volume_Setup
        OpenWizard("No")
        Dim Wizard As Volume_Setup = Forms.Volume_Setup
        Wizard.Button_Continue.PerformClick()
        Wizard.Button_RunSound.PerformClick()
        Assert.True(UI.WaitFor(Function() Forms.RecordingHelp.Visible))
        Return Wizard
    End Function

    Private Shared Function Find(ByVal Name As String) As Button
        Return DirectCast(Forms.RecordingHelp.Controls.Find(Name, True)(0), Button)
    End Function

    ''' <summary>
    ''' Clicks a button as the mouse does: it takes the focus, then is clicked.
    ''' </summary>
    Private Shared Sub Click(ByVal Name As String)
        Find(Name).Focus()
        Find(Name).PerformClick()
    End Sub

    ''' <summary>
    ''' The step of a panel shown is the one whose Next button stands where the first step's does,
    ''' within a tenth of a step (the steps are drawn a pixel or so apart from an even spacing).
    ''' </summary>
    Private Shared Sub AssertShown(ByVal Shown As String, ByVal First As String)
        Dim Tenth As Integer = (Find("Button_Next2").Left - Find("Button_Next1").Left) \ 10
        Assert.InRange(Find(Shown).Left + Find(Shown).Parent.Left, Find(First).Left - Tenth, Find(First).Left + Tenth)
    End Sub

    <Theory>
    <InlineData(5)>
    <InlineData(6)>
    Public Sub HelpStepsOnAndBackAndItsLastStepHandsBackToTheWizard(ByVal Version As Integer)
        UI.Run(Sub()
                   Program.Reset()
                   WinVerNo = Version
                   Dim Wizard As Volume_Setup = OpenHelp()
                   Dim Help As RecordingHelp = Forms.RecordingHelp
                   If Version = 5 Then
                       Assert.Equal(GetVolText(68), Help.Label_XP1.Text)
                       Click("Button_XPNext1")
                       Click("Button_XPNext2")
                       AssertShown("Button_XPNext3", "Button_XPNext1")
                       Click("Button_XPBack2")
                       AssertShown("Button_XPNext2", "Button_XPNext1")
                       Click("Button_XPGoStart")
                       Assert.Equal(0, Help.Panel_XPHelp1.Left)
                       Click("Button_XPNext7")
                       Assert.True(Help.Panel_XPHelp2.Visible)
                       Assert.Equal(1, PhaseNo)
                       Click("Button_XRNext1")
                       AssertShown("Button_XRNext2", "Button_XRNext1")
                       Click("Button_XRNext7")
                       Assert.False(Wizard.Button_Skip.Visible)
                   Else
                       Assert.Equal(GetVolText(57), Help.Label1.Text)
                       Assert.Equal(GetVolText(32), Help.Label_Next11.Text)
                       For Number As Integer = 1 To 10
                           Click("Button_Next" & Number)
                       Next
                       AssertShown("Button_Next11", "Button_Next1")
                       Click("Button_Back10")
                       AssertShown("Button_Next10", "Button_Next1")
                       Click("Button_Next11")
                       Assert.False(Help.Visible)
                   End If
                   Assert.False(Wizard.Button_Skip.Visible)
                   Assert.True(Wizard.ListBox_Mixers.Visible)
                   Assert.Equal(New Point(ScaleUp(500, False), ScaleUp(400, True)), Wizard.VolWindow.Location)
               End Sub)
    End Sub

    <Theory>
    <InlineData(5)>
    <InlineData(6)>
    Public Sub SkipSkipsTheHelpAndBringsItBack(ByVal Version As Integer)
        UI.Run(Sub()
                   Program.Reset()
                   WinVerNo = Version
                   Dim Wizard As Volume_Setup = OpenHelp()
                   Dim Help As RecordingHelp = Forms.RecordingHelp
                   Wizard.Button_Skip.PerformClick()
                   If Version = 5 Then
                       Assert.True(Help.Panel_XPHelp2.Visible)
                       Assert.Equal(1, PhaseNo)
                       Assert.Equal("Explanations", Wizard.Button_Skip.Text)
                       Wizard.Button_Skip.PerformClick()
                       Assert.Equal(GetVolText(45), Wizard.Button_Skip.Text)
                       Assert.Equal(FormWindowState.Normal, Help.WindowState)
                       Wizard.Button_Skip.PerformClick()
                   Else
                       Assert.False(Help.Visible)
                   End If
                   Assert.True(Wizard.ListBox_Mixers.Visible)
                   Assert.False(Wizard.Button_Skip.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpKeepsToTheBottomLeftOfTheScreen()
        UI.Run(Sub()
                   Program.Reset()
                   OpenHelp()
                   Dim Help As RecordingHelp = Forms.RecordingHelp
                   Help.Location = New Point(200, 100)
                   Assert.True(UI.WaitFor(Function() Help.Left = 0))
                   Assert.Equal(ScaleUp(324, True), Help.Height)
                   Assert.Equal(Screen.PrimaryScreen.Bounds.Height - Help.Height, Help.Top)
               End Sub)
    End Sub

    <Fact>
    Public Sub FirstUseGoesFromTheCompleteAudioSetupToTheCompanionProgram()
        UI.Run(Sub()
                   Program.Reset()
                   Forms.Start_Form.Show()
                   File.WriteAllText(Program.InFolder("MWA_vol.ini"), "[Volume]" & vbLf & "IntercomType=2")
                   Forms.Start_Form.IsSetupComplete()
                   Dim DefenderHelp As RecordingHelp = Forms.RecordingHelp
                   Assert.True(DefenderHelp.Visible)
                   Assert.True(DefenderHelp.Panel_DefHelp.Visible)
                   Assert.Equal(GetVolText(94), DefenderHelp.Label_DefClose.Text)
                   Click("Button_DefNext1")
                   AssertShown("Button_DefNext2", "Button_DefNext1")
                   Click("Button_DefBack1")
                   Assert.Equal(0, DefenderHelp.Panel_DefHelp.Left)

                   Click("Button_DefClose")
                   Assert.True(UI.WaitFor(Function() Forms.RecordingHelp.Visible AndAlso Forms.RecordingHelp.Panel_Unblock.Visible))
                   Dim Firewall As RecordingHelp = Forms.RecordingHelp
                   Assert.True(Firewall.AppsNotRun)
                   Assert.True(Firewall.HorizontalScroll.Visible)
                   Firewall.Close()
                   Assert.True(UI.WaitFor(Function() Not Firewall.Visible))
                   Assert.Equal("Yes", New IniFile(Program.InFolder("SSMS.ini")).GetString("Settings", "RunOnce", ""))
                   Assert.Equal(Program.InFolder("syswimap.exe"), Firewall.Process_syswimap.StartInfo.FileName.Replace("\", "/"))
                   Assert.False(Firewall.Process_syswimap.HasExited)
                   Assert.Equal("Yes", Forms.Start_Form.TextBox_VolSetup.Text)
                   Assert.Equal("Yes", Forms.Start_Form.TextBox_Setup.Text)
                   Assert.Empty(Application.OpenForms.OfType(Of RecordingHelp)())
               End Sub)
    End Sub

    <Fact>
    Public Sub FirewallPanelRunsTheCompanionProgramUnlessItsButtonReadsClose()
        UI.Run(Sub()
                   Program.Reset()
                   Dim Help As RecordingHelp = Forms.RecordingHelp
                   Help.AppsNotRun = True
                   Help.Panel_Unblock.Show()
                   Help.Show()
                   Help.Button_RunApp.Text = GetText(46)
                   Help.Button_RunApp.PerformClick()
                   Assert.True(UI.WaitFor(Function() Not Help.Visible))
                   Assert.Equal("Yes", New IniFile(Program.InFolder("SSMS.ini")).GetString("Settings", "RunOnce", ""))
                   Assert.Throws(Of InvalidOperationException)(Function() Help.Process_syswimap.Id)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpClosesWithoutHandingBackUnlessTheFirstUseAwaitsIt()
        UI.Run(Sub()
                   Program.Reset()
                   Dim Help As RecordingHelp = Forms.RecordingHelp
                   Help.SetDefLabels()
                   Help.Panel_DefHelp.Show()
                   Help.Show()
                   Help.Close()
                   Assert.False(Forms.Start_Form.RunTheApps)
                   Assert.False(Forms.Start_Form.Timer_UVNCSetup.Enabled)

                   Help = Forms.RecordingHelp
                   Help.AppsNotRun = True
                   Help.Show()
                   ShutDown = True
                   Try
                       Help.Close()
                   Finally
                       ShutDown = False
                   End Try
                   Assert.False(Help.Visible)
                   Assert.False(File.Exists(Program.InFolder("SSMS.ini")))

                   File.WriteAllText(Program.InFolder("SSMS.ini"), "[Settings]" & vbLf & "RunOnce=Yes")
                   File.WriteAllText(Program.InFolder("MWA_vol.ini"), "[Volume]" & vbLf & "IntercomType=2")
                   Forms.Start_Form.Show()
                   Assert.False(Forms.RecordingHelp.Visible)
                   Help = Forms.RecordingHelp
                   Forms.Start_Form.AntiSpyShown = True
                   Help.Panel_DefHelp.Show()
                   Help.Show()
                   Help.Close()
                   Assert.False(Forms.Start_Form.RunTheApps)
               End Sub)
    End Sub

End Class
