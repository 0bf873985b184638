Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one UI thread, the thread whose My.Forms default instance of fclsMain
''' is the program's main window (the user controls and other forms reach it as fclsMain.X).
''' The first call starts the main form as the program does: Show runs its Load (Setup, Startup).
''' </summary>
Public Module TestApp
    Private ReadOnly Started As New ManualResetEvent(False)
    Private UiThread As Thread
    Private Ctx As SynchronizationContext
    Private UiError As Exception

    ''' <summary>The program's main form (default instance); use it only inside Run.</summary>
    Public ReadOnly Property Main As fclsMain
        Get
            Return FlightModelManager.My.MyProject.Forms.fclsMain
        End Get
    End Property

    ''' <summary>Runs action on the UI thread and rethrows what it threw, or what an event handler threw meanwhile.</summary>
    Public Sub Run(action As Action, Optional timeoutSeconds As Integer = 120)
        StartUi()
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        Ctx.Post(Sub()
                     Try
                         If Not Main.Visible Then ModalsShown(AddressOf Main.Show) ' the test host's own arguments are no file: its Caution box is closed
                         action()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub, Nothing)
        If Not done.WaitOne(timeoutSeconds * 1000) Then Throw New TimeoutException("The UI thread is blocked (a dialog or message box waits).")
        If failure Is Nothing Then failure = Interlocked.Exchange(UiError, Nothing)
        If failure IsNot Nothing Then Throw New Exception("On the UI thread: " & failure.Message, failure)
    End Sub

    ''' <summary>Runs func on the UI thread and gives back its result.</summary>
    Public Function Run(Of T)(func As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = func())
        Return result
    End Function

    ''' <summary>Lets the UI thread handle its messages and timers for the given time.</summary>
    Public Sub Pump(milliseconds As Integer)
        Dim stopAt = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < stopAt
            Run(Sub() Application.DoEvents())
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Runs action on the UI thread while a timer closes each modal window it shows; returns their count.</summary>
    Public Function ModalsShown(action As Action) As Integer
        Dim n = 0
        Dim t As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each w In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                   n += 1
                                   w.Close()
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Dispose()
        End Try
        Return n
    End Function

    ''' <summary>Calls a method of an object (Private included) by name.</summary>
    Public Function CallPrivate(target As Object, name As String, ParamArray args() As Object) As Object
        Dim m = target.GetType().GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.FlattenHierarchy, Nothing, args.Select(Function(a) a.GetType()).ToArray(), Nothing)
        If m Is Nothing Then m = target.GetType().GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
        Try
            Return m.Invoke(target, args)
        Catch ex As Reflection.TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>The sample table files (tests/samples).</summary>
    Public Function SampleDir() As String
        Return Path.Combine(SourceDir(), "samples")
    End Function

    ''' <summary>The stand-in installation's aircraft folder, with sample.dat and sample_afm.dat.</summary>
    Public Function AircraftDir() As String
        Return Path.Combine(SourceDir(), "..", "stubs", "falcon", "Data", "Sim", "ACDATA")
    End Function

    Private Function SourceDir(<Runtime.CompilerServices.CallerFilePath> Optional here As String = "") As String
        Return Path.GetDirectoryName(here)
    End Function

    ''' <summary>A folder of its own for one test's files.</summary>
    Public Function TempDir() As String
        Dim d = Path.Combine(Path.GetTempPath(), "fmm-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    Private Sub StartUi()
        SyncLock Started
            If UiThread Is Nothing Then
                UiThread = New Thread(Sub()
                                          Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
                                          AddHandler Application.ThreadException, Sub(s, e) UiError = e.Exception
                                          SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                          Ctx = SynchronizationContext.Current
                                          Started.Set()
                                          Application.Run()
                                      End Sub)
                UiThread.SetApartmentState(ApartmentState.STA)
                UiThread.IsBackground = True
                UiThread.Start()
            End If
        End SyncLock
        Started.WaitOne()
    End Sub
End Module
