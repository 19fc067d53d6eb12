' STAND-IN for the ManagedWinapi library, which reaches the system's mixers and other programs'
' windows (a device and a desktop that cannot be had here).
' Mixers: one for each input device of the VCProX stand-in, with the same name, each with one
' destination line of that name and three source lines; the levels set on them are kept in memory.
' Windows: each running process stands for one top-level window; closing it ends the process.
Namespace ManagedWinapi.Audio.Mixer

    Public Class MixerControl
        Public ReadOnly Property RawValueMultiplicity As Integer = 2
    End Class

    Public Class FaderMixerControl
        Inherits MixerControl

        Public ReadOnly Property Maximum As Integer = 65535
        Public Property Values As Integer() = {0, 0}
    End Class

    Public Class MixerLine
        Public ReadOnly Property Name As String
        Public ReadOnly Property VolumeControl As New FaderMixerControl

        Friend Sub New(ByVal Name As String)
            Me.Name = Name
        End Sub
    End Class

    Public Class SourceLine
        Inherits MixerLine

        Friend Sub New(ByVal Name As String)
            MyBase.New(Name)
        End Sub
    End Class

    Public Class DestinationLine
        Inherits MixerLine

        Public ReadOnly Property SourceLines As New List(Of SourceLine) From {New SourceLine("Microphone"), New SourceLine("Line In"), New SourceLine("Stereo Mix")}

        Friend Sub New(ByVal Name As String)
            MyBase.New(Name)
        End Sub
    End Class

    Public Class Mixer
        Private Shared ReadOnly Made As New Dictionary(Of String, Mixer)

        Public ReadOnly Property Name As String
        Public ReadOnly Property DestinationLines As New List(Of DestinationLine)

        Private Sub New(ByVal Name As String)
            Me.Name = Name
            DestinationLines.Add(New DestinationLine(Name))
        End Sub

        Public Shared ReadOnly Property MixerCount As Integer
            Get
                Return AxVCProX.AxvcproWaveInDeviceX.DeviceNames().Length
            End Get
        End Property

        ''' <summary>
        ''' The mixer of the input device of that number, the same each time it is opened.
        ''' </summary>
        Public Shared Function OpenMixer(ByVal index As Integer) As Mixer
            Dim DeviceName As String = AxVCProX.AxvcproWaveInDeviceX.DeviceNames()(index)
            If Not Made.ContainsKey(DeviceName) Then Made(DeviceName) = New Mixer(DeviceName)
            Return Made(DeviceName)
        End Function
    End Class

End Namespace

Namespace ManagedWinapi.Windows

    Public Class SystemWindow
        Public ReadOnly Property Process As Diagnostics.Process
        Public Property Location As Drawing.Point

        Private Sub New(ByVal Process As Diagnostics.Process)
            Me.Process = Process
        End Sub

        Public Shared Function FilterToplevelWindows(ByVal predicate As Predicate(Of SystemWindow)) As SystemWindow()
            Dim Found As New List(Of SystemWindow)
            For Each Running As Diagnostics.Process In Diagnostics.Process.GetProcesses()
                Dim Window As New SystemWindow(Running)
                If predicate(Window) Then Found.Add(Window)
            Next
            Return Found.ToArray()
        End Function

        ''' <summary>
        ''' The stand-in knows no stacking order, so no window lies above another.
        ''' </summary>
        Public ReadOnly Property WindowAbove As SystemWindow
            Get
                Return Nothing
            End Get
        End Property

        Public Sub SendClose()
            If Not Process.HasExited Then Process.Kill()
        End Sub
    End Class

End Namespace
