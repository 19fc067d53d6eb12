' STAND-IN for the endpoint volume of the default sound output (a device that cannot be had
' here): the master level set on it is kept in memory.
Namespace EndpointVolume

    Public Class AudioEndpointVolume
        Public Shared ReadOnly Property DefaultRender As New AudioEndpointVolume

        Public ReadOnly Property MasterVolumeLevelScalar As Single = 1

        ''' <summary>
        ''' Takes a level from 0 to 1; returns 0, or E_INVALIDARG for a level out of range.
        ''' </summary>
        Public Function SetMasterVolumeLevelScalar(ByVal fLevel As Single, ByRef pguidEventContext As Guid) As Integer
            If fLevel < 0 OrElse fLevel > 1 Then Return &H80070057
            _MasterVolumeLevelScalar = fLevel
            Return 0
        End Function
    End Class

End Namespace
