Imports System.IO

''' <summary>
''' Each test runs on the user-interface thread through UI.Run and starts with Program.Reset. Any
''' language table or help page a test makes is therefore its own.
''' </summary>
Public Class InfoTests

    ''' <summary>
    ''' Mono, with no browser here, runs a web address that names an executable file below the
    ''' working folder: the help page of Language is made such a file, which notes that it ran.
    ''' </summary>
    Private Shared Function MakeHelpPage(ByVal Language As String) As String
        ' The folder is deleted first so that an "opened" marker left by an earlier run cannot
        ' make the wait for it succeed at once.
        Dim Working As String = Path.Combine(Path.GetTempPath(), "tests", "web")
        If Directory.Exists(Working) Then Directory.Delete(Working, True)
        ' Each part of the help address becomes a folder, so the address, read as a relative path
        ' from the working folder, lands on this file.
        Dim Page As String = Path.Combine(Working, "https:", "www.branelio.com", "Help", Language, "SSMS_Win11", "index.html")
        Directory.CreateDirectory(Path.GetDirectoryName(Page))
        ' The script writes the path it was started with ($0) into "opened". The test reads that
        ' file back to learn which address was run.
        File.WriteAllText(Page, "#!/bin/sh" & vbLf & "echo ""$0"" > """ & Working & "/opened""" & vbLf)
        ' Waiting for chmod to exit makes the page executable before any click can start it.
        Process.Start("chmod", "+x """ & Page & """").WaitForExit()
        ' The working folder is set here, after the page exists, so the relative address resolves
        ' below Working. The next test's Reset sets it back to the program folder.
        Environment.CurrentDirectory = Working
        Return Path.Combine(Working, "opened")
    End Function

    <Fact>
    Public Sub InformationTakesTheTextsOfItsLanguageAndItsLinkStartsTheHelpPageOfThatLanguage()
        UI.Run(Sub()
                   Program.Reset()
                   Dim Table As String = Program.InFolder("Languages/FRANÇAIS.ini")
                   ' The table holds only texts 81 and 93, the two the form shows. It is written
                   ' before Show so the form reads it when it opens.
                   File.WriteAllText(Table, "[Text]" & vbLf & "81=Première utilisation du programme" & vbLf & "93=Informations" & vbLf)
                   Try
                       SSMS_Setup.Common.DefaultLanguage = "FRANÇAIS"
                       Dim Opened As String = MakeHelpPage("fr")
                       Forms.Info.Show()
                       Assert.Equal("Informations", Forms.Info.Text)
                       Assert.Equal("Première utilisation du programme", Forms.Info.Label1.Text)

                       ' Set before the click, so the timer runs at this interval once the click
                       ' starts it. The last assertion waits for the wait cursor to clear.
                       Forms.Info.Timer_ChangeCursor.Interval = 200
                       UI.Click(Forms.Info.LinkLabel1)
                       Assert.True(Application.UseWaitCursor)
                       Assert.True(UI.WaitFor(Function() File.Exists(Opened)))
                       ' EndsWith is used because $0 may carry the working-folder prefix before
                       ' the address parts.
                       Assert.EndsWith("https://www.branelio.com/Help/fr/SSMS_Win11/index.html", File.ReadAllText(Opened).Trim())
                       Assert.True(UI.WaitFor(Function() Not Application.UseWaitCursor))
                   Finally
                       ' Deleted in Finally even on failure, so no later test finds a French
                       ' table.
                       File.Delete(Table)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub LanguageWithoutItsOwnTableReadsEnglishAndAPageThatCannotStartClearsTheWaitCursorAtOnce()
        UI.Run(Sub()
                   Program.Reset()
                   ' No ITALIANO table exists, so both texts below must come from the English
                   ' fallback.
                   SSMS_Setup.Common.DefaultLanguage = "ITALIANO"
                   ' The returned marker path is not needed here. The test checks only what the
                   ' click leaves behind.
                   MakeHelpPage("en")
                   Forms.Info.Show()
                   Assert.Equal("Information", Forms.Info.Text)
                   Assert.Equal("Running the program for the first time", Forms.Info.Label1.Text)

                   UI.Click(Forms.Info.LinkLabel1)
                   ' Checked right after the click with no WaitFor, so the cursor must already be
                   ' cleared when the click returns.
                   Assert.False(Application.UseWaitCursor)
                   Assert.False(Forms.Info.Timer_ChangeCursor.Enabled)
               End Sub)
    End Sub

End Class
