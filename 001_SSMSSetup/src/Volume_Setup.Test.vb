' Runs the recording-test phase of a volume setup form. PrepareTest sets the mixer line volumes
' and capture devices, then either starts a guided test or loads saved levels from MWA_vol.ini. In
' the guided test, Timer_StartPlayer waits for playback to begin and starts the first take.
' Timer_CheckInputs_Tick then advances one step per tick, keyed on CheckNo.
' MyPlayer_PlayStateChange uses Started to end a take when playback stops. StartRecord, EndRecord
' and PlayRecord share the Temp counter, which names each take's wav file under
' saverep\machines\ComputerName.
#Region " Imports "

Imports System.Runtime.InteropServices
Imports System.Text
Imports System.ComponentModel
Imports System.IO
Imports AxVCProX
Imports ManagedWinapi.Audio.Mixer

#End Region


Partial Public Class Volume_Setup
    Inherits System.Windows.Forms.Form

#Region " Private Methods "
    ''' <summary>
    ''' Moves the form to test phase 3 and sets every volume channel to half of its trackbar's
    ''' range. With a profile (UsingProfile True), saved levels from MWA_vol.ini replace those
    ''' midpoints and Timer_SetControls takes over. Without a profile but with a mix line, it ends
    ''' by playing defaultA.mp3 and starting Timer_StartPlayer.
    ''' </summary>
    Private Sub PrepareTest()

        RecordingHelp.Close()
        PhaseNo = 3


        If NoMix = False Then
            ResetMic()
            SetMix()
            Label_TestMix.Text = GetVolText(158)
            Label_TestMix.Show()

            TrackBar_TestMix.Show()
            TrackBar_TestMix.Maximum = TrackBar1.Maximum
            TrackBar_TestMix.TickFrequency = TrackBar1.TickFrequency

            ' Maximum / 2 is a Double that VB rounds to even when it is stored, e.g. a Maximum of
            ' 15 gives 7.5, which is stored as 8.
            TrackBar_TestMix.Value = TrackBar_TestMix.Maximum / 2
            If UsingM2 = True Then

                ' The array is sized to RawValueMultiplicity so that each channel of the control
                ' gets the same mid value, e.g. a multiplicity of 2 fills vol2(0) and vol2(1).
                ' UsingM2 chooses whether m_line2 or s_line2 receives it.
                Dim vol2(m_line2.VolumeControl.RawValueMultiplicity - 1) As Integer

                For i As Integer = 0 To vol2.Length - 1
                    vol2(i) = TrackBar_TestMix.Maximum / 2
                Next
                m_line2.VolumeControl.Values = vol2
            Else

                Dim vol2(s_line2.VolumeControl.RawValueMultiplicity - 1) As Integer

                For i As Integer = 0 To vol2.Length - 1
                    vol2(i) = TrackBar_TestMix.Maximum / 2
                Next
                s_line2.VolumeControl.Values = vol2
            End If

            ' When WinVerNo is above 5, the mix device is found by name, given to VCXWaveIn2 and
            ' monitored.
            If WinVerNo > 5 Then
                Dim DevId2 As Integer = InputIDFromName(DeviceMix)
                VCXWaveIn2.DeviceId = DevId2
                BeginMonitoring(DevId2)
            End If

            ' The taller layout leaves room for TrackBar_TestMix. The Else branch hides that
            ' trackbar, moves the buttons up to 320 and shrinks the form to 415.
            Button_Continue.Top = ScaleUp(420, True)
            Me.Height = ScaleUp(510, True)

            If UsingProfile = False Then
                Panel_Analysis.Show()
            End If

        Else
            Button_Continue.Top = ScaleUp(320, True)
            Button_Record.Top = ScaleUp(320, True)
            Button_Play.Top = ScaleUp(320, True)
            Button_RunSound.Top = ScaleUp(320, True)
            Me.Height = ScaleUp(415, True)

            TrackBar_TestMix.Hide()
        End If

        If UsingProfile = False Then
            Label_RecordingInstructions.Text = GetVolText(159)

        End If

        If WinVerNo > 5 Then
            ' The master output level is a 0–1 scalar, e.g. a TrackBar_Test.Maximum of 100 gives
            ' 100 / 2 / 100 = 0.5. The microphone capture is deactivated before its DeviceId
            ' changes and monitoring restarts.
            iAudioEndpoint.SetMasterVolumeLevelScalar(TrackBar_Test.Maximum / 2 / 100, Guid.Empty)
            Dim DevId As Integer = InputIDFromName(DeviceMic)

            VCXWaveIn1.Active = False
            VCXWaveIn1.DeviceId = DevId
            BeginMonitoring(DevId)
        Else
            ' When WinVerNo is 5 or below, the recording source is switched through VolumeControl2
            ' instead of per-device capture.
            VolumeControl2.SetRecSource(Mic_Input, True)
            dmm_SetVolume(10, 50)

        End If

        TrackBar1.Value = TrackBar1.Maximum / 2
        ' An SLineNo of 120 makes m_line the microphone volume target; any other value makes it
        ' s_line.
        If SLineNo = 120 Then
            Dim vol2(m_line.VolumeControl.RawValueMultiplicity - 1) As Integer

            For i As Integer = 0 To vol2.Length - 1
                vol2(i) = TrackBar1.Maximum / 2
            Next
            m_line.VolumeControl.Values = vol2
        Else
            Dim vol2(s_line.VolumeControl.RawValueMultiplicity - 1) As Integer

            For i As Integer = 0 To vol2.Length - 1
                vol2(i) = TrackBar1.Maximum / 2
            Next
            s_line.VolumeControl.Values = vol2
        End If

        ' Hides the device and mixer selection controls so that only the test controls remain.
        Button_Examples.Hide()
        Button_Fail.Hide()
        Button_Select.Hide()
        Label_Device.Hide()
        Label_Selection.Hide()
        Label_Secondary.Hide()
        CheckBox_Test.Hide()
        Label_Mute.Hide()
        Label1.Hide()
        CheckBox1.Hide()
        ListBox_Mixers.Hide()
        ListBox_DestLines.Hide()
        Label_Box1.Hide()
        Label_Box2.Hide()
        Label_LS1.Hide()
        Label_LS2.Hide()
        Label_DeviceToSelect.Hide()

        Label_Test_Instruction.Text = GetVolText(25)
        Label_Test_Instruction.Show()
        TrackBar_Test.Value = 50
        TrackBar_Test.Enabled = True
        TrackBar_Test.Show()
        Label_Primary.Text = GetVolText(26)
        Label_Primary.Show()
        ' Without a profile, TrackBar1 is disabled here; the no-mix branch below enables it again.
        If UsingProfile = False Then
            TrackBar1.Enabled = False
        End If

        TrackBar1.Show()
        Label_RecordingInstructions.Show()
        Panel_VolumeLevel.Show()

        LightOff.Show()
        ' Continue stays disabled until EndRecord runs with CheckNo above 3.
        Button_Continue.Enabled = False

        If UsingProfile = False Then

            If WinVerNo > 5 Then

                Try
                    ' If the window above VolWindow belongs to rundll32, it is closed. Any
                    ' exception here is swallowed so that setup continues.
                    Dim TheTask As Object = VolWindow.WindowAbove
                    If InStr(TheTask.Process.ToString, "rundll32", CompareMethod.Binary) > 0 Then
                        TheTask.SendClose()
                        TheTask = Nothing

                    End If
                Catch ex As Exception
                End Try

            End If

            Try
                VolWindow.SendClose()
                VolWindow = Nothing
            Catch ex As Exception

            End Try

            ' The five control arrays are indexed together, so each one needs at least as many
            ' entries as MyTrackbars. An empty array has an upper bound of -1 and skips the loop.
            If MyTrackbars.GetUpperBound(0) > -1 Then
                For b As Integer = 0 To MyTrackbars.GetUpperBound(0)
                    MyTrackbars(b).Dispose()
                    MyCheckboxes(b).Dispose()
                    MyLabels(b).Dispose()
                    MyLabels2(b).Dispose()
                    MyButtons(b).Dispose()
                Next
            End If

            Me.Update()
            ' The 200 ms sleeps, each followed by Update, let each checkbox change paint before
            ' the next one.
            If NoMix = False Then
                Cursor = Cursors.WaitCursor
                Sleep(200)
                CheckBox_Microphone.Checked = True
                Me.Update()

                Sleep(200)
                If NoMix = False Then
                    CheckBox_Mix.Checked = True

                Else
                    CheckBox_MixNo.Checked = True
                End If

                Sleep(200)
                ' Newer systems record the microphone and the mix at once. Older ones use a single
                ' input and set the Independent answer to No.
                If WinVerNo > 5 Then
                    SetDoubleInput()

                Else
                    setSingleInput()
                    CheckBox_IndependentNo.Checked = True
                End If

                Label_ShowMessage.Text = GetVolText(160)
                Label_ShowMessage_Shadow.Width = Label_ShowMessage.Width
                Label_ShowMessage_Shadow.Height = Label_ShowMessage.Height
                Label_ShowMessage.Show()
                Label_ShowMessage_Shadow.Show()

                ' Timer_StartPlayer polls until the player reports Playing and only then starts
                ' recording, so the first take overlaps audible playback.
                MyPlayer.URL = Application.StartupPath & "\defaultA.mp3"
                MyPlayer.Ctlcontrols.play()

                Timer_StartPlayer.Start()

            Else
                setSingleInput()
                Label_RecordingInstructions.Hide()
                Me.Height = ScaleUp(510, True)

                TrackBar_TestMix.Hide()
                Label_TestMix.Hide()
                ShowThePicture()
                Dim Instruction1 As String = GetVolText(112)
                ' This branch shows only the first carriage-return-separated line of text 112; the
                ' profile branch shows the whole text.
                Dim AllInstructs() As String = Instruction1.Split(vbCr)
                Label_RecordingInstructions.Text = AllInstructs(0).Trim
                Label_RecordingInstructions.Show()
                ' An IntercomType of 3 is kept; any other value becomes 2.
                If IntercomType <> 3 Then
                    IntercomType = 2
                End If

                ' A CheckNo of 6 is past the steps 0 to 3 that Timer_CheckInputs_Tick handles, so
                ' its ticks only stop the timer.
                CheckNo = 6
                Button_Continue.Enabled = False

                Button_Record.Enabled = True
                TrackBar1.Enabled = True
                Me.Height = ScaleUp(415, True)
                Me.Update()

            End If

        Else
            Me.Height = ScaleUp(510, True)

            TrackBar_TestMix.Hide()
            Label_TestMix.Hide()

            Label_RecordingInstructions.Hide()


            ShowThePicture()
            Label_RecordingInstructions.Show()
            setSingleInput()
            Label_RecordingInstructions.Text = GetVolText(112)

            BothInputs = True
            IntercomType = 2
            CheckNo = 6
            Button_Record.Enabled = True

            ' In the profile path, InputVol is converted implicitly from String to Long, and
            ' OutputVol is converted when it is assigned to TrackBar_Test.Value. A non-numeric
            ' value raises InvalidCastException, and an out-of-range value raises
            ' ArgumentOutOfRangeException.
            Dim volmanage As New IniFile(Application.StartupPath & "\MWA_vol.ini")
            Dim InputPosition As Long = volmanage.GetString("Volume", "InputVol", Nothing)
            Dim OutputPosition As String = volmanage.GetString("Volume", "OutputVol", Nothing)
            TrackBar_Test.Value = 100
            TrackBar_Test.TickFrequency = 10
            TrackBar_Test.Value = OutputPosition
            TrackBar_TestMix.Maximum = TrackBar1.Maximum
            If SLineNo = 120 Then
                Dim vol2(m_line.VolumeControl.RawValueMultiplicity - 1) As Integer

                For i As Integer = 0 To vol2.Length - 1
                    vol2(i) = InputPosition
                Next
                m_line.VolumeControl.Values = vol2
            Else
                Dim vol2(s_line.VolumeControl.RawValueMultiplicity - 1) As Integer

                For i As Integer = 0 To vol2.Length - 1
                    vol2(i) = InputPosition
                Next
                s_line.VolumeControl.Values = vol2
            End If

            TrackBar1.Value = InputPosition
            ' TrackBar_TestMix is derived by dividing, e.g. an InputPosition of 60 with a
            ' Differential of 2 gives 30. A zero Differential copies TrackBar1.Value instead of
            ' dividing.
            If Differential <> 0 Then
                TrackBar_TestMix.Value = InputPosition / Differential
            Else
                TrackBar_TestMix.Value = TrackBar1.Value
            End If

            AllowClose = False

            Timer_SetControls.Start()


        End If
        Me.Update()


    End Sub


    ''' <summary>
    ''' Each call increments Temp, so each take goes to a new file, e.g. Temp 2 becomes 3 and the
    ''' take is written to 3.wav. On WinVerNo 5 the first capture device is forced to ID 0. With
    ''' DoubleInput the mix device records alongside it through VCXWaveIn2. Timer_VolumeLevel drives
    ''' the level meter while recording.
    ''' </summary>
    Private Sub StartRecord()
        Temp += 1

        Button_Continue.Enabled = False
        VCXWaveInRiff.FileName = saverep & "machines\" & ComputerName & "\" & Temp & ".wav"

        If WinVerNo = 5 Then
            VCXWaveIn1.DeviceId = 0
        End If

        VCXWaveIn1.Active = True
        If WinVerNo = 5 Then
            VCXWaveIn1.SetVolume(-1, 50)
        End If

        If DoubleInput = True Then
            VCXWaveIn2.DeviceId = InputIDFromName(DeviceMix)
            VCXWaveIn2.Active = True
        End If

        Timer_VolumeLevel.Start()

        LightOn.Show()

    End Sub


    ''' <summary>
    ''' Returns the meter to its rest position and stops both captures. It then deletes the previous
    ''' take, e.g. after take 3 it removes 2.wav, so the Temp.wav that PlayRecord uses is kept.
    ''' Errors from the delete are ignored.
    ''' </summary>
    Private Sub EndRecord()

        Button_Black.Left = ScaleUp(15, False)
        LightOn.Hide()

        If CheckNo > 3 Then
            Button_Continue.Enabled = True
        End If

        Me.Update()
        VCXWaveIn1.Active = False
        If DoubleInput = True Then
            VCXWaveIn2.Active = False
        End If

        Try
            ' The & operator binds more loosely than -, so Temp - 1 is computed before it is
            ' concatenated into the path.
            If File.Exists(saverep & "machines\" & ComputerName & "\" & Temp - 1 & ".wav") Then
                File.Delete(saverep & "machines\" & ComputerName & "\" & Temp - 1 & ".wav")

            End If

        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Plays the newest take synchronously with WaitToComplete. It is called from
    ''' BackgroundWorker_PlayRecord, so playback runs off the UI thread.
    ''' </summary>
    Private Sub PlayRecord()

        My.Computer.Audio.Play(saverep & "machines\" & ComputerName & "\" & Temp & ".wav", AudioPlayMode.WaitToComplete)

    End Sub

    ''' <summary>
    ''' Each tick runs one test step chosen by CheckNo. Step 0 evaluates the combined take and
    ''' records the microphone, step 1 records the mix, step 2 records the mix while Test.mp3 plays,
    ''' and step 3 plays the take back once the player stops. The timer stops itself first.
    ''' </summary>
    Private Sub Timer_CheckInputs_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_CheckInputs.Tick

        Dim volmanage As New IniFile(Application.StartupPath & "\MWA_vol.ini")

        Timer_CheckInputs.Stop()

        If CheckNo < 3 Then

            LightOn.Hide()
            Me.Update()
            Sleep(200)
        End If

        If CheckNo = 0 Then

            If Tested = False Then
                Dim MixHasData As Boolean

                ' A DataSizeOut of 0 means the mix capture received nothing. Any data marks the
                ' mix as independent with IntercomType 5; otherwise the Independent answer is set
                ' to No.
                If VCXWaveIn2.DataSizeOut = 0 Then
                    MixHasData = False

                Else
                    MixHasData = True
                End If

                EndRecord()
                If MixHasData = True Then

                    IntercomType = 5
                    CheckBox_Independent.Checked = True
                    Independent = True
                Else
                    CheckBox_IndependentNo.Checked = True
                End If

                setSingleInput()
                Sleep(500)
                VCXWaveIn1.Active = False

                ShowThePicture()


            Else
                Tested = True
            End If

            Button_Record.Text = GetVolText(98)
            Button_Record.Enabled = True
            ShowRequest(GetVolText(161), "&OK", "", "", False, 0)
            Button_Record.BackColor = Color.Red

            ' The microphone is recorded next. On WinVerNo 5 the sequence moves to step 1; newer
            ' systems jump to step 2.
            VCXWaveIn1.DeviceId = InputIDFromName(DeviceMic)
            StartRecord()
            If WinVerNo = 5 Then
                CheckNo += 1
            Else
                CheckNo += 2
            End If

        ElseIf CheckNo = 1 Then


            ' Without a mix line, the sequence switches back to the microphone, enables Record and
            ' Play for manual tests and jumps to CheckNo 4.
            If NoMix = False Then
                If Tested = False Then
                    If WinVerNo <= 5 Then
                        VolumeControl2.SetRecSource(Mix_Input, True)
                    End If
                Else
                    Tested = False
                End If
                Button_Record.Text = GetVolText(98)
                Button_Record.Enabled = True
                ShowRequest(GetVolText(162), "&OK", "", "", False, 0)
                Button_Record.BackColor = Color.Red

                ' The mix capture volume is set with SetVolume(-1, 100), then its device is found
                ' by name and monitored.
                VCXWaveIn2.SetVolume(-1, 100)
                VCXWaveIn2.DeviceId = InputIDFromName(DeviceMix)
                BeginMonitoring(InputIDFromName(DeviceMix))

                StartRecord()
                CheckNo += 1
            Else
                If WinVerNo > 5 Then
                    VCXWaveIn1.Active = False
                    VCXWaveIn1.DeviceId = InputIDFromName(DeviceMic)
                Else
                    VolumeControl2.SetRecSource(Mic_Input, True)
                End If

                Button_Continue.Enabled = False
                Button_Record.Enabled = True
                Button_Play.Enabled = True
                Label_RecordingInstructions.Text = GetVolText(150)
                CheckNo = 4
            End If

        ElseIf CheckNo = 2 Then
            ' On newer systems VCXWaveIn2 is stopped and the mix is recorded through VCXWaveIn1.
            ' Started = 1 arms MyPlayer_PlayStateChange to end this take when playback stops.
            Button_Record.Enabled = False
            If WinVerNo > 5 Then
                VCXWaveIn2.Active = False
                VCXWaveIn1.DeviceId = InputIDFromName(DeviceMix)
            Else
                VolumeControl2.SetRecSource(Mix_Input, True)
            End If

            StartRecord()
            Started = 1

            Label_ShowMessage.Text = GetVolText(164)
            Label_ShowMessage_Shadow.Width = Label_ShowMessage.Width
            Label_ShowMessage_Shadow.Height = Label_ShowMessage.Height
            Label_ShowMessage.Show()
            Label_ShowMessage_Shadow.Show()
            Me.Update()
            MyPlayer.URL = Application.StartupPath & "\Test.mp3"
            MyPlayer.Ctlcontrols.play()

            CheckNo += 1


        ElseIf CheckNo = 3 Then

            ' While Test.mp3 is still playing, the timer restarts to check again on the next tick.
            ' Once it stops, the take is played back on the background worker.
            If MyPlayer.playState <> WMPLib.WMPPlayState.wmppsPlaying Then

                Label_ShowMessage.Text = GetVolText(165)
                Label_ShowMessage_Shadow.Width = Label_ShowMessage.Width
                Label_ShowMessage_Shadow.Height = Label_ShowMessage.Height
                Label_ShowMessage.Update()
                Label_ShowMessage_Shadow.Update()
                BackgroundWorker_PlayRecord.RunWorkerAsync()
            Else
                Timer_CheckInputs.Start()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Started moves from 1 to 2 when playback begins and from 2 to 0 when it stops, so only
    ''' playback armed by step 2 ends a recording. All events are ignored while TrialRun is True. At
    ''' CheckNo 5 the take is also played back while the timer resumes.
    ''' </summary>
    Private Sub MyPlayer_PlayStateChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles MyPlayer.PlayStateChange
        If TrialRun = False Then
            If MyPlayer.playState = WMPLib.WMPPlayState.wmppsPlaying And Started = 1 Then
                Started = 2
            End If

            If Started = 2 And MyPlayer.playState <> WMPLib.WMPPlayState.wmppsPlaying Then
                Started = 0
                EndRecord()
                Sleep(1000)
                LightOn.Hide()
                LightOn.Update()

                If CheckNo = 5 Then
                    BackgroundWorker_PlayRecord.RunWorkerAsync()
                    Timer_CheckInputs.Start()

                Else
                    Timer_CheckInputs.Start()
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Stops itself so that AskToUseProfile runs once, on the first tick after the form has been
    ''' shown.
    ''' </summary>
    Private Sub Timer_UseProfile_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer_UseProfile.Tick
        Timer_UseProfile.Stop()
        AskToUseProfile()

    End Sub

    Private Sub Volume_Setup_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Timer_UseProfile.Start()
    End Sub

    ''' <summary>
    ''' Deletes the .wav takes in the machine folder. Any exception, such as a missing folder or a
    ''' locked file, ends the loop quietly and leaves the remaining files.
    ''' </summary>
    Private Sub ClearWaveFiles()
        Try
            Dim files As String()
            files = Directory.GetFiles(saverep & "machines\" & ComputerName, "*.wav")
            For j As Integer = 0 To files.Length - 1
                File.Delete(files(j).Trim)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Recording starts only after the player reports Playing, and then the step sequence begins.
    ''' </summary>
    Private Sub Timer_StartPlayer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer_StartPlayer.Tick
        If MyPlayer.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            Timer_StartPlayer.Stop()

            Label_ShowMessage_Shadow.Hide()
            Label_ShowMessage.Hide()
            Me.Update()
            StartRecord()
            Timer_CheckInputs.Start()

        End If
    End Sub

    ''' <summary>
    ''' Passes focus to Continue so that the instructions box never holds it.
    ''' </summary>
    Private Sub TextBox_RecordingInstructions_GotFocus(sender As Object, e As EventArgs) Handles TextBox_RecordingInstructions.GotFocus
        Button_Continue.Focus()

    End Sub

#End Region

#Region " Control Objects "
    ''' <summary>
    ''' The meter slides Button_Black right by GetVolume(0) from its rest position at ScaleUp(15,
    ''' False), e.g. a level of 40 puts it 40 pixels past rest. Errors while reading the level are
    ''' ignored.
    ''' </summary>
    Private Sub Timer_VolumeLevel_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_VolumeLevel.Tick
        Try
            Dim Volumeleft As Integer = VCXWaveIn1.GetVolume(0)
            Button_Black.Left = ScaleUp(15, False) + Volumeleft
            Button_Black.Update()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Button_Picture is visible only around the ShowRequest call. After it, the Record and Play
    ''' buttons are shown.
    ''' </summary>
    Private Sub ShowThePicture()
        Me.Height = ScaleUp(510, True)

        Button_Picture.Show()
        ShowRequest(GetVolText(104), "&OK", "", "", False, 0)
        Button_Picture.Hide()
        Button_Record.Show()
        Button_Play.Show()

    End Sub

    ''' <summary>
    ''' Clears MixNo2, DLineNo2 and SLineNo2 in MWA_vol.ini, then shows guidance. A microphone whose
    ''' name contains one specific vendor string gets text 171 as its first line; others get text
    ''' 172.
    ''' </summary>
    Private Sub NoVoiceFromMix()
        Dim volmanage As New IniFile(Application.StartupPath & "\MWA_vol.ini")

        volmanage.WriteString("Volume", "MixNo2", Nothing)
        volmanage.WriteString("Volume", "DLineNo2", Nothing)
        volmanage.WriteString("Volume", "SLineNo2", Nothing)

        Dim OK As String = GetVolText(171)
        Dim CardIsgood1 As String = GetVolText(172)
        Dim CardIsgood As String = GetVolText(173) & vbCrLf & GetVolText(174) & vbCrLf & GetVolText(176) & vbCrLf & GetVolText(150)

        If InStr(DeviceMic, "Realtek") > 0 Then

            TextBox_RecordingInstructions.Text = OK & vbCrLf & CardIsgood
        Else

            TextBox_RecordingInstructions.Text = CardIsgood1 & vbCrLf & CardIsgood
        End If


        TextBox_RecordingInstructions.Show()

        Button_Continue.Enabled = False
        Button_Record.Focus()
    End Sub

    ''' <summary>
    ''' VolWindow is closed only when WinVerNo is above 5 and the window is open.
    ''' </summary>
    Public Sub SwitchTabs()
        If WinVerNo > 5 And VolWindowIsOpen() = True Then
            VolWindow.SendClose()
        End If


    End Sub

