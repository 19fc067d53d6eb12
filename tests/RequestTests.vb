Imports SSMS_Setup

''' <summary>
''' The check runs from a timer because ShowRequest shows its dialog and does not return until the
''' dialog closes.
''' </summary>
Public Class RequestTests

    <Fact>
    Public Sub LongQuestionShowsItsButtonsUnderItsTextWithinTheDialog()
        UI.Run(Sub()
                   Program.Reset()
                   Dim Outside As New List(Of String)
                   Dim Seen As Boolean
                   ' The Using block disposes the timer whether or not the dialog was ever found.
                   Using Look As New Timer With {.Interval = 50}
                       AddHandler Look.Tick, Sub()
                                                 ' The dialog is found by its Name "Request" and by
                                                 ' being visible. Until it appears, each tick
                                                 ' returns.
                                                 Dim Request As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(Open) Open.Name = "Request" AndAlso Open.Visible)
                                                 If Request Is Nothing Then Return
                                                 Look.Stop()
                                                 Dim Dialog As Rectangle = Request.RectangleToScreen(Request.ClientRectangle)
                                                 ' The label and the FlowLayoutPanel of buttons are
                                                 ' looked up inside the dialog's first control.
                                                 Dim Question As Control = Request.Controls(0).Controls.OfType(Of Label)().First()
                                                 For Each Choice As Button In Request.Controls(0).Controls.OfType(Of FlowLayoutPanel)().First().Controls
                                                     Dim Place As Rectangle = Choice.RectangleToScreen(Choice.ClientRectangle)
                                                     ' A button counts as outside if its screen rectangle
                                                     ' is not fully inside the dialog's client area, or
                                                     ' if it starts above the bottom of the question
                                                     ' label.
                                                     If Not Dialog.Contains(Place) OrElse Place.Top < Question.RectangleToScreen(Question.ClientRectangle).Bottom Then Outside.Add(Choice.Text)
                                                 Next
                                                 Seen = True
                                                 ' Closing the dialog lets ShowRequest return, so the
                                                 ' test can finish.
                                                 Request.Close()
                                             End Sub
                       Look.Start()
                       ShowRequest(GetVolText(187), GetVolText(99), GetVolText(100), "", False, 0)
                   End Using
                   ' Seen proves the tick ran. Without it, an empty Outside list would prove
                   ' nothing.
                   Assert.True(Seen)
                   Assert.Empty(Outside)
               End Sub)
    End Sub

End Class
