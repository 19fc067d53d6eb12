Imports System.Runtime.InteropServices.Marshal
Imports ManagedWinapi.Audio.Mixer
Imports NAudio.Wave
Partial Public Class Volume_Setup
    Inherits Form

    ''' <summary>
    ''' The window of the system's sound panel, once Timer_VolWindow has found it.
    ''' </summary>
    Public VolWindow As ManagedWinapi.Windows.SystemWindow

    ''' <summary>
    ''' The lines listed in ListBox_DestLines: X is the destination line, Y the source line, or -1
    ''' for the destination line itself.
    ''' </summary>
    Private ReadOnly LineCodes As New List(Of Point)

    Private Sub Volume_Setup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PhaseNo = 0
        CheckNo = 0
        Started = 0
        AllowClose = False
        UsingProfile = False
        UsingM2 = False
        Tested = False
        Independent = False
        IntercomType = 0
        SLineNo = Nothing
        SLineNo2 = Nothing
        DeviceMix = Nothing
        For i As Integer = 0 To Mixer.MixerCount - 1
            ListBox_Mixers.Items.Add(Mixer.OpenMixer(i).Name)
        Next
        SetButtons()
    End Sub

    ''' <summary>
    ''' Steps the wizard on: from the plugs to the sound settings, from there, once the sound panel
    ''' is open, to the device selection (as the help's last step does), from a selected device to
    ''' the test, and from the test (PhaseNo 3) to the end.
    ''' </summary>
    Private Sub Button_Continue_Click(sender As Object, e As EventArgs) Handles Button_Continue.Click
        If PhaseNo = 3 Then
            FinishSetup()
        ElseIf ListBox_Mixers.Visible Then
            If SLineNo = Nothing Then
                Label_DeviceToSelect.Show()
                Return
            End If
            NoMix = (SLineNo2 = Nothing)
            If WinVerNo > 5 Then NewStuff() Else VolumeControl2 = CType(VolumeControl.GetOcx(), VCProX.IvcproVolumeControl2X)
            ResetMic()
            PrepareTest()
        ElseIf Panel_Inputs.Visible Then
            Panel_Inputs.Hide()
            Label_Instructions.Hide()
            Label_Instructions2.Show()
            Button_RunSound.Show()
        ElseIf Not VolWindowIsOpen() Then
            Button_RunSound_Click(sender, e)
        ElseIf WinVerNo > 5 Then
            RecordingHelp.QuitHelp()
        Else
            RecordingHelp.XRNext()
        End If
    End Sub

    'User has failed after as many tries as possible
    Private Sub Button_Fail_Click(sender As Object, e As EventArgs) Handles Button_Fail.Click
        Dim Response As String

        Dim IniF As New IniFile(Application.StartupPath & "\MWA_vol.ini")

        ' SetButtons gives the button text 33. While it keeps that text, a press offers redo or
        ' quit. Any other text drops the mix input (NoMix) and continues with default levels.
        If Button_Fail.Text = GetVolText(33) Then
            Response = ShowRequest(GetVolText(29), "&OK", GetVolText(101), "", False, 2) ''Would you like to redo the automated setup or quit the installation?; Redo setup; Quit installation
            ' Only the first choice writes the fallback settings and ends the wizard. Any other
            ' answer leaves the form open.
            If Response = "&OK" Then
                IntercomType = 2
                IniF.WriteString("Volume", "InputVol", "35000")
                IniF.WriteString("Volume", "OutputVol", "50")
                ' This stores the number of input devices present at the time of saving.
                IniF.WriteString("Volume", "DeviceTotal", CStr(GetInputDeviceTotal()))
                IniF.WriteString("Volume", "IntercomType", CStr(IntercomType))
                'save win input setting for vol setup
                IniF.WriteString("Volume", "WinInput", "Yes")
                IniF.WriteString("Volume", "InputVol", "0")
                Start_Form.IsSetupComplete()
                ShowRequest(GetVolText(19), "&OK", "", "", False, 2) ''Shutting down OCX to prevent memory leakage.
                VolWindow.SendClose()
                ' AllowClose is raised before each Close in this class except in
                ' Button_Quit_Click, which calls Close without it.
                AllowClose = True
                Me.Close()
                Return
            End If
        Else
            NoMix = True
            IntercomType = 2
            IniF.WriteString("Volume", "InputVol", "35000")
            IniF.WriteString("Volume", "OutputVol", "50")
            IniF.WriteString("Volume", "DeviceTotal", CStr(GetInputDeviceTotal()))
            IniF.WriteString("Volume", "IntercomType", CStr(IntercomType))
            Button_Continue_Click(sender, e)
        End If

    End Sub

    Private Sub Button_Examples_Click(sender As Object, e As EventArgs) Handles Button_Examples.Click
        ' As the owner, this form keeps Examples in front of it and minimizes it along with
        ' itself.
        Examples.Owner = Me
        If Examples.Visible = False Then
            Examples.Text = GetVolText(49) ''Examples
            ' The example images are in English, so every other language gets a notice first.
            If DefaultLanguage <> "ENGLISH" Then
                ShowRequest(GetVolText(125), "&OK", "", "", False, 2) ''Example images for English; OK; 
            End If
            Examples.Show()
        Else
            Examples.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Both the Windows input and output are marked as fallbacks before closing, so the settings
    ''' file records that automatic detection failed.
    ''' </summary>
    Private Sub InstallationProblem()
        Dim IniF As New IniFile(Application.StartupPath & "\MWA_vol.ini")

        'save win input and win output setting for vol setup
        IniF.WriteString("Volume", "WinInput", "Yes")
        IniF.WriteString("Volume", "WinOutput", "Yes")

        ShowRequest(GetVolText(50), "&OK", "", "", False, 2) ''Sorry, but the required inputs are not available for automatic detection during the audio setup. Please rerun the audio setup wizard

        AllowClose = True
        Me.Close()

    End Sub

    Private Sub Button_Quit_Click(sender As Object, e As EventArgs) Handles Button_Quit.Click
        Me.Close()
    End Sub

    Private Sub AbortInstall()
        Dim Response As String
        ' The user is asked to confirm only when a partial settings file exists. Confirming
        ' deletes it and marks both setup fields "No". Without the file, the wizard closes at
        ' once.
        If System.IO.File.Exists(Application.StartupPath & "\MWA_vol.ini") Then
            Response = ShowRequest(GetVolText(30), GetVolText(99), GetVolText(100), "", False, 2) ''Do you wish to quit audio setup and complete it later?; Yes; No
            If Response = GetVolText(99) Then
                IO.File.Delete(Application.StartupPath & "\MWA_vol.ini") 'erase partial setup
                Start_Form.TextBox_VolSetup.Text = GetVolText(100) 'No

                Start_Form.TextBox_Setup.Text = GetVolText(100) 'No
                AllowClose = True
                Me.Close()
            End If
        Else
            AllowClose = True
            Me.Close()
        End If

    End Sub

    Private Sub UseProfile()
        Dim DeviceTotal As Integer
        Dim Name As String = ""
        Dim OpenFileDialog As OpenFileDialog = Me.OpenFileDialog_Profiles
        OpenFileDialog.FileName = "*.cfg"
        OpenFileDialog.Filter = GetVolText(117)
        OpenFileDialog.Title = GetVolText(118)
        OpenFileDialog.InitialDirectory = saverep & "Profiles"
        Dim BadDevice As Boolean
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            Name = OpenFileDialog.FileName
            ' The match is on the whole path and is case-sensitive. A rejected file closes the
            ' wizard, while a device mismatch below returns with the wizard still open.
            If InStr(Name, "SSMS") <= 0 Then
                ShowRequest(GetVolText(132), "&OK", "", "", False, 0) '' The selected file is not a settings file
                AllowClose = True
                Me.Close()
                Return
            End If

            ' The read-only attribute is cleared first because deleting a read-only file fails.
            If System.IO.File.Exists(Application.StartupPath & "\MWA_vol.ini") Then
                System.IO.File.SetAttributes(Application.StartupPath & "\MWA_vol.ini", System.IO.FileAttributes.Normal)
                System.IO.File.Delete(Application.StartupPath & "\MWA_vol.ini")
            End If

            System.IO.File.Copy(Name, Application.StartupPath & "\MWA_vol.ini", True)

            Dim IniF As New IniFile(Application.StartupPath & "\MWA_vol.ini")
            DeviceTotal = CInt(IniF.GetString("Volume", "DeviceTotal", Nothing))

            ' On version 5 only device 0 is compared with the saved RecDevice. Other versions
            ' accept the saved names at any position in the input list.
            If WinVerNo = 5 Then
                If VCXWaveIn1.GetDeviceName(0) <> IniF.GetString("Volume", "RecDevice", Nothing) Then
                    BadDevice = True
                End If
            Else
                DeviceMic = IniF.GetString("Volume", "DeviceMic", Nothing)
                DeviceMix = IniF.GetString("Volume", "DeviceMix", Nothing)
                If InputIDFromName(DeviceMic) = -1 Then
                    BadDevice = True
                End If
                ' In Visual Basic an empty string compares equal to Nothing, so a missing or empty
                ' DeviceMix means no secondary input, and it is not checked.
                If DeviceMix <> Nothing And InputIDFromName(DeviceMix) = -1 Then
                    BadDevice = True
                End If
            End If
            ' The copied profile is deleted again so that an unusable configuration is not left as
            ' the active settings file.
            If BadDevice Then
                AllowClose = True
                ShowRequest(GetVolText(127), "&OK", "", "", False, 0) 'The selected settings file was created for another system
                System.IO.File.Delete(Application.StartupPath & "\MWA_vol.ini")
                UsingProfile = False
                Return
            End If

            UsingProfile = True
            Dim Response As String = ShowRequest(GetVolText(187), GetVolText(99), GetVolText(100), "", False, 0) 'this setup process should let you test the setup and verify that it is correct.  Whether you choose to use this setup or run the setup process manually will only affect how well your setup screen meets your need. Do you wish to continue using your file's configuration?   ; 
            If Response = GetVolText(100) Then
                AllowClose = True
                Me.Close()
                Return
            End If
            ' From here on, the layout switches to the microphone test. PhaseNo 3 and UsingProfile
            ' mark the wizard as being in the profile test phase.
            MicSetup = True
            If WinVerNo = 5 Then
                dmm_SetVolume(10, CInt(IniF.GetString("Volume", "OutputVol", Nothing)))
                Mic_Input = CInt(IniF.GetString("Volume", "RecSource", Nothing))
            End If
            Label_RecordingInstructions.Hide()
            Button_Quit.Hide()
            Label_Instructions.Hide()
            TrackBar_TestMix.Show()
            Label_TestMix.Show()
            TrackBar_Test.Enabled = True
            TrackBar_Test.Show()
            Label_Test_Instruction.Text = GetVolText(25) 'Say "SelmeLio"
            Label_Test_Instruction.Show()
            TrackBar1.Enabled = True
            TrackBar1.Show()
            CheckBox_Test.Hide()
            Label_Primary.Text = GetVolText(26) 'Microphone test
            Label_RecordingInstructions.Text = GetVolText(112) 'Turn on the microphone
            Label_Primary.Show()
            Label_RecordingInstructions.Show()
            Panel_Inputs.Hide()
            Button_Continue.Top = ScaleUp(420, True)
            Button_RunSound.Text = GetVolText(122) 'Start Test
            Button_RunSound.BringToFront()
            Button_RunSound.Show()
            Button_Continue.Show()
            LightOff.Show()
            Me.Refresh()
            UsingProfile = True
            PhaseNo = 3
            If WinVerNo > 5 Then
                NewStuff()
            Else
                VolumeControl2 = CType(VolumeControl.GetOcx(), VCProX.IvcproVolumeControl2X)
                TrackBar_Test.Maximum = 100
                TrackBar_Test.TickFrequency = 10
                Label_Primary.Text = GetVolText(14) 'Speaker Test
                Label_Instructions.Hide()

                'To connect to dmm object during registration of volume ocx
                Dim LicKey As String
                LicKey = "YOUR-VOLUME-OCX-LICENSE-KEY"
                dmm_RegVolume(LicKey)

                dmm_SetMute(10, False) 'Microphone
                dmm_SetMute(11, False) 'line In
                dmm_SetVolume(11, 100)    'Line Input
                dmm_SetMute(15, False)
                dmm_SetVolume(15, 100)
            End If
            SLineNo = IniF.GetString("Volume", "SLineNo", Nothing)
            If InStr(SLineNo, "M") > 0 Then
                MLineNo = CByte(SLineNo.Substring(1, SLineNo.Length - 1))
                SLineNo = CStr(120)
            End If
            DLineNo = CByte(IniF.GetString("Volume", "DLineNo", Nothing))
            MixNo = CByte(IniF.GetString("Volume", "MixNo", Nothing))
            ' ResetMic reads MixNo, DLineNo, SLineNo and MLineNo, so it must come after they are
            ' loaded. On the older branch it also needs VolumeControl2, which is assigned above,
            ' and Mic_Input.
            ResetMic()
            If WinVerNo = 5 Then
                Mic_Input = CInt(IniF.GetString("Volume", "Recsource", Nothing))
                If IniF.GetString("Volume", "Recsource2", Nothing) <> Nothing Then
                    NoMix = False
                Else
                    NoMix = True
                End If
            Else
                If IniF.GetString("Volume", "DeviceMix", Nothing) <> Nothing Then
                    NoMix = False
                Else
                    NoMix = True
                End If
            End If
            ' The secondary line values are read only when a mix input exists. SetMix must follow
            ' these reads because it opens mix2 from MixNo2.
            If NoMix = False Then
                Differential = CDbl(IniF.GetString("Volume", "Differential", Nothing))
                DeviceMix = IniF.GetString("Volume", "DeviceMix", Nothing)
                SLineNo2 = IniF.GetString("Volume", "SLineNo2", Nothing)
                If InStr(SLineNo2, "M") > 0 Then
                    ' Unlike the primary line, SLineNo2 keeps its "M" prefix. SetMix decides from
                    ' UsingM2, not from a 120 marker.
                    MLineNo2 = CByte(SLineNo2.Substring(1, SLineNo2.Length - 1))
                    UsingM2 = True
                End If
                DLineNo2 = CByte(IniF.GetString("Volume", "DLineNo2", Nothing))
                MixNo2 = CByte(IniF.GetString("Volume", "MixNo2", Nothing))
                SetMix()
            End If
            PrepareTest()
        End If

    End Sub

    Private Sub SetButtons()
        If DefaultLanguage = "FRANÇAIS" Then
            Me.Text = GetVolText(31) & " - SyriRex"
        Else
            Me.Text = GetVolText(31) & " - SelmeLio"
        End If
        Button_Continue.Text = GetVolText(32) ''Everything is correct, Continue.
        Button_Fail.Text = GetVolText(33) ''My indicators sometimes do not move.
        Button_Play.Text = GetVolText(34) ''Play
        Button_Quit.Text = GetVolText(35) ''Quit
        Button_Record.Text = GetVolText(97) ''Record
        Button_Select.Text = GetVolText(9) ''Found it! Go on
        CheckBox_Test.Text = GetVolText(37) ''Mute
        CheckBox1.Text = GetVolText(37) ''Mute
        Label_DeviceToSelect.Text = GetVolText(38) ''Select the best listed device for your System.'
        Label_DualInput.Text = GetVolText(39) ''Enable Dual Input setup
        Label_Earphones.Text = GetVolText(40) ''Earphones and microphone jacks
        Label_FrontPhones.Text = GetVolText(41) ''Front headphones
        Label_Instructions2.Text = GetVolText(42) ''Make sure the audio meters move and speak to have your voice transmitted.
        Label_LineIn.Text = GetVolText(43) ''Line In
        Label_Microphone.Text = GetVolText(44) ''Microphone
        Label_Mute.Text = GetVolText(37) ''Mute
        Label_PlugOrder.Text = GetVolText(46) ''Restart the audio setup if you change anything on your audio card, the built-in speakers of your monitoring screen or the microphone.
        Label_Primary.Text = GetVolText(20) ''Select the descriptor corresponding to the audio input device you wish to use primarily
        Label_Secondary.Text = GetVolText(47) ''Select the descriptor corresponding to the device you wish to use as your secondary input if necessary
        Label_Test_Instruction.Text = GetVolText(48) ''Say "SelmeLio" to your microphone
        Button_Examples.Text = GetVolText(49) ''Examples
        Button_Skip.Text = GetVolText(45) ''Skip audio setup test
        Label_TestResults.Text = GetVolText(179) ''test results:
        CheckBox_Microphone.Text = GetVolText(180) ''I heard a sound while talking into my microphone.
        CheckBox_Mix.Text = GetVolText(181) ''I heard a sound while talking into the secondary microphone.
        CheckBox_Independent.Text = GetVolText(182) ''My voice alone sounds independent from my teacher's.
        CheckBox_VoiceFromMic.Text = GetVolText(183) ''I can hear my voice using my microphone (and not my mix, if applicable).
        CheckBox_VoiceFromMix.Text = GetVolText(184) ''I can hear my voice using my input mix (and not my microphone).
        CheckBox_MediaFromMix.Text = GetVolText(185) ''I can hear my teacher's voice or other media sounds using my mix input.
        Label_Yes.Text = GetVolText(99) ''Yes
        Label_No.Text = GetVolText(100) ''No

        Dim SS As String = "SelmeLio"
        ' French typography puts a space before the colon.
        If DefaultLanguage = "FRANÇAIS" Then
            SS = GetText(1) & " : " & SS
        Else
            SS = GetText(1) & ": " & SS
        End If
        LinkLabel_Video.Text = SS
    End Sub

    Private Sub ResetMic()
        If WinVerNo = 5 Then VolumeControl2.SetRecSource(Mic_Input, True)

        mix = Mixer.OpenMixer(MixNo)
        ' 120 is the marker set by UseProfile for an "M" line. Here the meter follows the
        ' destination line MLineNo, and DLineNo and SLineNo are not used.
        If SLineNo = 120 Then
            m_line = mix.DestinationLines(MLineNo)
            TrackBar1.Maximum = m_line.VolumeControl.Maximum
            ' Integer division is not used, so the Double result is rounded to the nearest even
            ' integer on assignment. For example, a maximum of 65535 gives 6553.5, which becomes
            ' 6554.
            TrackBar1.TickFrequency = TrackBar1.Maximum / 10
        Else
            d_line = mix.DestinationLines(DLineNo)
            s_line = d_line.SourceLines(SLineNo)

            TrackBar1.Maximum = s_line.VolumeControl.Maximum
            TrackBar1.TickFrequency = TrackBar1.Maximum / 10
        End If
    End Sub

    Private Sub SetMix()
        mix2 = Mixer.OpenMixer(MixNo2)

        If UsingM2 Then
            m_line2 = mix2.DestinationLines(MLineNo2)
            TrackBar_TestMix.Maximum = m_line2.VolumeControl.Maximum
            TrackBar_TestMix.TickFrequency = TrackBar_TestMix.Maximum / 10
        Else
            d_line2 = mix2.DestinationLines(DLineNo2)
            s_line2 = d_line2.SourceLines(SLineNo2)

            TrackBar_TestMix.Maximum = s_line2.VolumeControl.Maximum
            TrackBar_TestMix.TickFrequency = TrackBar_TestMix.Maximum / 10
        End If

    End Sub

    Private Sub Button_RunSound_Click(sender As Object, e As EventArgs) Handles Button_RunSound.Click
        MicSetup = True
        If WinVerNo > 5 Then ShowWin7Record(False) Else showXPRecord()
    End Sub

    Public Sub BeginMonitoring(recordingDevice As Integer)
        Dim waveIn As New WaveIn()
        waveIn.DeviceNumber = recordingDevice

        waveIn.Dispose()

    End Sub

    ''' <summary>
    ''' Returns the index of the first input whose name matches exactly, or -1 when none does. With
    ''' duplicate names, the lowest index wins.
    ''' </summary>
    Private Function InputIDFromName(Name As String) As Object
        Dim Found As Boolean
        Dim ID As Integer
        ID = -1
        For I As Integer = 0 To VCXWaveIn1.GetDeviceCount - 1
            If Name = VCXWaveIn1.GetDeviceName(I) Then
                Found = True
                ID = I
                Exit For
            End If
        Next
        If Found = False Then
            ID = -1
        End If
        Return ID
    End Function

    ''' <summary>
    ''' Same rule as InputIDFromName, applied to the output devices of TestWaveOut.
    ''' </summary>
    Private Function OutputIDFromName(TheName As String) As Object

        Dim Found As Boolean
        Dim ID As Integer
        ID = -1
        For I As Integer = 0 To TestWaveOut.GetDeviceCount - 1
            If TheName = TestWaveOut.GetDeviceName(I) Then
                Found = True
                ID = I
                Exit For
            End If
        Next
        If Found = False Then
            ID = -1
        End If
        Return ID
    End Function

    ''' <summary>
    ''' CByte throws an overflow exception if more than 255 input devices are reported.
    ''' </summary>
    Private Function GetInputDeviceTotal()
        Return CByte(VCXWaveIn1.GetDeviceCount)
    End Function

    Private Sub SetLink(ByRef provider As VCProX.IvcproProvider, ByRef consumer As VCProX.IvcproConsumer)
        provider.AddConsumer(consumer)

    End Sub

    Private Sub UnLink(ByRef provider As VCProX.IvcproProvider, ByRef consumer As VCProX.IvcproConsumer)
        provider.RemoveConsumer(consumer)
    End Sub

    ''' <summary>
    ''' The dual chain is torn down before WaveIn1 is linked straight to the recorder, so the
    ''' recorder is left with a single feed. DoubleInput mirrors the resulting links.
    ''' </summary>
    Private Sub setSingleInput()
        UnLink(CType(VCXWaveIn1.GetOcx, VCProX.IvcproProvider), CType(WaveMixer1.GetOcx, VCProX.IvcproConsumer))
        UnLink(CType(WaveMixer1.GetOcx, VCProX.IvcproProvider), CType(WaveMixer.GetOcx, VCProX.IvcproConsumer))
        UnLink(CType(VCXWaveIn2.GetOcx, VCProX.IvcproProvider), CType(WaveMixer2.GetOcx, VCProX.IvcproConsumer))
        UnLink(CType(WaveMixer2.GetOcx, VCProX.IvcproProvider), CType(WaveMixer.GetOcx, VCProX.IvcproConsumer))
        UnLink(CType(WaveMixer.GetOcx, VCProX.IvcproProvider), CType(VCXWaveInRiff.GetOcx, VCProX.IvcproConsumer))
        SetLink(CType(VCXWaveIn1.GetOcx, VCProX.IvcproProvider), CType(VCXWaveInRiff.GetOcx, VCProX.IvcproConsumer))
        DoubleInput = False
    End Sub

    ''' <summary>
    ''' The direct WaveIn1 link to the recorder is removed first. Each input then goes through its
    ''' own mixer into WaveMixer, and only WaveMixer feeds the recorder.
    ''' </summary>
    Private Sub SetDoubleInput()
        UnLink(CType(VCXWaveIn1.GetOcx, VCProX.IvcproProvider), CType(VCXWaveInRiff.GetOcx, VCProX.IvcproConsumer))
        SetLink(CType(VCXWaveIn1.GetOcx, VCProX.IvcproProvider), CType(WaveMixer1.GetOcx, VCProX.IvcproConsumer))
        SetLink(CType(WaveMixer1.GetOcx, VCProX.IvcproProvider), CType(WaveMixer.GetOcx, VCProX.IvcproConsumer))
        SetLink(CType(VCXWaveIn2.GetOcx, VCProX.IvcproProvider), CType(WaveMixer2.GetOcx, VCProX.IvcproConsumer))
        SetLink(CType(WaveMixer2.GetOcx, VCProX.IvcproProvider), CType(WaveMixer.GetOcx, VCProX.IvcproConsumer))
        SetLink(CType(WaveMixer.GetOcx, VCProX.IvcproProvider), CType(VCXWaveInRiff.GetOcx, VCProX.IvcproConsumer))
        DoubleInput = True
    End Sub

    ''' <summary>
    ''' This sends WaveIn1 to TestWaveOut for playback in place of the recorder. The mixer links are
    ''' left as they were.
    ''' </summary>
    Private Sub SetLoop()
        UnLink(CType(VCXWaveIn1.GetOcx, VCProX.IvcproProvider), CType(VCXWaveInRiff.GetOcx, VCProX.IvcproConsumer))
        SetLink(CType(VCXWaveIn1.GetOcx, VCProX.IvcproProvider), CType(TestWaveOut.GetOcx, VCProX.IvcproConsumer))
    End Sub

    ''' <summary>
    ''' Closing without AllowClose is held back and left to AbortInstall, once the close is over.
    ''' </summary>
    Private Sub Volume_Setup_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not AllowClose Then
            e.Cancel = True
            BeginInvoke(New MethodInvoker(AddressOf AbortInstall))
        End If
    End Sub

    ''' <summary>
    ''' With no input device the setup cannot go on; otherwise a saved settings file may be used in
    ''' place of the manual steps.
    ''' </summary>
    Private Sub AskToUseProfile()
        If GetInputDeviceTotal() = 0 Then
            InstallationProblem()
        ElseIf ShowRequest(GetVolText(119), GetVolText(99), GetVolText(100), "", False, 2) = GetVolText(99) Then
            UseProfile()
        End If
    End Sub

    ''' <summary>
    ''' Starts the system's sound panel on its recording page. Timer_VolWindow then waits for its
    ''' window and shows the recording help.
    ''' </summary>
    Public Sub ShowWin7Record(ByVal Minimized As Boolean)
        Process_Win7Record.StartInfo.WindowStyle = If(Minimized, ProcessWindowStyle.Minimized, ProcessWindowStyle.Normal)
        Process_Win7Record.Start()
        Timer_VolWindow.Start()
    End Sub

    ''' <summary>
    ''' The older branch opens the same panel, with its own help in two parts: the first while
    ''' PhaseNo is 0, the recording part after XPNext.
    ''' </summary>
    Public Sub showXPRecord()
        RecordingHelp.Panel_XPHelp1.Visible = (PhaseNo = 0)
        RecordingHelp.Panel_XPHelp2.Visible = (PhaseNo <> 0)
        ShowWin7Record(False)
    End Sub

    Private Sub Timer_VolWindow_Tick(sender As Object, e As EventArgs) Handles Timer_VolWindow.Tick
        Dim Found As ManagedWinapi.Windows.SystemWindow() = ManagedWinapi.Windows.SystemWindow.FilterToplevelWindows(Function(Window) Window.Process.Id = Process_Win7Record.Id)
        If Found.Length = 0 Then Return
        Timer_VolWindow.Stop()
        VolWindow = Found(0)
        ' The help belongs to the sound settings; during the test the panel opens alone.
        If PhaseNo < 3 Then
            RecordingHelp.Show()
            Button_Skip.Show()
        End If
    End Sub

    Public Function VolWindowIsOpen() As Boolean
        Return VolWindow IsNot Nothing AndAlso Not VolWindow.Process.HasExited
    End Function

    ''' <summary>
    ''' The newer branch sets the output level through the endpoint of the default output, where
    ''' the older one uses VolumeControl2 and the dmm calls.
    ''' </summary>
    Private Sub NewStuff()
        iAudioEndpoint = EndpointVolume.AudioEndpointVolume.DefaultRender
    End Sub

    Private Sub ListBox_Mixers_Click(sender As Object, e As EventArgs) Handles ListBox_Mixers.Click
        If ListBox_Mixers.SelectedIndex < 0 Then Return
        Button_Select.Hide()
        ListBox_DestLines.Items.Clear()
        LineCodes.Clear()
        Dim Lines As List(Of DestinationLine) = Mixer.OpenMixer(ListBox_Mixers.SelectedIndex).DestinationLines
        For d As Integer = 0 To Lines.Count - 1
            ListBox_DestLines.Items.Add(Lines(d).Name)
            LineCodes.Add(New Point(d, -1))
            For s As Integer = 0 To Lines(d).SourceLines.Count - 1
                ListBox_DestLines.Items.Add("    " & Lines(d).SourceLines(s).Name)
                LineCodes.Add(New Point(d, s))
            Next
        Next
    End Sub

    ''' <summary>
    ''' A line clicked shows its level on TrackBar1 and may then be selected.
    ''' </summary>
    Private Sub ListBox_DestLines_Click(sender As Object, e As EventArgs) Handles ListBox_DestLines.Click
        If ListBox_DestLines.SelectedIndex < 0 Then Return
        Dim Pick As Point = LineCodes(ListBox_DestLines.SelectedIndex)
        Dim Destination As DestinationLine = Mixer.OpenMixer(ListBox_Mixers.SelectedIndex).DestinationLines(Pick.X)
        Dim Line As MixerLine = If(Pick.Y < 0, CType(Destination, MixerLine), Destination.SourceLines(Pick.Y))
        TrackBar1.Maximum = Line.VolumeControl.Maximum
        TrackBar1.TickFrequency = TrackBar1.Maximum / 10
        TrackBar1.Value = Line.VolumeControl.Values(0)
        TrackBar1.Show()
        Label_Device.Text = ListBox_Mixers.Text
        Label_Selection.Text = Line.Name
        Label_Device.Show()
        Label_Selection.Show()
        Button_Select.Show()
    End Sub

    ''' <summary>
    ''' The first line selected becomes the primary input, the second the secondary one; without a
    ''' secondary input, Button_Fail goes on to the test.
    ''' </summary>
    Private Sub Button_Select_Click(sender As Object, e As EventArgs) Handles Button_Select.Click
        Dim Pick As Point = LineCodes(ListBox_DestLines.SelectedIndex)
        If SLineNo = Nothing Then
            MixNo = ListBox_Mixers.SelectedIndex
            DLineNo = Pick.X
            MLineNo = Pick.X
            SLineNo = If(Pick.Y < 0, CStr(120), CStr(Pick.Y))
            Mic_Input = Pick.Y
            DeviceMic = ListBox_Mixers.Text
            Label_Secondary.Show()
            Button_Fail.Text = GetVolText(36)
        Else
            MixNo2 = ListBox_Mixers.SelectedIndex
            DLineNo2 = Pick.X
            MLineNo2 = Pick.X
            UsingM2 = Pick.Y < 0
            SLineNo2 = If(UsingM2, "M" & Pick.X, CStr(Pick.Y))
            Mix_Input = Pick.Y
            DeviceMix = ListBox_Mixers.Text
            Button_Select.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Starts a recording, or ends the one under way; during the automatic checks (CheckNo below
    ''' 4) ending it hands back to Timer_CheckInputs.
    ''' </summary>
    Private Sub Button_Record_Click(sender As Object, e As EventArgs) Handles Button_Record.Click
        If Not VCXWaveIn1.Active Then
            StartRecord()
            Button_Record.Text = GetVolText(98)
            Return
        End If
        EndRecord()
        Button_Record.Text = GetVolText(97)
        Button_Play.Enabled = True
        If CheckNo < 4 Then Timer_CheckInputs.Start()
    End Sub

    Private Sub Button_Play_Click(sender As Object, e As EventArgs) Handles Button_Play.Click
        If Not BackgroundWorker_PlayRecord.IsBusy Then BackgroundWorker_PlayRecord.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Once the last clip of the automatic checks is played back, the test goes on by hand, as it
    ''' does without a mix input: a recording made then lets the wizard continue.
    ''' </summary>
    Private Sub BackgroundWorker_PlayRecord_RunWorkerCompleted(sender As Object, e As ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker_PlayRecord.RunWorkerCompleted
        If CheckNo <> 3 Then Return
        Label_ShowMessage.Hide()
        Label_ShowMessage_Shadow.Hide()
        Button_Record.Enabled = True
        Button_Play.Enabled = True
        Label_RecordingInstructions.Text = GetVolText(150)
        CheckNo = 4
    End Sub

    ''' <summary>
    ''' Applies the levels the sliders took from the settings file: the secondary line follows
    ''' TrackBar_TestMix and the output TrackBar_Test. The wizard may then close without asking.
    ''' </summary>
    Private Sub Timer_SetControls_Tick(sender As Object, e As EventArgs) Handles Timer_SetControls.Tick
        Timer_SetControls.Stop()
        If NoMix = False Then SetLevel(If(UsingM2, CType(m_line2, MixerLine), s_line2), TrackBar_TestMix.Value)
        If WinVerNo > 5 Then
            iAudioEndpoint.SetMasterVolumeLevelScalar(TrackBar_Test.Value / 100, Guid.Empty)
        Else
            dmm_SetVolume(15, TrackBar_Test.Value)
        End If
        AllowClose = True
    End Sub

    Private Sub SetLevel(ByVal Line As MixerLine, ByVal Level As Integer)
        Dim Values(Line.VolumeControl.RawValueMultiplicity - 1) As Integer
        For i As Integer = 0 To Values.Length - 1
            Values(i) = Level
        Next
        Line.VolumeControl.Values = Values
    End Sub

    ''' <summary>
    ''' The end of the wizard: writes the settings that UseProfile reads back, removing the mix
    ''' input's when there is none, reports the setup to Start_Form and closes.
    ''' </summary>
    Private Sub FinishSetup()
        Dim IniF As New IniFile(Application.StartupPath & "\MWA_vol.ini")
        IniF.WriteString("Volume", "MixNo", CStr(MixNo))
        IniF.WriteString("Volume", "DLineNo", CStr(DLineNo))
        IniF.WriteString("Volume", "SLineNo", If(SLineNo = 120, "M" & MLineNo, SLineNo))
        IniF.WriteString("Volume", "DeviceMic", DeviceMic)
        IniF.WriteString("Volume", "InputVol", CStr(TrackBar1.Value))
        IniF.WriteString("Volume", "OutputVol", CStr(TrackBar_Test.Value))
        IniF.WriteString("Volume", "DeviceTotal", CStr(GetInputDeviceTotal()))
        IniF.WriteString("Volume", "IntercomType", CStr(IntercomType))
        IniF.WriteString("Volume", "MixNo2", If(NoMix, Nothing, CStr(MixNo2)))
        IniF.WriteString("Volume", "DLineNo2", If(NoMix, Nothing, CStr(DLineNo2)))
        IniF.WriteString("Volume", "SLineNo2", If(NoMix, Nothing, SLineNo2))
        IniF.WriteString("Volume", "DeviceMix", If(NoMix, Nothing, DeviceMix))
        IniF.WriteString("Volume", "Differential", If(NoMix Or TrackBar_TestMix.Value = 0, Nothing, CStr(TrackBar1.Value / TrackBar_TestMix.Value)))
        If WinVerNo = 5 Then
            IniF.WriteString("Volume", "RecDevice", VCXWaveIn1.GetDeviceName(0))
            IniF.WriteString("Volume", "RecSource", CStr(Mic_Input))
            IniF.WriteString("Volume", "Recsource2", If(NoMix, Nothing, CStr(Mix_Input)))
        End If
        ClearWaveFiles()
        Start_Form.IsSetupComplete()
        AllowClose = True
        Me.Close()
    End Sub


End Class
