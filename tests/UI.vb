Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's steps as the programs run them, on a user interface thread where the forms'
''' timers and queued calls work while the test waits.
''' </summary>
Public Module UI

    <Runtime.InteropServices.DllImport("__Internal")>
    Private Function mono_runtime_set_main_args(ByVal argc As Integer, ByVal argv As String()) As Integer
    End Function

    Private Invoker As Control

    ''' <summary>
    ''' The programs find their files in Application.StartupPath, the folder of the process's first
    ''' argument. Under the test host that names the host's folder, so Mono is told that the
    ''' process runs from this test folder, where the programs' files are copied. Mono runs the
    ''' timers of the first thread that shows a form only, and in dialogs only under a running
    ''' application, so every test runs on one thread that runs one, as the programs do.
    ''' </summary>
    Sub New()
        mono_runtime_set_main_args(1, {IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Tests.dll")})
        Dim Ready As New ManualResetEventSlim
        Dim Made As Control = Nothing
        Dim Worker As New Thread(Sub()
                                     Made = New Control
                                     Made.CreateControl()
                                     Ready.Set()
                                     Application.Run(New ApplicationContext)
                                 End Sub)
        Worker.IsBackground = True
        Worker.SetApartmentState(ApartmentState.STA)
        Worker.Start()
        Ready.Wait()
        Invoker = Made
    End Sub

    ''' <summary>
    ''' Runs Steps; what they leave open is closed after, and the programs' default forms are
    ''' dropped, so that the next test makes its own.
    ''' </summary>
    Public Sub Run(ByVal Steps As Action)
        Dim Failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim Finished As New ManualResetEventSlim
        Invoker.BeginInvoke(New MethodInvoker(Sub()
                     Try
                         Steps()
                     Catch ex As Exception
                         Failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                     Finally
                         Answers.StopAll()
                         EndStandIns()
                         For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                             Open.Dispose()
                         Next
                         For Each Forms As Object In {SSMS_Setup.My.MyProject.Forms, ZalroTra.My.MyProject.Forms}
                             For Each Made As Reflection.PropertyInfo In Forms.GetType().GetProperties()
                                 Made.SetValue(Forms, Nothing)
                             Next
                         Next
                         Finished.Set()
                     End Try
                 End Sub))
        Finished.Wait()
        If Failure IsNot Nothing Then Failure.Throw()
    End Sub

    ''' <summary>
    ''' Ends the stand-ins of the sound panel and the companion program that a test started.
    ''' </summary>
    Private Sub EndStandIns()
        For Each Running As Process In Process.GetProcesses()
            Dim CommandLine As String = ""
            Try
                CommandLine = IO.File.ReadAllText("/proc/" & Running.Id & "/cmdline")
            Catch ex As Exception
            End Try
            If CommandLine.Contains("rundll32.exe") OrElse CommandLine.Contains("syswimap.exe") Then Running.Kill()
        Next
    End Sub

    ''' <summary>
    ''' Lets the forms work until Done holds, for at most Seconds, and says whether it holds.
    ''' </summary>
    Public Function WaitFor(ByVal Done As Func(Of Boolean), Optional ByVal Seconds As Double = 10) As Boolean
        Dim Deadline As Date = Now.AddSeconds(Seconds)
        While Not Done() AndAlso Now < Deadline
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return Done()
    End Function

    ''' <summary>
    ''' Raises a control's Click, as a click of the mouse does.
    ''' </summary>
    Public Sub Click(ByVal Target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

End Module

''' <summary>
''' Answers, in turn, the questions the programs ask with ShowRequest, by clicking the button of
''' the given caption, and the file dialog, by choosing the file named; keeps the texts asked. A
''' question left without an answer is closed, as if no button were clicked.
''' </summary>
Public Class Answers

    Public ReadOnly Asked As New List(Of String)
    Private ReadOnly Pending As Queue(Of String)
    Private WithEvents Clock As New Windows.Forms.Timer With {.Interval = 50}

    Private Shared ReadOnly Running As New List(Of Answers)

    Public Sub New(ParamArray Captions As String())
        Pending = New Queue(Of String)(Captions)
        Clock.Start()
        Running.Add(Me)
    End Sub

    ''' <summary>
    ''' Ends the answering at the end of a test.
    ''' </summary>
    Public Shared Sub StopAll()
        For Each Answering As Answers In Running
            Answering.Clock.Dispose()
        Next
        Running.Clear()
    End Sub

    Public ReadOnly Property Left As Integer
        Get
            Return Pending.Count
        End Get
    End Property

    Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
        Dim Chooser As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(Open) Open.GetType().Name = "DialogForm" AndAlso Open.Visible)
        If Chooser IsNot Nothing AndAlso Pending.Count > 0 Then
            AllControls(Chooser).Where(Function(Box) Box.GetType() Is GetType(ComboBox)).Last().Text = Pending.Dequeue()
            AllControls(Chooser).OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
            Return
        End If
        Dim Request As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(Open) Open.Name = "Request" AndAlso Open.Visible)
        If Request Is Nothing Then Return
        If Pending.Count = 0 AndAlso Running.Last() IsNot Me Then Return
        Dim Controls As List(Of Control) = AllControls(Request)
        Asked.Add(Controls.OfType(Of Label)().First().Text)
        Dim Choice As Button = Controls.OfType(Of Button)().FirstOrDefault(Function(b) Pending.Count > 0 AndAlso b.Text = Pending.Peek())
        If Choice Is Nothing Then
            Request.Close()
        Else
            Pending.Dequeue()
            Choice.PerformClick()
        End If
    End Sub

    Private Shared Function AllControls(ByVal Parent As Control) As List(Of Control)
        Dim Found As New List(Of Control)
        For Each Child As Control In Parent.Controls
            Found.Add(Child)
            Found.AddRange(AllControls(Child))
        Next
        Return Found
    End Function

End Class
