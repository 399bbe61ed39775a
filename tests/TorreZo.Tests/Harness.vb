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

    ' A new folder whose ID hash file holds these IDs
    Function SavedIDFile(id0 As Integer, id1 As Integer, id2 As Integer) As String
        Dim folder = NewFolder()
        OnForm(Sub(form)
                   form.UpDwnID0.Value = id0
                   form.UpDwnID1.Value = id1
                   form.UpDwnID2.Value = id2
                   form.WriteIDhash("rc4m.idh")
               End Sub, folder)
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

    ' Runs a step, answering OK to each message box it shows and giving the file to a file dialog
    Sub Answering(body As Action, Optional fileName As String = Nothing)
        Dim answer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler answer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                        Boxes.Add(box.Text & ": " & box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                        box.DialogResult = DialogResult.OK
                                    Next
                                    For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "DialogForm").ToList()
                                        Dim parts = Descendants(dialog)
                                        parts.OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                                        parts.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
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

    Private Function Descendants(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) Descendants(c).Prepend(c))
    End Function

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
