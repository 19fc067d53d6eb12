''' <summary>
''' What the forms of the setup share: texts, screen scaling, folders, and the state of the audio
''' setup wizard.
''' </summary>
Public Module Globals

    ''' <summary>
    ''' The major number of the Windows version: 5 takes the older branches of the wizard (mixer
    ''' record sources, XP help), above 5 the newer ones.
    ''' </summary>
    Public WinVerNo As Integer = Environment.OSVersion.Version.Major

    ''' <summary>
    ''' The data folder, ending with "\": saved settings files lie in its Profiles folder and the
    ''' test recordings in machines\ComputerName.
    ''' </summary>
    Public saverep As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\SSMS\"
    Public ComputerName As String = Environment.MachineName

    ''' <summary>
    ''' Set while the program closes, so that no form holds the closing back.
    ''' </summary>
    Public ShutDown As Boolean
    Public MirrorInstallation As Integer

    ''' <summary>
    ''' True until the companion programs have run once (SSMS.ini [Settings] RunOnce=Yes).
    ''' </summary>
    Public ReadOnly Property FirstUse As Boolean
        Get
            Return New IniFile(Application.StartupPath & "\SSMS.ini").GetString("Settings", "RunOnce", "") <> "Yes"
        End Get
    End Property

    ' The audio setup wizard. PhaseNo: 0 plugs and sound settings, 1 the recording help of the
    ' older branch, 3 test. SLineNo is a source line number, or "M" and the number of a
    ' destination line used as a whole ("120" once loaded).
    Public PhaseNo, CheckNo, Started, Temp, IntercomType, Mic_Input, Mix_Input As Integer
    Public NoMix, AllowClose, UsingProfile, MicSetup, Tested, DoubleInput, UsingM2, BothInputs, Independent, TrialRun As Boolean
    Public Differential As Double
    Public DeviceMic, DeviceMix, SLineNo, SLineNo2 As String
    Public MLineNo, MLineNo2, DLineNo, DLineNo2, MixNo, MixNo2 As Byte
    Public mix, mix2 As ManagedWinapi.Audio.Mixer.Mixer
    Public d_line, d_line2, m_line, m_line2 As ManagedWinapi.Audio.Mixer.DestinationLine
    Public s_line, s_line2 As ManagedWinapi.Audio.Mixer.SourceLine
    Public VolumeControl2 As VCProX.IvcproVolumeControl2X
    Public iAudioEndpoint As EndpointVolume.AudioEndpointVolume
    Public MyTrackbars As TrackBar() = {}
    Public MyCheckboxes As CheckBox() = {}
    Public MyLabels As Label() = {}
    Public MyLabels2 As Label() = {}
    Public MyButtons As Button() = {}

    Public Function GetText(ByVal Number As Integer) As String
        Return TextTable("Text", Number)
    End Function

    Public Function GetVolText(ByVal Number As Integer) As String
        Return TextTable("VolText", Number)
    End Function

    ''' <summary>
    ''' Reads a text of the user's language from Languages\LANGUAGE.ini in the program folder, or
    ''' from the English table when the language has none; "\n" stands for a line break.
    ''' </summary>
    Private Function TextTable(ByVal Table As String, ByVal Number As Integer) As String
        Dim Path As String = Application.StartupPath & "\Languages\" & DefaultLanguage & ".ini"
        If Not IO.File.Exists(Path) Then Path = Application.StartupPath & "\Languages\ENGLISH.ini"
        Return New IniFile(Path).GetString(Table, CStr(Number), "").Replace("\n", vbCrLf)
    End Function

    ''' <summary>
    ''' Turns design pixels (96 to the inch) into screen pixels, down the screen when Vertical.
    ''' </summary>
    Public Function ScaleUp(ByVal Pixels As Integer, ByVal Vertical As Boolean) As Integer
        Using Screen As Graphics = Graphics.FromHwnd(IntPtr.Zero)
            Return CInt(Pixels * If(Vertical, Screen.DpiY, Screen.DpiX) / 96)
        End Using
    End Function

End Module
