''' <summary>
''' Tests the Setup tab against Controller.exe behind socat's pty pair, and also in demo mode with
''' no device. Started.Controller links /dev/ttyUSB0 to the pty the controller reads, so the
''' program's serial writes reach it, and the controller's timed log is what Device.WaitFor
''' searches. The model passed to Started.Controller is the controller's answer to S, and that
''' answer decides the outcome. REMO1 connects, REMO2A limits which receivers can be used, and a
''' model without REMO, or no controller at all, leaves the port closed with Dialog1 shown. Each
''' step runs inside UI.Run, and UI.WaitFor covers boxes that update after the action.
''' </summary>
Public Class SetupTests

    <Fact>
    Public Sub ConnectIdentifiesTheControllerAndClosingTurnsAllOff()
        Using Device As Started = Started.Controller()
            UI.Run(Sub()
                       Dim Program As Form1 = UI.StartProgram()
                       ' Dialog1 appears at a start with no port. Cancel is clicked so the port
                       ' can be chosen by hand.
                       My.MyProject.Forms.Dialog1.Cancel_Button.PerformClick()
                       Program.CheckBox24.Checked = True
                       Program.Button3.PerformClick()
                       Program.ListBox1.SelectedItem = "/dev/ttyUSB0"
                       Assert.Equal("/dev/ttyUSB0", Program.CurrentPortTextbox.Text)
                       ' Button4 sends S and v. The controller ends each reply with "*", and the
                       ' program shows the text without it: "REMO1*" gives REMO1 and "1.0*" gives
                       ' 1.0.
                       Program.Button4.PerformClick()
                       Assert.Equal("REMO1", Program.TextBox1.Text)
                       Assert.Equal("1.0", Program.TextBox42.Text)
                       Assert.True(UI.WaitFor(Function() Program.StatusLabel.Text = "Connected"))
                       ' After identifying the controller, the program is expected to send g and
                       ' then !, so the log shows auto status on and every receiver OFF.
                       Assert.True(Device.WaitFor("g: auto status"))
                       Assert.True(Device.WaitFor("!: all receivers OFF"))
                       Program.Button5.PerformClick()
                       Assert.True(UI.WaitFor(Function() Program.StatusLabel.Text = "Disconnected"))
                       Program.Button4.PerformClick()
                       Assert.Equal("REMO1", Program.TextBox1.Text)
                       Program.ExitToolStripMenuItem.PerformClick()
                       ' WaitFor counts matches in the whole log. Needing 3 means closing must add
                       ' one more "!" to those the earlier connects logged.
                       Assert.True(Device.WaitFor("!: all receivers OFF", 3))
                       Assert.True(UI.WaitFor(Function() Program.IsDisposed))
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub AutoConnectToARemo2ALocksReceivers1And3()
        Using Device As Started = Started.Controller("REMO2A")
            UI.Run(Sub()
                       Dim Program As Form1 = UI.StartProgram("/dev/ttyUSB0")
                       Assert.Equal("REMO2A", Program.TextBox1.Text)
                       ' With REMO2A, the names of receivers 1 and 3 read N/A, from Ch1 R1 through
                       ' Ch4 R3.
                       Assert.Equal("N/A", Program.Ch1R1Name.Text)
                       Assert.Equal("N/A", Program.CH4R3Name.Text)
                       Assert.True(UI.WaitFor(Function() Program.TextBox5.Text = "N/A"))
                       Program.CheckBox1.Checked = True
                       Program.CheckBox5.Checked = True
                       ' On a REMO2A, ticking channel 1 ticks CheckBox7 (Ch1 R2) by itself.
                       ' CheckBox8 stays disabled and unticked.
                       Assert.False(Program.CheckBox8.Enabled)
                       Assert.False(Program.CheckBox8.Checked)
                       Assert.True(Program.CheckBox7.Checked)
                       Assert.True(UI.WaitFor(Function() Program.TextBox7.Text = "OFF"))
                       Assert.Equal("DIS", Program.TextBox8.Text)
                   End Sub)
        End Using
    End Sub

    <Theory>
    <InlineData("XYZ100")>
    <InlineData(Nothing)>
    Public Sub AReplyWithoutRemoOrNoReplyBringsDialog1(ByVal Model As String)
        Using Device As Started = Started.Controller(Model)
            UI.Run(Sub()
                       Dim Program As Form1 = UI.StartProgram("/dev/ttyUSB0")
                       Assert.True(My.MyProject.Forms.Dialog1.Visible)
                       Assert.False(Program.SerialPort1.IsOpen)
                       Assert.Equal("", Program.TextBox1.Text)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub TickingChannelAndReceiverChoosesIt()
        UI.Run(Sub()
                   Dim Program As Form1 = UI.StartDemo()
                   Program.CheckBox1.Checked = True
                   ' The setting is written as soon as the box is ticked. CBool converts whatever
                   ' type Ch1Stat holds.
                   Assert.True(CBool(My.MySettings.Default.Ch1Stat))
                   Program.CheckBox2.Checked = True
                   ' Channel 2's receiver boxes are enabled only while CheckBox2 is ticked.
                   ' Unticking it sets its receiver's summary back to DIS and disables GroupBox28.
                   Assert.True(Program.CheckBox9.Enabled)
                   Program.CheckBox14.Checked = True
                   Assert.True(UI.WaitFor(Function() Program.TextBox14.Text = "OFF"))
                   Assert.True(Program.GroupBox28.Enabled)
                   Assert.Equal("DIS", Program.TextBox16.Text)
                   Program.CheckBox2.Checked = False
                   Assert.True(UI.WaitFor(Function() Program.TextBox14.Text = "DIS"))
                   Assert.False(Program.GroupBox28.Enabled)
                   Program.CheckBox22.Checked = True
                   Assert.True(UI.WaitFor(Function() Program.TextBox35.Text = "OFF" And Program.TextBox8.Text = "OFF"))
                   ' The last tick is stored in Ch4R3Stat as a Boolean.
                   Assert.True(My.MySettings.Default.Ch4R3Stat)
               End Sub)
    End Sub

    <Fact>
    Public Sub ASavedNameReachesTheSummary()
        UI.Run(Sub()
                   Dim Program As Form1 = UI.StartDemo()
                   Program.Ch3R2Name.Text = "Lamp"
                   Program.SaveNamesBttn.PerformClick()
                   Assert.True(UI.WaitFor(Function() Program.TextBox30.Text = "Lamp"))
                   Assert.Equal("Lamp", Program.CheckBox12.Text)
                   Assert.Equal("Lamp", Program.GroupBox41.Text)
                   ' Index 7 fits Ch3 R2 if entries run three per channel from Ch1 R1 at index 0:
                   ' (3-1)*3+(2-1) = 7.
                   Assert.Equal("Lamp", Program.SelectRXComboBox.Items(7))
               End Sub)
    End Sub

End Class
