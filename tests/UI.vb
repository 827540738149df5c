Imports System.Collections.Concurrent
Imports System.IO
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs each test on one thread, the way the program runs its forms: the default form instances
''' and the Windows Forms timers belong to the thread that makes them.
''' </summary>
Friend Module UI

    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim T As New Thread(Sub()
                                For Each Item As Action In Work.GetConsumingEnumerable()
                                    Item()
                                Next
                            End Sub)
        T.IsBackground = True
        T.SetApartmentState(ApartmentState.STA)
        T.Start()
        Return T
    End Function

    Sub Run(ByVal Body As Action)
        Dim Failure As ExceptionDispatchInfo = Nothing
        Using Done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             Body()
                         Catch ex As Exception
                             Failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             CloseForms()
                             Done.Set()
                         End Try
                     End Sub)
            ' A modal message box that nobody closes would stop the run: the test fails instead.
            Assert.True(Done.Wait(60000), "The test did not finish within a minute")
        End Using
        If Failure IsNot Nothing Then Failure.Throw()
    End Sub

    ''' <summary>
    ''' Lets the program work until the condition holds, for at most ms milliseconds.
    ''' </summary>
    Function WaitFor(ByVal Condition As Func(Of Boolean), Optional ByVal ms As Integer = 5000) As Boolean
        If Thread.CurrentThread IsNot Worker Then Return SpinWait.SpinUntil(Condition, ms)
        Dim Watch As Stopwatch = Stopwatch.StartNew()
        Do Until Condition()
            If Watch.ElapsedMilliseconds > ms Then Return False
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Clicks a control the way the mouse does (a text box has no PerformClick).
    ''' </summary>
    Sub Click(ByVal Target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Starts the program's own Form1 with the settings' defaults, as MyApplication shows it, and
    ''' lets its load finish: Dialog1 comes when no controller is connected.
    ''' </summary>
    Function StartProgram(Optional ByVal Port As String = Nothing) As Form1
        DemoMode = False
        Cont = False
        My.MySettings.Default.Reload()
        If Port IsNot Nothing Then
            My.MySettings.Default.PortName = Port
            My.MySettings.Default.AutoConnectStat = True
        End If
        Dim Program As Form1 = My.MyProject.Forms.Form1
        Program.Show()
        Assert.True(WaitFor(Function() Program.Opacity = 1 Or My.MyProject.Forms.Dialog1.Visible))
        Return Program
    End Function

    ''' <summary>
    ''' Starts the program in demo mode through Dialog1, as a user with no controller does.
    ''' </summary>
    Function StartDemo() As Form1
        Dim Program As Form1 = StartProgram()
        My.MyProject.Forms.Dialog1.OK_Button.PerformClick()
        Return Program
    End Function

    Private Sub CloseForms()
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
            Open.Close()
        Next
        My.MySettings.Default.Reload()
    End Sub

End Module
