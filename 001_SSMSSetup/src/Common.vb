''' <summary>
''' What both programs use: the user's language, the question dialog, pauses, settings files and
''' the text rendering of their forms.
''' This file is compiled into ZalroTra as well.
''' </summary>
Public Module Common

    ''' <summary>
    ''' The language chosen in SSMS.ini ([Settings] Language) in the program folder, in capitals as
    ''' the code compares it ("FRANÇAIS", "ITALIANO", "ESPAÑOL", "DEUTSCH"); ENGLISH when unset.
    ''' </summary>
    Public DefaultLanguage As String = New IniFile(Application.StartupPath & "\SSMS.ini").GetString("Settings", "Language", "ENGLISH").ToUpper()

    ''' <summary>
    ''' Shows Ask in a modal dialog with up to three buttons, where an empty caption hides its
    ''' button, and returns the caption of the button clicked, or "" when the dialog is closed
    ''' another way. IconType 1, 2 and 3 show the information, question and warning icons.
    ''' </summary>
    Public Function ShowRequest(ByVal Ask As String, ByVal Button1 As String, ByVal Button2 As String, ByVal Button3 As String, ByVal TopMost As Boolean, ByVal IconType As Integer) As String
        Dim Answer As String = ""
        Using Request As New Form With {.Name = "Request", .Text = Application.ProductName, .TopMost = TopMost, .AutoSize = True,
                .AutoSizeMode = AutoSizeMode.GrowAndShrink, .FormBorderStyle = FormBorderStyle.FixedDialog,
                .StartPosition = FormStartPosition.CenterScreen, .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False}
            Dim Layout As New FlowLayoutPanel With {.AutoSize = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .Padding = New Padding(10)}
            If IconType > 0 Then
                Layout.Controls.Add(New PictureBox With {.Image = {SystemIcons.Information, SystemIcons.Question, SystemIcons.Warning}(IconType - 1).ToBitmap(), .SizeMode = PictureBoxSizeMode.AutoSize})
            End If
            Layout.Controls.Add(New Label With {.Text = Ask, .AutoSize = True, .MaximumSize = New Size(500, 0), .Margin = New Padding(3, 3, 3, 12)})
            Dim Buttons As New FlowLayoutPanel With {.AutoSize = True}
            For Each Caption As String In {Button1, Button2, Button3}
                If Caption <> "" Then
                    Dim Choice As New Button With {.Text = Caption, .AutoSize = True}
                    AddHandler Choice.Click, Sub()
                                                 Answer = Caption
                                                 Request.Close()
                                             End Sub
                    Buttons.Controls.Add(Choice)
                End If
            Next
            Layout.Controls.Add(Buttons)
            Request.Controls.Add(Layout)
            Request.ShowDialog()
        End Using
        Return Answer
    End Function

    Public Sub Sleep(ByVal Milliseconds As Integer)
        Threading.Thread.Sleep(Milliseconds)
    End Sub

End Module

''' <summary>
''' A settings file of [Section] headings and Key=Value lines, read and written as plain text.
''' </summary>
Public Class IniFile

    Private ReadOnly Path As String

    Public Sub New(ByVal Path As String)
        Me.Path = Path
    End Sub

    ''' <summary>
    ''' Returns the value of Key in Section, or DefaultValue when the file, the section or the key
    ''' is missing. Section and key names are matched whatever their case.
    ''' </summary>
    Public Function GetString(ByVal Section As String, ByVal Key As String, ByVal DefaultValue As String) As String
        Dim Lines As List(Of String) = ReadLines()
        Dim At As Integer = FindKey(Lines, Section, Key)
        If At < 0 Then Return DefaultValue
        Return Lines(At).Substring(Lines(At).IndexOf("="c) + 1).Trim()
    End Function

    ''' <summary>
    ''' Sets Key in Section, adding the section or the file when missing; a Value of Nothing
    ''' removes the key.
    ''' </summary>
    Public Sub WriteString(ByVal Section As String, ByVal Key As String, ByVal Value As String)
        Dim Lines As List(Of String) = ReadLines()
        Dim At As Integer = FindKey(Lines, Section, Key)
        If At >= 0 Then
            Lines.RemoveAt(At)
        ElseIf Value Is Nothing Then
            Return
        Else
            Dim Heading As Integer = Lines.FindIndex(Function(Line) IsHeading(Line, Section))
            If Heading < 0 Then
                Lines.Add("[" & Section & "]")
                At = Lines.Count
            Else
                At = Heading + 1
            End If
        End If
        If Value IsNot Nothing Then Lines.Insert(At, Key & "=" & Value)
        IO.File.WriteAllLines(Path, Lines)
    End Sub

    Private Function ReadLines() As List(Of String)
        If Not IO.File.Exists(Path) Then Return New List(Of String)
        Return New List(Of String)(IO.File.ReadAllLines(Path))
    End Function

    Private Shared Function IsHeading(ByVal Line As String, ByVal Section As String) As Boolean
        Return String.Equals(Line.Trim(), "[" & Section & "]", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' The index of the line that holds Key in Section, or -1.
    ''' </summary>
    Private Shared Function FindKey(ByVal Lines As List(Of String), ByVal Section As String, ByVal Key As String) As Integer
        Dim InSection As Boolean
        For i As Integer = 0 To Lines.Count - 1
            Dim Line As String = Lines(i).Trim()
            If Line.StartsWith("[") Then
                InSection = IsHeading(Line, Section)
            ElseIf InSection AndAlso Line.Contains("=") AndAlso String.Equals(Line.Substring(0, Line.IndexOf("="c)).Trim(), Key, StringComparison.OrdinalIgnoreCase) Then
                Return i
            End If
        Next
        Return -1
    End Function

End Class

Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The forms draw their text with GDI+, with which Mono measures and draws self-sizing labels.
        ''' </summary>
        Protected Overloads Shared ReadOnly Property UseCompatibleTextRendering() As Boolean
            Get
                Return True
            End Get
        End Property

    End Class

End Namespace
