Imports System.Collections.Concurrent

''' <summary>
''' Starts the device stand-in from stubs/ on a pseudo-terminal pair whose near end shows in the
''' port list as Port, and keeps the lines it prints.
''' </summary>
Public Class StandIn
    Implements IDisposable

    Public Const Port As String = "/dev/ttyUSB_TorreZoTest"
    Public ReadOnly Lines As New ConcurrentQueue(Of String)
    Public ReadOnly Far As String = Path.Combine(Path.GetTempPath(), "torrezo-far-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Processes As New List(Of Process)

    Public Sub New()
        Dim top = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(top, "stubs"))
            top = Path.GetDirectoryName(top.TrimEnd("/"c))
        Loop
        Start("socat", $"pty,raw,echo=0,link={Port} pty,raw,echo=0,link={Far}")
        Do Until File.Exists(Far)
            Thread.Sleep(20)
        Loop
        Start("mono", $"{top}/stubs/DeviceStub/bin/Debug/net48/DeviceStub.exe {Far} {top}/stubs/device.txt")
        Assert.True(Saw("ready on"))
    End Sub

    Private Sub Start(program As String, arguments As String)
        Dim info As New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Dim started = Process.Start(info)
        AddHandler started.OutputDataReceived, Sub(sender, e) If e.Data IsNot Nothing Then Lines.Enqueue(e.Data)
        started.BeginOutputReadLine()
        Processes.Add(started)
    End Sub

    ' Waits a little for a line that starts with the given text
    Public Function Saw(start As String) As Boolean
        Dim until = DateTime.Now.AddSeconds(3)
        Do Until Lines.Any(Function(l) l.StartsWith(start))
            If DateTime.Now > until Then Return False
            Thread.Sleep(20)
        Loop
        Return True
    End Function

    Public Sub Expect(start As String)
        If Not Saw(start) Then Assert.Fail("The stand-in printed no " & start & " but:" & vbLf & String.Join(vbLf, Lines))
    End Sub

    ' Stops the stand-in program; the pseudo-terminal pair stays until Dispose
    Public Sub [Stop]()
        Kill(Processes(1))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Processes.ForEach(AddressOf Kill)
        File.Delete(Port)
    End Sub

    Private Shared Sub Kill(running As Process)
        If Not running.HasExited Then running.Kill()
        running.WaitForExit()
    End Sub
End Class
