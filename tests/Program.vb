Imports System.IO

''' <summary>
''' The files the programs keep in their folder, and their state, set back before each test.
''' </summary>
Public Module Program

    Public ReadOnly Folder As String = Windows.Forms.Application.StartupPath

    ''' <summary>
    ''' The setup program's forms, as its own code names them.
    ''' </summary>
    Friend ReadOnly Property Forms As SSMS_Setup.My.MyProject.MyForms
        Get
            Return SSMS_Setup.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Opens the audio setup from the main window, as the user does; the answers given are used
    ''' in turn for its questions, the first being whether to use a saved settings file.
    ''' </summary>
    Public Function OpenWizard(ParamArray Captions As String()) As Answers
        Dim Asked As New Answers(Captions)
        Forms.Start_Form.Show()
        Forms.Start_Form.Button_VolSetup.PerformClick()
        Xunit.Assert.True(UI.WaitFor(Function() Asked.Asked.Count > 0))
        Return Asked
    End Function

    Public Function InFolder(ByVal Name As String) As String
        Return Path.Combine(Folder, Name)
    End Function

    ''' <summary>
    ''' No settings files, English, the newer branch, the program folder as working folder (where
    ''' the sound panel's stand-in is found), and a data folder of its own.
    ''' </summary>
    Public Sub Reset()
        For Each Name As String In {"MWA_vol.ini", "SSMS.ini", "msgin.rtf", "msgout.rtf"}
            File.Delete(InFolder(Name))
        Next
        SSMS_Setup.Common.DefaultLanguage = "ENGLISH"
        ZalroTra.Common.DefaultLanguage = "ENGLISH"
        SSMS_Setup.WinVerNo = 6
        Environment.CurrentDirectory = Folder
        Dim Data As String = Path.Combine(Path.GetTempPath(), "tests", "SSMS")
        If Directory.Exists(Data) Then Directory.Delete(Data, True)
        SSMS_Setup.saverep = Data & "\"
    End Sub

End Module
