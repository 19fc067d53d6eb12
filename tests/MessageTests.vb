Imports System.IO

''' <summary>
''' Messages pass through two files in the program folder: msgout.rtf carries the incoming text and
''' msgin.rtf the user's reply. Reset deletes both before each test.
''' </summary>
Public Class MessageTests

    ''' <summary>
    ''' OnKeyDown is protected, so it is reached by reflection. It raises KeyDown as a key press
    ''' would, with no focus needed.
    ''' </summary>
    Private Shared Sub PressEnter(ByVal Box As Control)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    <Fact>
    Public Sub TeachersMessageIsAddedAndRemovedAndSendWritesTheUsersLine()
        UI.Run(Sub()
                   Program.Reset()
                   ZalroTra.Messaging.MyUserName = "Ann"
                   ' The incoming message is in place before Show, so the window picks it up once
                   ' it is open.
                   File.WriteAllText(Program.InFolder("msgout.rtf"), "{\rtf1\ansi Hello Ann\par}")
                   Dim Window = ZalroTra.My.MyProject.Forms.message
                   Window.Show()
                   Assert.Equal("Message Service", Window.Text)
                   ' The window deletes the incoming file after reading it. WaitFor lets its
                   ' timers run until that happens.
                   Assert.True(UI.WaitFor(Function() Not File.Exists(Program.InFolder("msgout.rtf"))))
                   Assert.Equal("Teacher: Hello Ann", Window.TextConversation.Text)

                   Window.TextMessage.Text = "Thank you"
                   Window.ButtonSend.PerformClick()
                   Dim Sent As New RichTextBox
                   ' The file is loaded into a RichTextBox to get the plain text out of the RTF.
                   ' Trim drops the closing paragraph break.
                   Sent.LoadFile(Program.InFolder("msgin.rtf"))
                   Assert.Equal("Thank you", Sent.Text.Trim())
                   Assert.Equal("Teacher: Hello Ann" & vbCrLf & "Ann: Thank you", Window.TextConversation.Text)
                   Assert.Equal("", Window.TextMessage.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EnterAsksWhetherToSendAndAsksNothingOnAnEmptyBox()
        UI.Run(Sub()
                   Program.Reset()
                   ZalroTra.Messaging.MyUserName = "Ann"
                   Dim Window = ZalroTra.My.MyProject.Forms.message
                   Window.Show()
                   ' The answers are used in turn: the first question gets "Paragraph" and the
                   ' second "Send".
                   Dim Asked As New Answers("Paragraph", "Send")

                   PressEnter(Window.TextMessage)
                   ' The wait is never satisfied on purpose, so for 0.3 s any question the empty
                   ' box might raise would be answered and recorded.
                   UI.WaitFor(Function() False, 0.3)
                   Assert.Empty(Asked.Asked)

                   Window.TextMessage.Text = "Hi"
                   PressEnter(Window.TextMessage)
                   ' The "Paragraph" answer keeps the text and writes no file.
                   Assert.Equal("Hi", Window.TextMessage.Text)
                   Assert.False(File.Exists(Program.InFolder("msgin.rtf")))

                   PressEnter(Window.TextMessage)
                   ' Both Enter presses with text raised the same question. The second, answered
                   ' "Send", wrote the file and added the line.
                   Assert.Equal({"Send this message or start new paragraph?", "Send this message or start new paragraph?"}, Asked.Asked)
                   Assert.True(File.Exists(Program.InFolder("msgin.rtf")))
                   Assert.EndsWith("Ann: Hi", Window.TextConversation.Text)
               End Sub)
    End Sub

End Class