#End Region

#Region " Buttons "


    ''' <summary>
    ''' The alternate caption is the second space-separated word of text 45 with its first letter
    ''' upper-cased, e.g. a second word "next" gives "Next". The text therefore needs at least two
    ''' words. Each click toggles between the two captions and either advances the help or restores
    ''' its window.
    ''' </summary>
    Private Sub Button_Skip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Skip.Click
        SwitchTabs()

        Dim Instruction As String = GetVolText(45)
        Instruction = Instruction.Trim
        Dim AllInstructs() As String = Instruction.Split(" ")
        Instruction = AllInstructs(1).Trim

        Dim Length As Byte = Instruction.Length
        Length -= 1
        Dim Character As String
        Character = Instruction.Chars(0)
        Character = Character.ToUpper          'make it uppercase
        Instruction = Character & Instruction.Substring(1, Length)

        If Button_Skip.Text = GetVolText(45) Then
            Button_Skip.Text = Instruction
            If WinVerNo = 5 Then
                If PhaseNo = 0 Then
                    RecordingHelp.XPNext()
                Else
                    RecordingHelp.XRNext()
                End If
            Else
                RecordingHelp.QuitHelp()

            End If

        Else
            Button_Skip.Text = GetVolText(45)
            RecordingHelp.WindowState = FormWindowState.Normal
        End If

    End Sub

    ''' <summary>
    ''' Plays the take on a worker thread so that the wait for playback does not freeze the form.
    ''' </summary>
    Private Sub BackgroundWorker_PlayRecord_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker_PlayRecord.DoWork


        PlayRecord()

    End Sub

    ''' <summary>
    ''' Each tick swaps the Record caption between empty and text 98, which makes the caption flash.
    ''' </summary>
    Private Sub Timer_FlashText_Tick(ByVal sender As Object, ByVal e As EventArgs)
        If Button_Record.Text = Nothing Then
            Button_Record.Text = GetVolText(98)
        Else
            Button_Record.Text = Nothing
        End If
        Button_Record.Update()

    End Sub

#End Region


End Class
