' STAND-IN for the licensed "dmm" volume library (a device driver library that cannot be had
' here). Registration always refuses the key, so the other calls, which need it, do nothing and
' return False.
Public Module dmm

    ''' <summary>
    ''' Returns True when the key is accepted; no key is.
    ''' </summary>
    Public Function dmm_RegVolume(ByVal LicenseKey As String) As Boolean
        Return False
    End Function

    Public Function dmm_SetVolume(ByVal Device As Integer, ByVal Volume As Integer) As Boolean
        Return False
    End Function

    Public Function dmm_SetMute(ByVal Device As Integer, ByVal Mute As Boolean) As Boolean
        Return False
    End Function

End Module
