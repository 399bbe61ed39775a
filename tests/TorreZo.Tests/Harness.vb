Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports TorreZo.My

' One port and one form at a time
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on one thread, as the program runs: the default TorreZo instance that the modules
''' reach belongs to the thread that made it. Message boxes that a step shows are answered, and
''' their texts kept.
''' </summary>
Module Harness
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly UiThread As Thread = StartUiThread()
    Public ReadOnly Boxes As New List(Of String)

    Private Function StartUiThread() As Thread
        Dim worker As New Thread(Sub()
                                     For Each body In Work.GetConsumingEnumerable()
                                         body()
                                     Next
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.IsBackground = True
        worker.Start()
        Return worker
    End Function

    Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "torrezo-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ' The folder holds the ID hash file; a new form is shown there and disposed after the body
    Sub OnForm(body As Action(Of Global.TorreZo.TorreZo), Optional folder As String = Nothing)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim
        Work.Add(Sub()
                     Directory.SetCurrentDirectory(If(folder, NewFolder()))
                     Boxes.Clear()
                     Global.TorreZo.UnitNum = 0
                     MySettings.Default.Reset()
                     Dim form = MyProject.Forms.TorreZo
                     Try
                         Answering(Sub() form.Show())
                         body(form)
                     Catch ex As Exception
                         failure = ex
                     Finally
                         form.SerialPort.Close()
                         form.Dispose()
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Runs a step, answering OK to each message box it shows
    Sub Answering(body As Action)
        Dim answer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler answer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                        Boxes.Add(box.Text & ": " & box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                        box.DialogResult = DialogResult.OK
                                    Next
                                End Sub
        answer.Start()
        Try
            body()
            Application.DoEvents()
        Finally
            answer.Dispose()
        End Try
    End Sub

    ' Clicks the stand-in's port, which opens it and configures the radio
    Sub Connect(form As Global.TorreZo.TorreZo)
        Answering(Sub() form.listCOM.SelectedItem = StandIn.Port)
    End Sub

    ' Lets the form's timers run for a while
    Sub Pump(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub
End Module
