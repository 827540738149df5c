Imports System.IO
Imports System.Threading

''' <summary>
''' A program started for a test (socat's pty pair, the controller stand-in, the SMTP server),
''' with what it prints. Disposing it stops it.
''' </summary>
Friend Class Started
    Implements IDisposable

    Private ReadOnly Processes As New List(Of Process)
    Private ReadOnly Output As New Text.StringBuilder

    ''' <summary>
    ''' socat's pty pair (/dev/ttyUSB0 for the program) and, unless Model is Nothing, the controller
    ''' stand-in on it.
    ''' </summary>
    Shared Function Controller(Optional ByVal Model As String = "REMO1") As Started
        Dim Device As New Started()
        Try
            File.Delete("/tmp/remo-device")
            Device.Start("socat", "pty,raw,echo=0,link=/dev/ttyUSB0 pty,raw,echo=0,link=/tmp/remo-device")
            Assert.True(SpinWait.SpinUntil(Function() File.Exists("/tmp/remo-device"), 5000), Device.Printed)
            If Model Is Nothing Then Return Device
            Device.Start("mono", """" & Path.Combine(Path.GetDirectoryName(GetType(Started).Assembly.Location), "Controller.exe") & """ /tmp/remo-device " & Model)
            Assert.True(Device.WaitFor("Controller stand-in", 1, 15000), Device.Printed)
            Return Device
        Catch
            Device.Dispose()
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Writes a short silent WAV file (8 kHz, 8 bit, mono) and returns its path.
    ''' </summary>
    Shared Function Wav() As String
        Dim WavPath As String = Path.Combine(Path.GetTempPath(), "remote-outlet-test.wav")
        Using Writer As New BinaryWriter(File.Create(WavPath))
            Writer.Write(Text.Encoding.ASCII.GetBytes("RIFF"))
            Writer.Write(36 + 800)
            Writer.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
            Writer.Write(16)
            Writer.Write(CShort(1))
            Writer.Write(CShort(1))
            Writer.Write(8000)
            Writer.Write(8000)
            Writer.Write(CShort(1))
            Writer.Write(CShort(8))
            Writer.Write(Text.Encoding.ASCII.GetBytes("data"))
            Writer.Write(800)
            Writer.Write(Enumerable.Repeat(CByte(128), 800).ToArray())
        End Using
        Return WavPath
    End Function

    Sub Start(ByVal FileName As String, ByVal Arguments As String)
        Dim Info As New ProcessStartInfo(FileName, Arguments)
        Info.UseShellExecute = False
        Info.RedirectStandardOutput = True
        Info.RedirectStandardError = True
        Info.EnvironmentVariables.Remove("LD_PRELOAD")
        Dim Child As New Process()
        Child.StartInfo = Info
        AddHandler Child.OutputDataReceived, AddressOf Received
        AddHandler Child.ErrorDataReceived, AddressOf Received
        Child.Start()
        Child.BeginOutputReadLine()
        Child.BeginErrorReadLine()
        Processes.Add(Child)
    End Sub

    Private Sub Received(ByVal sender As Object, ByVal e As DataReceivedEventArgs)
        SyncLock Output
            Output.AppendLine(e.Data)
        End SyncLock
    End Sub

    ReadOnly Property Printed As String
        Get
            SyncLock Output
                Return Output.ToString()
            End SyncLock
        End Get
    End Property

    ''' <summary>
    ''' Lets the program work until the text has been printed Times times.
    ''' </summary>
    Function WaitFor(ByVal Text As String, Optional ByVal Times As Integer = 1, Optional ByVal ms As Integer = 5000) As Boolean
        Return UI.WaitFor(Function() (Printed.Length - Printed.Replace(Text, "").Length) \ Text.Length >= Times, ms)
    End Function

    Sub Dispose() Implements IDisposable.Dispose
        Processes.Reverse()
        For Each Child As Process In Processes
            If Not Child.HasExited Then Process.Start("kill", Child.Id.ToString()).WaitForExit()
            Child.WaitForExit(5000)
        Next
    End Sub

End Class
