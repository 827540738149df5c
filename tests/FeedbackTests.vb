Imports System.IO
Imports System.Net.Sockets

Public Class FeedbackTests

    <Fact>
    Public Sub FeedbackReachesTheSmtpServer()
        ' Started runs Python's smtpd DebuggingServer on port 2525. It prints each message it
        ' receives to standard output, which Server.Printed collects. Leaving the Using block
        ' kills the server.
        Using Server As New Started()
            Server.Start("python3", "-u -m smtpd -n -c DebuggingServer localhost:2525")
            ' Polls until a TCP connection is accepted, so the send does not race the server's
            ' startup. A refused connection throws SocketException and counts as not ready yet.
            Assert.True(UI.WaitFor(Function()
                                       Try
                                           Using Probe As New TcpClient("localhost", 2525)
                                               Return True
                                           End Using
                                       Catch ex As SocketException
                                           Return False
                                       End Try
                                   End Function))
            UI.Run(Sub()
                       Dim Program As Form1 = UI.StartDemo()
                       Program.TabControl1.SelectedTab = Program.TabPage6
                       Program.txt_OtherSubjectText.Text = "Timers"
                       Program.rtxt_FeedbackMsg.Text = "Timer 3 works well."
                       Program.btn_SendFeedback.PerformClick()
                       ' The label is checked straight after the click with no wait, so the click
                       ' handler must finish its send before PerformClick returns.
                       Assert.Equal("Sent succesfully. Thank you", Program.lbl_Thankyou.Text)
                   End Sub)
            ' The server prints the message on its own output thread, so the body is awaited
            ' first. The headers are then read from the same printout.
            Assert.True(Server.WaitFor("Timer 3 works well."))
            Assert.Contains("Subject: Timers", Server.Printed)
            Assert.Contains("To: feedback@outletvendor.example", Server.Printed)
        End Using
    End Sub

    <Fact>
    Public Sub TheConverterButtonOpensTheConverterPage()
        ' Console output is captured because the class registered under the
        ' internetexplorer.application ProgId prints the URL it is asked to open instead of
        ' opening a browser.
        Dim Printed As New StringWriter()
        Dim Before As TextWriter = Console.Out
        Console.SetOut(Printed)
        Try
            UI.Run(Sub()
                       Dim Program As Form1 = UI.StartDemo()
                       Program.TabControl1.SelectedTab = Program.TabPage5
                       Program.Button67.PerformClick()
                   End Sub)
        Finally
            ' Finally restores the console even if an assertion inside UI.Run throws.
            Console.SetOut(Before)
        End Try
        Assert.Contains("http://media.io/", Printed.ToString())
    End Sub

End Class
