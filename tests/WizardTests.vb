Imports System.IO
Imports SSMS_Setup
Imports ManagedWinapi.Audio.Mixer

''' <summary>
''' Each test opens Volume_Setup through OpenWizard and steps it with its buttons. Answers replies
''' to the questions it raises, in the given order.
''' </summary>
Public Class WizardTests

    ''' <summary>
    ''' From the plugs to the sound settings, the sound panel and its help, and on to the device
    ''' selection.
    ''' </summary>
    Private Shared Sub GoToDeviceSelection(ByVal Wizard As Volume_Setup)
        ' The first Continue leaves the plugs panel and the second starts the sound settings. The
        ' help form then appears after a delay, so it is waited for.
        Wizard.Button_Continue.PerformClick()
        Wizard.Button_Continue.PerformClick()
        Assert.True(UI.WaitFor(Function() Forms.RecordingHelp.Visible))
        ' The third Continue reaches the mixer list, where inputs are chosen.
        Wizard.Button_Continue.PerformClick()
        Assert.True(Wizard.ListBox_Mixers.Visible)
    End Sub

    ''' <summary>
    ''' Clicks a mixer and one of its lines, and selects the line.
    ''' </summary>
    Private Shared Sub SelectLine(ByVal Wizard As Volume_Setup, ByVal MixerNumber As Integer, ByVal LineNumber As Integer)
        ' Setting SelectedIndex does not raise Click, so Click is raised after each index to run
        ' the form's click handlers.
        Wizard.ListBox_Mixers.SelectedIndex = MixerNumber
        UI.Click(Wizard.ListBox_Mixers)
        Wizard.ListBox_DestLines.SelectedIndex = LineNumber
        UI.Click(Wizard.ListBox_DestLines)
        Wizard.Button_Select.PerformClick()
    End Sub

    ''' <summary>
    ''' Records for a moment with Button_Record.
    ''' </summary>
    Private Shared Sub Record(ByVal Wizard As Volume_Setup)
        ' The two clicks start and stop the recording. The 0.3 s between them lets sound be
        ' captured.
        Wizard.Button_Record.PerformClick()
        UI.WaitFor(Function() False, 0.3)
        Wizard.Button_Record.PerformClick()
    End Sub

    Private Shared Function Recording(ByVal Number As Integer) As String
        ' The paths use backslashes, as saverep itself ends in one.
        Return saverep & "machines\" & ComputerName & "\" & Number & ".wav"
    End Function

    ''' <summary>
    ''' A settings file of this system under Profiles, with a secondary input when Mix is set.
    ''' </summary>
    Private Shared Function MakeProfile(ByVal Folder As String, ByVal DeviceMic As String, ByVal Mix As String) As String
        ' The folder is created here because Reset deletes the whole data folder.
        Directory.CreateDirectory(Folder)
        Dim Profile As String = Path.Combine(Folder, "classroom.cfg")
        ' With an empty Mix, DeviceMix is written blank and no second-input keys follow. With a
        ' device named, the MixNo2/DLineNo2/SLineNo2 lines describe mixer 1, destination 0, source
        ' 2.
        File.WriteAllText(Profile, "[Volume]" & vbLf & "MixNo=0" & vbLf & "DLineNo=0" & vbLf & "SLineNo=M0" & vbLf &
                          "DeviceMic=" & DeviceMic & vbLf & "DeviceMix=" & Mix & vbLf & "InputVol=40000" & vbLf & "OutputVol=70" & vbLf &
                          "DeviceTotal=2" & vbLf & "IntercomType=2" & vbLf & "RecDevice=" & DeviceMic & vbLf & "RecSource=1" & vbLf &
                          If(Mix = "", "", "MixNo2=1" & vbLf & "DLineNo2=0" & vbLf & "SLineNo2=2" & vbLf & "Differential=2" & vbLf & "Recsource2=2" & vbLf))
        Return Profile
    End Function

    <Fact>
    Public Sub WizardOpensWithItsCaptionsAndAsksForASavedSettingsFile()
        UI.Run(Sub()
                   Program.Reset()
                   ' "No" declines the saved settings file, so the wizard starts from its first
                   ' phase.
                   Dim Asked As Answers = OpenWizard("No")
                   Dim Wizard As Volume_Setup = Forms.Volume_Setup
                   Assert.Equal("Audio setup - SelmeLio", Wizard.Text)
                   Assert.Equal(GetVolText(32), Wizard.Button_Continue.Text)
                   Assert.Equal(GetVolText(33), Wizard.Button_Fail.Text)
                   Assert.Equal("Video: SelmeLio", Wizard.LinkLabel_Video.Text)
                   ' Only the first question was asked, so opening raises nothing more.
                   Assert.Equal({GetVolText(119)}, Asked.Asked)
                   Assert.True(Wizard.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub WithNoInputDeviceTheWizardReportsTheProblemAndCloses()
        UI.Run(Sub()
                   Program.Reset()
                   ' The test expects this setting to leave no input device. Finally clears it so
                   ' that later tests see the devices again.
                   Environment.SetEnvironmentVariable("VCPRO_INPUT_DEVICES", ";")
                   Try
                       Dim Asked As Answers = OpenWizard("&OK")
                       Assert.True(UI.WaitFor(Function() Not Forms.Volume_Setup.Visible))
                       Assert.Equal({GetVolText(50)}, Asked.Asked)
                       ' Even when the wizard closes for lack of a device, WinInput=Yes is written
                       ' to the settings file.
                       Assert.Equal("Yes", New IniFile(Program.InFolder("MWA_vol.ini")).GetString("Volume", "WinInput", ""))
                   Finally
                       Environment.SetEnvironmentVariable("VCPRO_INPUT_DEVICES", Nothing)
                   End Try
               End Sub)
    End Sub

    <Theory>
    <InlineData(5)>
    <InlineData(6)>
    Public Sub SavedSettingsFileIsLoadedAndTested(ByVal Version As Integer)
        UI.Run(Sub()
                   Program.Reset()
                   ' Set after Reset, which always sets 6, so the 5 case takes effect.
                   WinVerNo = Version
                   Dim Devices As String() = AxVCProX.AxvcproWaveInDeviceX.DeviceNames()
                   ' The profile names the first two listed devices, so its device check can pass.
                   ' It lies under saverep\Profiles, the place the next test shows is required.
                   Dim Profile As String = MakeProfile(saverep & "Profiles", Devices(0), Devices(1))
                   ' The answers, in order: Yes to use a saved file, the profile path typed into
                   ' the file dialog, Yes to question 187, then OK to question 104.
                   Dim Asked As Answers = OpenWizard("Yes", Profile, "Yes", "&OK")
                   Dim Wizard As Volume_Setup = Forms.Volume_Setup
                   ' AllowClose is waited for before the checks, as the sign that loading has
                   ' ended.
                   Assert.True(UI.WaitFor(Function() AllowClose))
                   Assert.Equal({GetVolText(119), GetVolText(187), GetVolText(104)}, Asked.Asked)
                   Assert.True(UsingProfile)
                   Assert.Equal(3, PhaseNo)
                   Assert.Equal(40000, Wizard.TrackBar1.Value)
                   Assert.Equal(20000, Wizard.TrackBar_TestMix.Value)
                   ' InputVol=40000 reached destination 0 of mixer 0 (MixNo=0, DLineNo=0) on both
                   ' channels.
                   Assert.Equal({40000, 40000}, Mixer.OpenMixer(0).DestinationLines(0).VolumeControl.Values)
                   ' The second input's volume reached mixer 1, destination 0, source 2, matching
                   ' MixNo2=1, DLineNo2=0 and SLineNo2=2.
                   Assert.Equal({20000, 20000}, Mixer.OpenMixer(1).DestinationLines(0).SourceLines(2).VolumeControl.Values)
                   ' Version 5 checks RecSource=1 from the profile. Version 6 checks OutputVol=70
                   ' turned into the endpoint scalar 0.7.
                   If Version = 5 Then
                       Assert.Equal(1, Wizard.VolumeControl.RecSource)
                   Else
                       Assert.Equal(0.7F, EndpointVolume.AudioEndpointVolume.DefaultRender.MasterVolumeLevelScalar)
                   End If
                   Assert.True(File.Exists(Program.InFolder("MWA_vol.ini")))
                   Assert.True(Wizard.Button_Record.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsFileOutsideTheDataFolderOrForOtherDevicesIsRefused()
        UI.Run(Sub()
                   Program.Reset()
                   Dim Devices As String() = AxVCProX.AxvcproWaveInDeviceX.DeviceNames()
                   ' A profile valid in every other way, but outside saverep\Profiles, is refused
                   ' with question 132 and the wizard closes without writing settings.
                   Dim Elsewhere As String = MakeProfile(Path.Combine(Path.GetTempPath(), "tests", "other"), Devices(0), "")
                   Dim Asked As Answers = OpenWizard("Yes", Elsewhere, "&OK")
                   Assert.True(UI.WaitFor(Function() Not Forms.Volume_Setup.Visible))
                   Assert.Equal({GetVolText(119), GetVolText(132)}, Asked.Asked)
                   Assert.False(File.Exists(Program.InFolder("MWA_vol.ini")))
               End Sub)
        UI.Run(Sub()
                   Program.Reset()
                   Dim Devices As String() = AxVCProX.AxvcproWaveInDeviceX.DeviceNames()
                   ' A mix device not in the device list raises question 127. The wizard stays
                   ' open and the profile is not used.
                   Dim Asked As Answers = OpenWizard("Yes", MakeProfile(saverep & "Profiles", Devices(0), "Headset (USB)"), "&OK")
                   ' The wait is on the answers running out, not on visibility, because the wizard
                   ' stays open here.
                   Assert.True(UI.WaitFor(Function() Asked.Left = 0))
                   Assert.Equal({GetVolText(119), GetVolText(127)}, Asked.Asked)
                   Assert.False(File.Exists(Program.InFolder("MWA_vol.ini")))
                   Assert.False(UsingProfile)
                   Assert.True(Forms.Volume_Setup.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsFileWithoutMixDeviceIsNotCheckedForIt()
        UI.Run(Sub()
                   Program.Reset()
                   Dim Devices As String() = AxVCProX.AxvcproWaveInDeviceX.DeviceNames()
                   ' With DeviceMix blank, the profile is used with NoMix set, and the test-mix
                   ' track bar stays hidden.
                   Dim Asked As Answers = OpenWizard("Yes", MakeProfile(saverep & "Profiles", Devices(0), ""), "Yes", "&OK")
                   Assert.True(UI.WaitFor(Function() Asked.Left = 0))
                   Assert.True(UsingProfile)
                   Assert.True(NoMix)
                   Assert.False(Forms.Volume_Setup.TrackBar_TestMix.Visible)
               End Sub)
    End Sub

    <Theory>
    <InlineData(5)>
    <InlineData(6)>
    Public Sub ManualPathStepsThroughToFinishedSettings(ByVal Version As Integer)
        UI.Run(Sub()
                   Program.Reset()
                   WinVerNo = Version
                   Dim Asked As Answers = OpenWizard("No", "&OK")
                   Dim Wizard As Volume_Setup = Forms.Volume_Setup
                   Assert.True(Wizard.Panel_Inputs.Visible)
                   Wizard.Button_Continue.PerformClick()
                   Assert.False(Wizard.Panel_Inputs.Visible)
                   Assert.True(Wizard.Button_RunSound.Visible)
                   Wizard.Button_Continue.PerformClick()
                   Assert.True(UI.WaitFor(Function() Forms.RecordingHelp.Visible))
                   Wizard.Button_Continue.PerformClick()
                   Assert.True(Wizard.ListBox_Mixers.Visible)

                   ' Row 2 of the lines list is saved as SLineNo "1". Row 0 stands for the
                   ' destination itself ("M0") and later rows are source lines counted from 0, so
                   ' row 1 gives "0", as a later test checks.
                   SelectLine(Wizard, 0, 2)
                   Wizard.Button_Continue.PerformClick()
                   Assert.Equal(3, PhaseNo)
                   ' By phase 3 the sound panel opened earlier is closed.
                   Assert.False(Wizard.VolWindowIsOpen())
                   Assert.True(UI.WaitFor(Function() Wizard.Button_Record.Enabled))
                   Record(Wizard)
                   Wizard.Button_Continue.PerformClick()

                   Dim Settings As New IniFile(Program.InFolder("MWA_vol.ini"))
                   Assert.Equal(AxVCProX.AxvcproWaveInDeviceX.DeviceNames()(0), Settings.GetString("Volume", "DeviceMic", ""))
                   Assert.Equal("1", Settings.GetString("Volume", "SLineNo", ""))
                   Assert.Equal("2", Settings.GetString("Volume", "IntercomType", ""))
                   ' RecSource is written only under version 5.
                   Assert.Equal(If(Version = 5, "1", ""), Settings.GetString("Volume", "RecSource", ""))
                   Assert.Equal("", Settings.GetString("Volume", "DeviceMix", ""))
                   Assert.Equal("Yes", Forms.Start_Form.TextBox_VolSetup.Text)
                   Assert.False(Wizard.Visible)
                   ' The clips recorded during the test are gone once the setup finishes.
                   Assert.Empty(Directory.GetFiles(saverep & "machines\" & ComputerName))
               End Sub)
    End Sub

    <Theory>
    <InlineData(5)>
    <InlineData(6)>
    Public Sub SoundSettingsStartTheSoundPanelAndShowTheHelp(ByVal Version As Integer)
        UI.Run(Sub()
                   Program.Reset()
                   WinVerNo = Version
                   OpenWizard("No")
                   Dim Wizard As Volume_Setup = Forms.Volume_Setup
                   Wizard.Button_Continue.PerformClick()
                   Wizard.Button_RunSound.PerformClick()
                   Assert.True(UI.WaitFor(Function() Forms.RecordingHelp.Visible))
                   ' The window tracked as the sound panel belongs to the process the wizard
                   ' started.
                   Assert.Equal(Wizard.Process_Win7Record.Id, Wizard.VolWindow.Process.Id)
                   Assert.True(Wizard.Button_Skip.Visible)
                   ' The extra help panel shows only under version 5.
                   Assert.Equal(Version = 5, Forms.RecordingHelp.Panel_XPHelp1.Visible)
                   ' The panel is closed here so the wait below confirms the wizard sees it gone.
                   Wizard.VolWindow.SendClose()
                   Assert.True(UI.WaitFor(Function() Not Wizard.VolWindowIsOpen()))
               End Sub)
    End Sub

    <Fact>
    Public Sub DeviceSelectionKeepsAPrimaryAndASecondaryInput()
        UI.Run(Sub()
                   Program.Reset()
                   OpenWizard("No")
                   Dim Wizard As Volume_Setup = Forms.Volume_Setup
                   GoToDeviceSelection(Wizard)
                   ' The mixer list holds the device names in their listed order.
                   Assert.Equal(AxVCProX.AxvcproWaveInDeviceX.DeviceNames(), Wizard.ListBox_Mixers.Items.Cast(Of String)())

                   ' The volume is set before the click, so selecting row 1 (source 0) shows 1234
                   ' on the track bar.
                   Mixer.OpenMixer(1).DestinationLines(0).SourceLines(0).VolumeControl.Values = {1234, 1234}
                   Wizard.ListBox_Mixers.SelectedIndex = 1
                   UI.Click(Wizard.ListBox_Mixers)
                   Assert.Equal(4, Wizard.ListBox_DestLines.Items.Count)
                   Wizard.ListBox_DestLines.SelectedIndex = 1
                   UI.Click(Wizard.ListBox_DestLines)
                   Assert.Equal(1234, Wizard.TrackBar1.Value)
                   Wizard.Button_Select.PerformClick()
                   ' The first selection becomes the primary input: row 1 of mixer 1 gives SLineNo
                   ' "0" and MixNo 1, and the Fail caption changes.
                   Assert.Equal("0", SLineNo)
                   Assert.Equal(1, MixNo)
                   Assert.Equal(GetVolText(36), Wizard.Button_Fail.Text)

                   ' The second selection becomes the secondary input. Row 0 gives "M0", device 0
                   ' becomes DeviceMix, and Select is hidden once both inputs are chosen.
                   SelectLine(Wizard, 0, 0)
                   Assert.Equal("M0", SLineNo2)
                   Assert.True(UsingM2)
                   Assert.Equal(AxVCProX.AxvcproWaveInDeviceX.DeviceNames()(0), DeviceMix)
                   Assert.False(Wizard.Button_Select.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ContinueWithoutAPrimaryInputAsksForOne()
        UI.Run(Sub()
                   Program.Reset()
                   OpenWizard("No")
                   Dim Wizard As Volume_Setup = Forms.Volume_Setup
                   GoToDeviceSelection(Wizard)
                   ' The label is hidden first so that seeing it again proves Continue showed it.
                   Wizard.Label_DeviceToSelect.Hide()
                   Wizard.Button_Continue.PerformClick()
                   Assert.True(Wizard.Label_DeviceToSelect.Visible)
                   Assert.True(Wizard.ListBox_Mixers.Visible)
                   Assert.NotEqual(3, PhaseNo)
               End Sub)
    End Sub

    <Theory>
    <InlineData(5)>
    <InlineData(6)>
    Public Sub TestWithASecondaryInputChecksTheInputsAndGoesOnByHand(ByVal Version As Integer)
        UI.Run(Sub()
                   Program.Reset()
                   WinVerNo = Version
                   ' OK is answered three times, once for each notice the checks may raise.
                   Dim Asked As Answers = OpenWizard("No", "&OK", "&OK", "&OK")
                   Dim Wizard As Volume_Setup = Forms.Volume_Setup
                   GoToDeviceSelection(Wizard)
                   SelectLine(Wizard, 0, 1)
                   SelectLine(Wizard, 1, 3)
                   Wizard.Button_Continue.PerformClick()
                   Assert.True(Wizard.Panel_Analysis.Visible)
                   ' Each round waits, up to 20 s, until a check is idle with recording enabled,
                   ' then clicks Record for the next check, until CheckNo reaches 4. Continue
                   ' stays disabled throughout.
                   While CheckNo < 4
                       Assert.True(UI.WaitFor(Function() CheckNo >= 4 OrElse Wizard.VCXWaveIn1.Active AndAlso Wizard.Button_Record.Enabled AndAlso Not Wizard.Timer_CheckInputs.Enabled, 20))
                       Assert.False(Wizard.Button_Continue.Enabled)
                       If CheckNo < 4 Then Wizard.Button_Record.PerformClick()
                   End While
                   ' Under version 6 the inputs are marked independent and IntercomType becomes 5;
                   ' under 5 it stays 0.
                   Assert.Equal(Version > 5, Wizard.CheckBox_Independent.Checked)
                   Assert.Equal(Version > 5, Independent)
                   Assert.Equal(If(Version > 5, 5, 0), IntercomType)
                   Record(Wizard)
                   Assert.True(Wizard.Button_Continue.Enabled)
                   Wizard.Button_Continue.PerformClick()
                   Assert.False(Wizard.Visible)
                   ' The secondary input chosen on mixer 1 is saved as DeviceMix.
                   Assert.Equal(AxVCProX.AxvcproWaveInDeviceX.DeviceNames()(1), New IniFile(Program.InFolder("MWA_vol.ini")).GetString("Volume", "DeviceMix", ""))
               End Sub)
    End Sub

    <Fact>
    Public Sub TestWithoutASecondaryInputRecordsANewClipEachTimeAndPlaysTheLast()
        UI.Run(Sub()
                   Program.Reset()
                   OpenWizard("No", "&OK")
                   Dim Wizard As Volume_Setup = Forms.Volume_Setup
                   GoToDeviceSelection(Wizard)
                   SelectLine(Wizard, 0, 1)
                   Wizard.Button_Continue.PerformClick()
                   Assert.True(UI.WaitFor(Function() Wizard.Button_Record.Enabled))
                   Assert.False(Wizard.Button_Continue.Enabled)

                   ' The next clip is numbered one past Temp.
                   Dim First As Integer = Temp + 1
                   Wizard.Button_Record.PerformClick()
                   Assert.False(Wizard.Button_Continue.Enabled)
                   UI.WaitFor(Function() False, 0.5)
                   Wizard.Button_Record.PerformClick()
                   Assert.True(Wizard.Button_Continue.Enabled)
                   ' A standard PCM WAV header is 44 bytes, so a longer file holds recorded sound.
                   Assert.True(New FileInfo(Recording(First)).Length > 44)
                   ' An empty file is planted one number below. After the next recording only the
                   ' previous clip (First) is removed, while First-1 stays and First+1 is new.
                   File.WriteAllText(Recording(First - 1), "")
                   Record(Wizard)
                   Assert.False(File.Exists(Recording(First)))
                   Assert.True(File.Exists(Recording(First - 1)))
                   Assert.True(File.Exists(Recording(First + 1)))

                   Wizard.Button_Play.PerformClick()
                   ' Playback runs on a background worker, which is already busy when the click
                   ' returns.
                   Assert.True(Wizard.BackgroundWorker_PlayRecord.IsBusy)
                   Assert.True(UI.WaitFor(Function() Not Wizard.BackgroundWorker_PlayRecord.IsBusy))
               End Sub)
    End Sub

    <Fact>
    Public Sub FailWithItsFirstCaptionEndsWithTheFallbackSettings()
        UI.Run(Sub()
                   Program.Reset()
                   ' Text 101 is given as the caption of a button to click, in the order the Fail
                   ' questions come.
                   Dim Asked As Answers = OpenWizard("No", GetVolText(101), "&OK", "&OK")
                   Dim Wizard As Volume_Setup = Forms.Volume_Setup
                   GoToDeviceSelection(Wizard)
                   ' The first Fail leaves the wizard open and writes no settings.
                   Wizard.Button_Fail.PerformClick()
                   Assert.True(Wizard.Visible)
                   Assert.False(File.Exists(Program.InFolder("MWA_vol.ini")))

                   Wizard.Button_Fail.PerformClick()
                   Assert.False(Wizard.Visible)
                   ' Each Fail click raised question 29, and question 19 followed the second.
                   Assert.Equal({GetVolText(119), GetVolText(29), GetVolText(29), GetVolText(19)}, Asked.Asked)
                   Dim Settings As New IniFile(Program.InFolder("MWA_vol.ini"))
                   Assert.Equal("2", Settings.GetString("Volume", "IntercomType", ""))
                   ' The fallback settings give input volume 0 and Windows input.
                   Assert.Equal("0", Settings.GetString("Volume", "InputVol", ""))
                   Assert.Equal("Yes", Settings.GetString("Volume", "WinInput", ""))
                   Assert.Equal("Yes", Forms.Start_Form.TextBox_VolSetup.Text)
                   Assert.True(UI.WaitFor(Function() Not Wizard.VolWindowIsOpen()))
               End Sub)
    End Sub

    <Fact>
    Public Sub FailWithAnotherCaptionGoesOnToTheTestWithoutASecondaryInput()
        UI.Run(Sub()
                   Program.Reset()
                   OpenWizard("No", "&OK")
                   Dim Wizard As Volume_Setup = Forms.Volume_Setup
                   GoToDeviceSelection(Wizard)
                   SelectLine(Wizard, 0, 1)
                   ' Failing after a line was chosen sets NoMix, moves to phase 3 and writes
                   ' InputVol 35000.
                   Wizard.Button_Fail.PerformClick()
                   Assert.True(NoMix)
                   Assert.Equal(3, PhaseNo)
                   Assert.Equal("35000", New IniFile(Program.InFolder("MWA_vol.ini")).GetString("Volume", "InputVol", ""))
                   Assert.True(UI.WaitFor(Function() Wizard.Button_Record.Enabled))
               End Sub)
    End Sub

    <Fact>
    Public Sub QuitDropsThePartialSettingsWhenAskedAndMarksTheSetupUndone()
        UI.Run(Sub()
                   Program.Reset()
                   ' The first Quit is answered No and the second Yes.
                   Dim Asked As Answers = OpenWizard("No", "No", "Yes")
                   Dim Wizard As Volume_Setup = Forms.Volume_Setup
                   ' A partial settings file and a "Yes" status are planted so that the Yes answer
                   ' can be seen to undo them.
                   File.WriteAllText(Program.InFolder("MWA_vol.ini"), "[Volume]" & vbLf & "InputVol=35000")
                   Forms.Start_Form.TextBox_VolSetup.Text = "Yes"
                   Wizard.Button_Quit.PerformClick()
                   ' One answer left means the first Quit question was answered and nothing more
                   ' was asked.
                   Assert.True(UI.WaitFor(Function() Asked.Left = 1))
                   Assert.True(Wizard.Visible)
                   Assert.True(File.Exists(Program.InFolder("MWA_vol.ini")))

                   Wizard.Button_Quit.PerformClick()
                   Assert.True(UI.WaitFor(Function() Not Wizard.Visible))
                   Assert.Equal({GetVolText(119), GetVolText(30), GetVolText(30)}, Asked.Asked)
                   Assert.False(File.Exists(Program.InFolder("MWA_vol.ini")))
                   Assert.Equal("No", Forms.Start_Form.TextBox_VolSetup.Text)
                   Assert.Equal("No", Forms.Start_Form.TextBox_Setup.Text)
               End Sub)
        UI.Run(Sub()
                   Program.Reset()
                   Dim Asked As Answers = OpenWizard("No")
                   ' No answers are left, yet only the first question is recorded, so Quit at this
                   ' stage closes without asking.
                   Forms.Volume_Setup.Button_Quit.PerformClick()
                   Assert.True(UI.WaitFor(Function() Not Forms.Volume_Setup.Visible))
                   Assert.Equal({GetVolText(119)}, Asked.Asked)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExamplesAreShownAndStepped()
        UI.Run(Sub()
                   Program.Reset()
                   Dim Asked As Answers = OpenWizard("No")
                   Dim Wizard As Volume_Setup = Forms.Volume_Setup
                   GoToDeviceSelection(Wizard)
                   Wizard.Button_Examples.PerformClick()
                   Dim Shown As Examples = Forms.Examples
                   Assert.True(Shown.Visible)
                   Assert.Equal(GetVolText(49), Shown.Text)
                   Assert.Equal(GetVolText(93), Shown.Label_Description.Text)
                   ' Four Next clicks step from page 1 to page 5, where Next is hidden.
                   For Page As Integer = 2 To 5
                       Shown.Button_Next.PerformClick()
                   Next
                   Assert.False(Shown.Button_Next.Visible)
                   Assert.Equal(GetVolText(92), Shown.Label_Description.Text)
                   Shown.Button_Previous.PerformClick()
                   Assert.True(Shown.Button_Next.Visible)
                   ' Each Previous step shows the description of the page before it.
                   Assert.Equal(GetVolText(91), Shown.Label_Description.Text)
                   Shown.Button_Previous.PerformClick()
                   Assert.Equal(GetVolText(90), Shown.Label_Description.Text)
                   ' Button_Examples hides the open examples window, and a further click opens it
                   ' again.
                   Wizard.Button_Examples.PerformClick()
                   Assert.False(Shown.Visible)
                   Wizard.Button_Examples.PerformClick()
                   Forms.Examples.Button_Close.PerformClick()
                   Assert.False(Forms.Examples.Visible)
                   ' Browsing the examples raised no questions.
                   Assert.Equal({GetVolText(119)}, Asked.Asked)
               End Sub)
    End Sub

End Class
