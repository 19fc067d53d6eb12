''' <summary>
''' Runs a chat window that exchanges messages through RTF files in SSMDirectory. Outgoing text is
''' saved to msgin.rtf, while Timer1 polls for msgout.rtf, appends its text to the conversation
''' under a localized teacher label, and then deletes it. The Enter key and the Send button both go
''' through SendMessage, and Enter first asks whether to send or to start a paragraph. Captions and
''' prefixes come from DefaultLanguage, and any unrecognized value falls back to English.
''' </summary>
Public Class message
    ''' <summary>
    ''' Set only after an Enter-key send leaves the box empty; the next Timer1 tick empties
    ''' TextMessage once more and resets the flag.
    ''' </summary>
    Dim ClearText As Boolean
    Dim Counter As Integer

    ''' <summary>
    ''' Focus is redirected so keystrokes always land in the message box rather than the
    ''' conversation.
    ''' </summary>
    Private Sub TextConversation_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextConversation.GotFocus
        TextMessage.Focus()
    End Sub

    ''' <summary>
    ''' Each tick adds the trimmed text of msgout.rtf as a new conversation line, for example
    ''' "Teacher: hello" in English or "Professeur : bonjour" in French.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim OtherName As String
        If DefaultLanguage = "FRANÇAIS" Then
            OtherName = "Professeur"
        ElseIf DefaultLanguage = "ITALIANO" Then
            OtherName = "Professore"
        ElseIf DefaultLanguage = "ESPAÑOL" Then
            OtherName = "Profesor"
        ElseIf DefaultLanguage = "DEUTSCH" Then
            OtherName = "Lehrer/in"
        Else
            OtherName = "Teacher"
        End If
        Dim FrenchPonct As String
        ' French puts a space before the colon, matching the prefix SendMessage writes for the
        ' user's own lines.
        If DefaultLanguage = "FRANÇAIS" Then
            FrenchPonct = " : "
        Else
            FrenchPonct = ": "
        End If

        ' The pending clear runs before incoming text is handled and happens only once for each
        ' time the flag is set.
        If ClearText Then
            ClearText = False
            TextMessage.Text = Nothing
        End If


        If IO.File.Exists(SSMDirectory & "\msgout.rtf") Then
            ' Any exception while loading, pausing or deleting is ignored, so a file that stays on
            ' disk is read again on a later tick.
            Try
                Dim MyLine As String
                RichTextBox1.LoadFile(SSMDirectory & "\msgout.rtf")
                MyLine = RichTextBox1.Text
                ' An empty file adds nothing to the conversation but still reaches the deletion
                ' below.
                If MyLine <> Nothing Then
                    Dim MyConversation As String = TextConversation.Text
                    ' The first line of an empty conversation is written without a leading line
                    ' break.
                    If MyConversation = Nothing Then
                        TextConversation.Text = OtherName & FrenchPonct & MyLine.Trim
                    Else
                        TextConversation.Text = MyConversation & vbCrLf & OtherName & FrenchPonct & MyLine.Trim
                    End If

                End If
                Sleep(100)
                ' Only the bare file name is passed here, not the SSMDirectory path used to load
                ' it.
                DeleteFile("msgout.rtf")
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub ButtonSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSend.Click
        SendMessage()
    End Sub

    Private Sub TextMessage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextMessage.KeyDown
        ' Keys pressed in an empty box do nothing here, so Enter only prompts when there is text
        ' to send.
        If TextMessage.Text <> Nothing Then
            Dim MyQuestion As String
            Dim MySend As String
            Dim MyParaph As String

            If DefaultLanguage = "FRANÇAIS" Then
                MyQuestion = "Envoyer ce message ou commencer un nouveau paragraphe ?"
                MySend = "Envoyer"
                MyParaph = "paragraphe"
            ElseIf DefaultLanguage = "ITALIANO" Then
                MyQuestion = "Invia questo messaggio o inizia un nuovo paragrafo?"
                MySend = "Invia"
                MyParaph = "paragrafo"
            ElseIf DefaultLanguage = "ESPAÑOL" Then
                MyQuestion = "Envíar este mensaje o comenzar un nuevo párrafo?"
                MySend = "Enviar"
                MyParaph = "párrafo"
            ElseIf DefaultLanguage = "DEUTSCH" Then
                MyQuestion = "Senden Sie diese Nachricht oder beginnen Sie einen neuen Absatz?"
                MySend = "Senden"
                MyParaph = "Absatz"
            Else
                MyQuestion = "Send this message or start new paragraph?"
                MySend = "Send"
                MyParaph = "Paragraph"
            End If

            If e.KeyCode = Keys.Enter Then
                ' ShowRequest's result is compared with the Send caption, and any other answer is
                ' treated as the paragraph choice, which just returns focus to the box.
                Dim RetMsg As String = ShowRequest(MyQuestion, MySend, MyParaph, "", False, 0)
                If RetMsg = MySend Then
                    SendMessage()
                    ' This is true only when SendMessage succeeded, because a failed save leaves
                    ' the text in the box.
                    ClearText = (TextMessage.Text = Nothing)
                Else
                    TextMessage.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the box's rich text to msgin.rtf, then moves the trimmed text into the conversation as
    ''' "MyUserName: text" and empties the box.
    ''' </summary>
    Private Sub SendMessage()
        Dim MyLine As String = TextMessage.Text
        If MyLine <> Nothing Then
            Try
                ' SaveFile replaces any earlier msgin.rtf. On a failed save the text stays in the
                ' box and does not move into the conversation.
                TextMessage.SaveFile(SSMDirectory & "\msgin.rtf")
            Catch ex As Exception
                Exit Sub
            End Try

            ' The box is emptied only after the save has succeeded.
            TextMessage.Text = Nothing

            If DefaultLanguage = "FRANÇAIS" Then
                ' A line break is always added first, so a message sent into an empty conversation
                ' starts after a blank line, unlike incoming lines.
                TextConversation.Text = TextConversation.Text & vbCrLf & MyUserName & " : " & MyLine.Trim
            Else
                TextConversation.Text = TextConversation.Text & vbCrLf & MyUserName & ": " & MyLine.Trim
            End If

            TextMessage.Focus()
        End If

    End Sub

    Private Sub message_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        TextMessage.Text = Nothing
        TextConversation = Nothing
    End Sub

    Private Sub ButtonGetFocus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetFocus.Click
        ' The button is hidden after its first click, and focus moves to the message box.
        ButtonGetFocus.Visible = False
        TextMessage.Focus()
    End Sub
    Private Sub message_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The captions use the same four language checks as the rest of the form, and any other
        ' value gets the English text.
        If DefaultLanguage = "DEUTSCH" Then
            Me.Text = "Messaging"
            ButtonGetFocus.Text = "Klicken Sie hier, um zu antworten. "
            LabelTypeMessage.Text = "Geben Sie Ihre Nachricht in das Rechteck unten ein und klicken Sie auf 'Nachricht senden'."
            ButtonSend.Text = "Nachricht senden"
            LabelConversation.Text = "Gespräch ..."
        ElseIf DefaultLanguage = "ESPAÑOL" Then
            Me.Text = "Mensajería"
            ButtonGetFocus.Text = "Haga clic aquí para responder."
            LabelTypeMessage.Text = "Escriba su mensaje en el rectángulo de abajo y haga clic en 'Enviar mensaje'."
            ButtonSend.Text = "Enviar mensaje"
            LabelConversation.Text = "Conversación ..."
        ElseIf DefaultLanguage = "FRANÇAIS" Then
            Me.Text = "Messagerie"
            ButtonGetFocus.Text = "Cliquez ici pour répondre."
            LabelTypeMessage.Text = "Tapez votre message dans le rectangle ci-dessous et cliquez sur 'Envoyer un message'."
            ButtonSend.Text = "Envoyer un message"
            LabelConversation.Text = "Conversation ..."
        ElseIf DefaultLanguage = "ITALIANO" Then
            Me.Text = "Messaggistica"
            ButtonGetFocus.Text = "Clicca qui per rispondere."
            LabelTypeMessage.Text = "Scrivi il tuo messaggio nel rettangolo qui sotto e cliccare su 'Inviare messaggio'."
            ButtonSend.Text = "Inviare messaggio"
            LabelConversation.Text = "Conversazione ..."
        Else
            Me.Text = "Message Service"
            ButtonGetFocus.Text = "Click here to reply."
            LabelTypeMessage.Text = "Type your message in the rectangle below and click on 'Send message'."
            ButtonSend.Text = "Send message"
            LabelConversation.Text = "Conversation ..."
        End If
    End Sub

End Class
