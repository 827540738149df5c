' Stand-in for the Remote_Outlet serial controller (a device, not rebuilt here): a console program
' that holds the device end of a pty pair made by socat and answers the program's commands the
' way the controller does. It prints each command it gets, with the time, and the 12 receivers'
' state.
'
' Usage: mono Controller.exe [device path, default /tmp/remo-device] [model, default REMO1]
' A model holding REMO2A is the two-receiver device; a model without REMO is not recognised.
'
' Commands (one character each, "R" followed by three digits):
'   S     model, answered as "<model>*"        v     firmware version, answered as "1.0*"
'   g     auto status and module LED on        d     module LED off
'   !     all 12 receivers OFF                 @     all 12 receivers ON
'   Rcrs  channel c (1-4), receiver r (1-3), s = 1 ON or 0 OFF, e.g. "R321" turns Ch3 R2 ON
Imports System.IO

Module Controller

    Private ReadOnly Receivers(11) As Boolean

    Sub Main(ByVal Args() As String)
        Dim DevicePath As String = If(Args.Length > 0, Args(0), "/tmp/remo-device")
        Dim Model As String = If(Args.Length > 1, Args(1), "REMO1")
        ' Separate streams for reading and answering: a shared buffer would send read bytes back.
        Using Device As New FileStream(DevicePath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1),
              Output As New FileStream(DevicePath, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
            Console.WriteLine("Controller stand-in " & Model & " on " & DevicePath)
            Do
                Dim Command As Integer = Device.ReadByte()
                If Command = -1 Then Exit Do
                Select Case ChrW(Command)
                    Case "S"c
                        Answer(Output, "S", Model)
                    Case "v"c
                        Answer(Output, "v", "1.0")
                    Case "g"c
                        Say("g: auto status and module LED ON")
                    Case "d"c
                        Say("d: module LED OFF")
                    Case "!"c
                        SetAll(False)
                        Say("!: all receivers OFF")
                        PrintReceivers()
                    Case "@"c
                        SetAll(True)
                        Say("@: all receivers ON")
                        PrintReceivers()
                    Case "R"c
                        Switch(Device)
                    Case Else
                        Say("unknown command " & Command)
                End Select
            Loop
        End Using
    End Sub

    Private Sub Answer(ByVal Device As FileStream, ByVal Command As String, ByVal Reply As String)
        Dim Bytes() As Byte = Text.Encoding.ASCII.GetBytes(Reply & "*")
        Device.Write(Bytes, 0, Bytes.Length)
        Device.Flush()
        Say(Command & ": answered " & Reply & "*")
    End Sub

    Private Sub Switch(ByVal Device As FileStream)
        Dim Args As String = ""
        Do While Args.Length < 3
            Dim B As Integer = Device.ReadByte()
            If B = -1 Then Exit Sub
            Args &= ChrW(B)
        Loop
        Dim Chan As Integer = Val(Args(0))
        Dim RX As Integer = Val(Args(1))
        If Chan < 1 Or Chan > 4 Or RX < 1 Or RX > 3 Or (Args(2) <> "1" And Args(2) <> "0") Then
            Say("R" & Args & ": bad receiver command")
            Exit Sub
        End If
        Receivers((Chan - 1) * 3 + RX - 1) = Args(2) = "1"
        Say("R" & Args & ": Ch" & Chan & " R" & RX & If(Args(2) = "1", " ON", " OFF"))
        PrintReceivers()
    End Sub

    ''' <summary>
    ''' Prints what a command did, after the time it came.
    ''' </summary>
    Private Sub Say(ByVal Text As String)
        Console.WriteLine(Format(Now, "HH:mm:ss.fff") & "  " & Text)
    End Sub

    Private Sub SetAll(ByVal TurnOn As Boolean)
        For i As Integer = 0 To 11
            Receivers(i) = TurnOn
        Next
    End Sub

    Private Sub PrintReceivers()
        Dim Line As String = "  receivers:"
        For i As Integer = 0 To 11
            If i Mod 3 = 0 Then Line &= "  Ch" & (i \ 3 + 1)
            Line &= If(Receivers(i), " ON", " OFF")
        Next
        Console.WriteLine(Line)
    End Sub

End Module
