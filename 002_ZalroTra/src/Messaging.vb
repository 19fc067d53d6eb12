''' <summary>
''' Where the message window and the teacher's program exchange their files, and who the user is.
''' </summary>
Public Module Messaging

    ''' <summary>
    ''' The program folder, where msgout.rtf (from the teacher) and msgin.rtf (to the teacher) lie.
    ''' </summary>
    Public SSMDirectory As String = Application.StartupPath

    Public MyUserName As String = Environment.UserName

    ''' <summary>
    ''' Removes a file of SSMDirectory.
    ''' </summary>
    Public Sub DeleteFile(ByVal Name As String)
        IO.File.Delete(SSMDirectory & "\" & Name)
    End Sub

End Module
