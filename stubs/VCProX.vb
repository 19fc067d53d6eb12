' STAND-IN for the VCProX audio ActiveX controls (a sound device that cannot be had here): the
' wave input devices, wave mixers, WAV recorder, wave output and volume control that the audio
' setup wizard links together. No sound is captured: an active input gives silence, and a
' recorder that it feeds, directly or through mixers, writes a real WAV file of that length.
' Input device names come from the environment setting VCPRO_INPUT_DEVICES, split by ";" (";"
' alone gives none), two devices when it is unset.
Namespace VCProX

    Public Interface IvcproProvider
        Sub AddConsumer(ByVal consumer As IvcproConsumer)
        Sub RemoveConsumer(ByVal consumer As IvcproConsumer)
    End Interface

    Public Interface IvcproConsumer
    End Interface

    Public Interface IvcproVolumeControl2X
        Sub SetRecSource(ByVal source As Integer, ByVal selected As Boolean)
    End Interface

End Namespace

Namespace AxVCProX

    ''' <summary>
    ''' What every control shares: the designer's OcxState and initialization, and the links that
    ''' carry sound from a provider to its consumers.
    ''' </summary>
    Public Class AxvcproControl
        Inherits Control
        Implements ComponentModel.ISupportInitialize, VCProX.IvcproProvider, VCProX.IvcproConsumer

        Private ReadOnly Consumers As New List(Of AxvcproControl)

        Public Property OcxState As AxHost.State

        Public Function GetOcx() As Object
            Return Me
        End Function

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Sub AddConsumer(ByVal consumer As VCProX.IvcproConsumer) Implements VCProX.IvcproProvider.AddConsumer
            If Not Consumers.Contains(consumer) Then Consumers.Add(consumer)
        End Sub

        Public Sub RemoveConsumer(ByVal consumer As VCProX.IvcproConsumer) Implements VCProX.IvcproProvider.RemoveConsumer
            Consumers.Remove(consumer)
        End Sub

        ''' <summary>
        ''' The recorders this control feeds, directly or through mixers.
        ''' </summary>
        Friend Function Recorders() As List(Of AxvcproWaveRiffX)
            Dim Found As New List(Of AxvcproWaveRiffX)
            For Each Consumer As AxvcproControl In Consumers
                If TypeOf Consumer Is AxvcproWaveRiffX Then
                    Found.Add(Consumer)
                Else
                    Found.AddRange(Consumer.Recorders())
                End If
            Next
            Return Found
        End Function
    End Class

    Public Class AxvcproWaveMixerX
        Inherits AxvcproControl
    End Class

    Public Class AxvcproVolumeControlX
        Inherits AxvcproControl
        Implements VCProX.IvcproVolumeControl2X

        Public Property RecSource As Integer

        Public Sub SetRecSource(ByVal source As Integer, ByVal selected As Boolean) Implements VCProX.IvcproVolumeControl2X.SetRecSource
            If selected Then RecSource = source
        End Sub
    End Class

    Public Class AxvcproWaveInDeviceX
        Inherits AxvcproControl

        ''' <summary>
        ''' Silence is produced as 16-bit mono at 8000 samples a second.
        ''' </summary>
        Friend Const BytesPerSecond As Integer = 16000

        Private IsActive As Boolean
        Private ActiveSince As Date
        Private SizeAtStop As Integer
        Private Feeds As New List(Of AxvcproWaveRiffX)
        Private ReadOnly Volumes As New Dictionary(Of Integer, Integer)

        Public Property DeviceId As Integer

        Public Shared Function DeviceNames() As String()
            Dim Names As String = Environment.GetEnvironmentVariable("VCPRO_INPUT_DEVICES")
            If Names = Nothing Then Names = "Microphone (Realtek Audio);Stereo Mix (Realtek Audio)"
            Return Names.Split({";"c}, StringSplitOptions.RemoveEmptyEntries)
        End Function

        Public Function GetDeviceCount() As Integer
            Return DeviceNames().Length
        End Function

        Public Function GetDeviceName(ByVal index As Integer) As String
            Return DeviceNames()(index)
        End Function

        Public Property Active As Boolean
            Get
                Return IsActive
            End Get
            Set(ByVal value As Boolean)
                If value = IsActive Then Return
                If value Then
                    ActiveSince = Now
                    IsActive = True
                    Feeds = Recorders()
                    For Each Recorder As AxvcproWaveRiffX In Feeds
                        Recorder.InputStarted()
                    Next
                Else
                    SizeAtStop = DataSizeOut
                    IsActive = False
                    For Each Recorder As AxvcproWaveRiffX In Feeds
                        Recorder.InputStopped()
                    Next
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bytes given out since the input was last made active.
        ''' </summary>
        Public ReadOnly Property DataSizeOut As Integer
            Get
                If IsActive Then Return CInt((Now - ActiveSince).TotalSeconds * BytesPerSecond)
                Return SizeAtStop
            End Get
        End Property

        ''' <summary>
        ''' Channel -1 sets every channel.
        ''' </summary>
        Public Sub SetVolume(ByVal channel As Integer, ByVal volume As Integer)
            If channel = -1 Then
                Volumes.Clear()
            End If
            Volumes(channel) = volume
        End Sub

        Public Function GetVolume(ByVal channel As Integer) As Integer
            If Volumes.ContainsKey(channel) Then Return Volumes(channel)
            If Volumes.ContainsKey(-1) Then Return Volumes(-1)
            Return 0
        End Function
    End Class

    Public Class AxvcproWaveRiffX
        Inherits AxvcproControl

        Private Inputs As Integer
        Private Since As Date
        Private Target As String

        Public Property FileName As String

        Friend Sub InputStarted()
            Inputs += 1
            If Inputs = 1 Then
                Since = Now
                Target = FileName
            End If
        End Sub

        ''' <summary>
        ''' When the last input feeding it stops, the recording is written as PCM silence.
        ''' </summary>
        Friend Sub InputStopped()
            Inputs -= 1
            If Inputs > 0 OrElse Target = Nothing Then Return
            Dim DataSize As Integer = CInt((Now - Since).TotalSeconds * AxvcproWaveInDeviceX.BytesPerSecond) And Not 1
            Using Writer As New IO.BinaryWriter(IO.File.Create(Target))
                Writer.Write(System.Text.Encoding.ASCII.GetBytes("RIFF"))
                Writer.Write(36 + DataSize)
                Writer.Write(System.Text.Encoding.ASCII.GetBytes("WAVEfmt "))
                Writer.Write(16)
                Writer.Write(CShort(1))
                Writer.Write(CShort(1))
                Writer.Write(8000)
                Writer.Write(AxvcproWaveInDeviceX.BytesPerSecond)
                Writer.Write(CShort(2))
                Writer.Write(CShort(16))
                Writer.Write(System.Text.Encoding.ASCII.GetBytes("data"))
                Writer.Write(DataSize)
                Writer.Write(New Byte(DataSize - 1) {})
            End Using
        End Sub
    End Class

    Public Class AxvcproWaveOutDeviceX
        Inherits AxvcproControl

        Public Function GetDeviceCount() As Integer
            Return 1
        End Function

        Public Function GetDeviceName(ByVal index As Integer) As String
            Return "Speakers"
        End Function
    End Class

End Namespace
