Imports SSMS_Setup
Imports SSMS_Setup.Globals

''' <summary>
''' Both status boxes read "No" after Reset, because Reset deletes both settings files.
''' </summary>
Public Class StartFormTests

    <Fact>
    Public Sub MainWindowShowsTheSetupStatusAndOpensTheAudioSetupAndTheInformation()
        UI.Run(Sub()
                   Program.Reset()
                   Forms.Start_Form.Show()
                   Assert.Equal("No", Forms.Start_Form.TextBox_VolSetup.Text)
                   Assert.Equal("No", Forms.Start_Form.TextBox_Setup.Text)

                   ' "No" answers OpenWizard's first question, whether to use a saved settings
                   ' file.
                   OpenWizard("No")
                   Assert.True(Forms.Volume_Setup.Visible)
                   Forms.Start_Form.Button_Info.PerformClick()
                   Assert.True(Forms.Info.Visible)
               End Sub)
        ' A second UI.Run starts from fresh forms, so the files below are read by a new
        ' Start_Form.
        UI.Run(Sub()
                   Program.Reset()
                   ' Both files are written before Show, and the boxes are checked right after it.
                   IO.File.WriteAllText(Program.InFolder("MWA_vol.ini"), "[Volume]" & vbCrLf & "IntercomType=2")
                   IO.File.WriteAllText(Program.InFolder("SSMS.ini"), "[Settings]" & vbCrLf & "RunOnce=Yes")
                   Forms.Start_Form.Show()
                   Assert.Equal("Yes", Forms.Start_Form.TextBox_VolSetup.Text)
                   Assert.Equal("Yes", Forms.Start_Form.TextBox_Setup.Text)
               End Sub)
    End Sub

End Class
