Imports System.Collections.Concurrent
Imports System.IO
Imports System.Threading
Imports QuaneFen.GLOBALS

' The forms share globals, and each thread has its own default form instances.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The instrument stand-in on the line that the program opens as COM1, started once for all tests.
''' </summary>
Public Class Instrument
    Implements IDisposable

    Private ReadOnly Socat As Process
    Private Device As Process
    Private ReadOnly Output As New List(Of String)

    Public Sub New()
        File.Delete("COM1")
        File.Delete("INSTRUMENT")
        Socat = Process.Start(New ProcessStartInfo("socat", "pty,link=COM1,raw,echo=0 pty,link=INSTRUMENT,raw,echo=0") With {.UseShellExecute = False})
        For Tries = 1 To 50
            If File.Exists("COM1") And File.Exists("INSTRUMENT") Then Exit For
            Thread.Sleep(100)
        Next
        Start()
    End Sub

    Public Sub Start()
        Dim Mark As Integer = Count()
        Device = New Process With {.StartInfo = New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Instrument.exe") & """ ./INSTRUMENT") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True, .RedirectStandardError = True}}
        Dim Collect As DataReceivedEventHandler = Sub(s, e)
                                                      If e.Data IsNot Nothing Then SyncLock Output : Output.Add(e.Data) : End SyncLock
                                                  End Sub
        AddHandler Device.OutputDataReceived, Collect
        AddHandler Device.ErrorDataReceived, Collect
        Device.Start()
        Device.BeginOutputReadLine()
        Device.BeginErrorReadLine()
        WaitFor(Mark, Function(Line) Line.StartsWith("Instrument stand-in on"))
    End Sub

    Public Sub [Stop]()
        Device.Kill()
        Device.WaitForExit()
    End Sub

    ''' <summary>
    ''' Types ADDRESS=VALUE lines on the stand-in's input and waits until each is set.
    ''' </summary>
    Public Sub SetRegisters(ParamArray Settings() As String)
        For Each Setting In Settings
            Dim Mark As Integer = Count()
            Device.StandardInput.WriteLine(Setting)
            WaitFor(Mark, Function(Line) Line = "Set " & Setting)
        Next
    End Sub

    Public Function Count() As Integer
        SyncLock Output
            Return Output.Count
        End SyncLock
    End Function

    ''' <summary>
    ''' The lines the stand-in printed from Mark on: one for each request it answered.
    ''' </summary>
    Public Function LinesSince(ByVal Mark As Integer) As List(Of String)
        SyncLock Output
            Return Output.Skip(Mark).ToList()
        End SyncLock
    End Function

    Private Sub WaitFor(ByVal Mark As Integer, ByVal Wanted As Func(Of String, Boolean))
        For Tries = 1 To 100
            If LinesSince(Mark).Any(Wanted) Then Exit Sub
            Thread.Sleep(100)
        Next
        Throw New TimeoutException("The instrument stand-in did not answer: " & String.Join(" | ", LinesSince(0)))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Device.HasExited Then [Stop]()
        Socat.Kill()
    End Sub

End Class

<CollectionDefinition("Instrument")>
Public Class InstrumentCollection
    Implements ICollectionFixture(Of Instrument)
End Class

''' <summary>
''' Runs the program's form code on one thread, answers its message boxes and drives its screens as
''' a user does.
''' </summary>
Module Harness

    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()
    Private MainStarted As Boolean = False

    Private Function StartWorker() As Thread
        Dim UIThread As New Thread(Sub()
                                       For Each Item In Work.GetConsumingEnumerable()
                                           Item()
                                       Next
                                   End Sub) With {.IsBackground = True}
        UIThread.SetApartmentState(ApartmentState.STA)
        UIThread.Start()
        Return UIThread
    End Function

    Public ReadOnly Property Forms As QuaneFen.My.MyProject.MyForms
        Get
            Return QuaneFen.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs Body on the forms' thread and hands back what it throws.
    ''' </summary>
    Public Sub OnUI(ByVal Body As Action)
        Dim Failure As Exception = Nothing
        Dim Done As New ManualResetEventSlim
        Work.Add(Sub()
                     Try
                         Body()
                     Catch ex As Exception
                         Failure = ex
                     Finally
                         Done.Set()
                     End Try
                 End Sub)
        If Not Done.Wait(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("The forms' thread is still busy, maybe behind a message box.")
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ''' <summary>
    ''' Runs Body while a timer answers every message box or file dialog with the button named Answer,
    ''' and returns the boxes' captions.
    ''' </summary>
    Public Function Answering(ByVal Answer As String, ByVal Body As Action) As List(Of String)
        Dim Captions As New List(Of String)
        Using Closer As New Windows.Forms.Timer With {.Interval = 200}
            AddHandler Closer.Tick, Sub()
                                        For Each Box In Application.OpenForms.Cast(Of Form)().Where(Function(f) {"MessageBoxForm", "DialogForm"}.Contains(f.GetType().Name)).ToList()
                                            Captions.Add(Box.Text)
                                            Box.Controls.OfType(Of Button)().First(Function(b) b.Text = Answer).PerformClick()
                                        Next
                                    End Sub
            Closer.Start()
            Body()
        End Using
        Return Captions
    End Function

    ''' <summary>
    ''' The connect console's job: choose a port and a slave address and click Connect.
    ''' </summary>
    Public Function Connect(ByVal Port As Integer, ByVal Slave As Integer) As List(Of String)
        With Forms.frmCONNECT
            .Show()
            .comboCOMMNUM.SelectedItem = Port
            .comboSLAVEADDR.SelectedItem = Slave
            Return Answering("OK", Sub() .btnCONNECT.PerformClick())
        End With
    End Function

    ''' <summary>
    ''' Connected on port 1 to slave 1 and past Continue, with the poll timer stopped so that each
    ''' test runs the poll itself.
    ''' </summary>
    Public Sub MainScreen()
        If Not CommPort.IsOpen OrElse PELTABEXVariables.SlaveAddr <> 1 Then
            Init()
            Connect(1, 1)
            Assert.True(Forms.frmCONNECT.btnCONTINUE.Enabled)
        End If
        If Not MainStarted Then
            Forms.frmCONNECT.btnCONTINUE.PerformClick()
            MainStarted = True
        End If
        Forms.frmMAIN.tmrPOLL.Stop()
    End Sub

    ''' <summary>
    ''' One tick of the main screen's once-a-second poll.
    ''' </summary>
    Public Sub Poll()
        GetType(frmMAIN).GetMethod("tmrPOLL_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(Forms.frmMAIN, {Nothing, EventArgs.Empty})
    End Sub

End Module
