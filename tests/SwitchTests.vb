''' <summary>
''' Switches receivers from the Switch tab, the summary boxes, timers and sounds, then checks
''' Controller.exe's log and the program's texts and colours. StartWithCh3R2 connects at start
''' through /dev/ttyUSB0, ticks Ch3 R2 and waits for its summary to read OFF, so each device test
''' begins from a known state. The timer, reset and sound tests run in demo mode with no device. A
''' chosen receiver that has not been switched reads OFF, and one not chosen reads DIS. Commands
''' reach the controller as "R" plus channel, receiver and 1 or 0.
''' </summary>
Public Class SwitchTests

    ''' <summary>
    ''' Connects to the controller stand-in at start and chooses Ch3 R2 on the Setup tab.
    ''' </summary>
    Private Function StartWithCh3R2() As Form1
        Dim Program As Form1 = UI.StartProgram("/dev/ttyUSB0")
        Program.CheckBox3.Checked = True
        Program.CheckBox12.Checked = True
        Program.TabControl1.SelectedTab = Program.TabPage2
        ' Waiting for OFF makes sure the choice has reached the summary before any switching.
        ' TextBox31 is Ch3 R2's summary in the tests below.
        Assert.True(UI.WaitFor(Function() Program.TextBox31.Text = "OFF"))
        Return Program
    End Function

    <Fact>
    Public Sub ManualOnAndOffReachTheControllerAndTheSummary()
        Using Device As Started = Started.Controller()
            UI.Run(Sub()
                       Dim Program As Form1 = StartWithCh3R2()
                       ' Ch3 R2 ON goes out as "R321" (channel 3, receiver 2, state 1), and the
                       ' panel turns green. Button29 then sends "R320", and the panel turns red.
                       Program.Button30.PerformClick()
                       Assert.True(Device.WaitFor("R321: Ch3 R2 ON"))
                       Assert.True(UI.WaitFor(Function() Program.TextBox31.Text = "ON"))
                       Assert.Equal(Color.Green, Program.Panel14.BackColor)
                       Program.Button29.PerformClick()
                       Assert.True(Device.WaitFor("R320: Ch3 R2 OFF"))
                       Assert.True(UI.WaitFor(Function() Program.TextBox31.Text = "OFF"))
                       Assert.Equal(Color.Red, Program.Panel14.BackColor)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ASummaryBoxClickSwitchesItsReceiverAndADisOneNot()
        Using Device As Started = Started.Controller()
            UI.Run(Sub()
                       Dim Program As Form1 = StartWithCh3R2()
                       ' Clicking a summary box toggles its receiver: from OFF it sends R321, and
                       ' a second click sends R320.
                       UI.Click(Program.TextBox31)
                       Assert.True(Device.WaitFor("R321: Ch3 R2 ON"))
                       Assert.True(UI.WaitFor(Function() Program.TextBox31.Text = "ON"))
                       UI.Click(Program.TextBox31)
                       Assert.True(Device.WaitFor("R320: Ch3 R2 OFF"))
                       ' TextBox33 reads DIS, so clicking it must switch nothing.
                       UI.Click(Program.TextBox33)
                       Program.TabControl1.SelectedTab = Program.TabPage4
                       Program.ProgramEditorRTB.Text = "R,3,1,1"
                       ' The script still runs to its end, shown by linesLabel reading 1. Its
                       ' R,3,1,1 must not be sent, which the missing "R31" in the log confirms.
                       Program.btn_Run.PerformClick()
                       Assert.True(UI.WaitFor(Function() Program.linesLabel.Text = "1"))
                       Program.TabControl1.SelectedTab = Program.TabPage2
                       Program.Button34.PerformClick()
                       ' The first "!" is logged at connect, so 2 means Button34 sent another.
                       Assert.True(Device.WaitFor("!: all receivers OFF", 2))
                       Assert.DoesNotContain("R31", Device.Printed)
                       ' False after 500 ms shows the box never left DIS.
                       Assert.False(UI.WaitFor(Function() Program.TextBox33.Text <> "DIS", 500))
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub AllOnAndAllOff()
        Using Device As Started = Started.Controller()
            UI.Run(Sub()
                       Dim Program As Form1 = StartWithCh3R2()
                       Program.Button26.PerformClick()
                       ' Button26 sends "@". Ch3 R2's summary reads ON, while the unchosen
                       ' TextBox33 stays DIS.
                       Assert.True(Device.WaitFor("@: all receivers ON"))
                       Assert.True(UI.WaitFor(Function() Program.TextBox31.Text = "ON"))
                       Assert.Equal("DIS", Program.TextBox33.Text)
                       Program.Button34.PerformClick()
                       Assert.True(Device.WaitFor("!: all receivers OFF", 2))
                       Assert.True(UI.WaitFor(Function() Program.TextBox31.Text = "OFF"))
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ATimerSavedForThisMinuteSwitchesItsReceiver()
        UI.Run(Sub()
                   Dim Program As Form1 = UI.StartDemo()
                   Program.CheckBox1.Checked = True
                   Program.CheckBox8.Checked = True
                   Program.txt_ONSoundPath.Text = Started.Wav()
                   Program.TabControl1.SelectedTab = Program.TabPage3
                   ' Waits until the seconds are below 55 so the timer for this minute is saved
                   ' before the minute turns over.
                   UI.WaitFor(Function() Now.Second < 55, 6000)
                   Program.SelectTimerComboBox.SelectedIndex = 0
                   Program.SelectRXComboBox.SelectedIndex = 0
                   Program.Button18.PerformClick()
                   ' The OFF time is an hour later, so it cannot switch the receiver back during
                   ' the test.
                   Program.OFFTime.Text = Format(Now.AddHours(1), "HH:mm")
                   Program.Button15.PerformClick()
                   Assert.True(Program.RadioButton4.Checked)
                   ' The timer fires on its own schedule, so up to 3 s is allowed for the receiver
                   ' to read ON.
                   Assert.True(UI.WaitFor(Function() Program.TextBox8.Text = "ON", 3000))
                   Assert.Equal(Color.Green, Program.Panel3.BackColor)
                   Assert.Equal("R1", Program.TextBox2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AResetTouchesOnlyItsOwnTimer()
        UI.Run(Sub()
                   Dim Program As Form1 = UI.StartDemo()
                   Program.TabControl1.SelectedTab = Program.TabPage3
                   ' Timers 0, 1, 2 and 10 all get receiver index 2, which shows as "R3".
                   For Each Timer As Integer In {0, 1, 2, 10}
                       Program.SelectTimerComboBox.SelectedIndex = Timer
                       Program.SelectRXComboBox.SelectedIndex = 2
                       Program.Button15.PerformClick()
                   Next
                   Assert.True(UI.WaitFor(Function() Program.TextBox4.Text = "R3"))
                   ' After two resets, two timers read "Nickname" again, while TextBox2 still
                   ' reads R3. A reset must leave the other timers alone.
                   Program.Button47.PerformClick()
                   Program.Button48.PerformClick()
                   Assert.True(Program.RadioButton5.Checked)
                   Assert.True(Program.RadioButton4.Checked)
                   Assert.Equal("Nickname", Program.TextBox3.Text)
                   Assert.Equal("Nickname", Program.TextBox4.Text)
                   Assert.Equal("R3", Program.TextBox2.Text)
                   ' After Button57, Panel35 turns gray, while Panel3 stays green.
                   Program.Button57.PerformClick()
                   Assert.True(Program.RadioButton21.Checked)
                   Assert.Equal(Color.Gray, Program.Panel35.BackColor)
                   Assert.Equal(Color.Green, Program.Panel3.BackColor)
                   Assert.Equal("DIS", Program.TextBox35.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheChosenWavFilesPlay()
        UI.Run(Sub()
                   Dim Program As Form1 = UI.StartDemo()
                   Program.CheckBox1.Checked = True
                   Program.CheckBox7.Checked = True
                   Program.TabControl1.SelectedTab = Program.TabPage5
                   Program.txt_ONSoundPath.Text = Started.Wav()
                   Program.txt_OFFSoundPath.Text = Started.Wav()
                   Program.txt_MusicPath.Text = Started.Wav()
                   ' Cancels each browse dialog that opens: the chosen paths stay.
                   Dim Cancel As New Windows.Forms.Timer() With {.Interval = 300, .Enabled = True}
                   ' Each tick closes every modal form open at that moment. The browse dialogs
                   ' block PerformClick until closed, so each one returns as cancelled.
                   AddHandler Cancel.Tick, Sub() Application.OpenForms.Cast(Of Form).Where(Function(Open) Open.Modal).ToList().ForEach(Sub(Open) Open.Close())
                   Program.btn_BrowseforONSound.PerformClick()
                   Program.btn_BrowseforOFFSound.PerformClick()
                   Program.btn_BrowseforMusic.PerformClick()
                   Cancel.Dispose()
                   ' Started.Wav always writes the same path, so three fresh calls give the value
                   ' each box must still hold after its dialog is cancelled.
                   Assert.Equal({Started.Wav(), Started.Wav(), Started.Wav()}, {Program.txt_ONSoundPath.Text, Program.txt_OFFSoundPath.Text, Program.txt_MusicPath.Text})
                   Program.chk_PlayONSound.Checked = True
                   Program.chk_PlayOFFSound.Checked = True
                   Program.Button64.PerformClick()
                   Program.Button65.PerformClick()
                   Program.Button68.PerformClick()
                   Program.Button71.PerformClick()
                   Assert.True(UI.WaitFor(Function() Program.TextBox7.Text = "OFF"))
                   ' Each click toggles Ch1 R2 with the ON and OFF sounds enabled, and the
                   ' switching must still complete both ways.
                   UI.Click(Program.TextBox7)
                   Assert.True(UI.WaitFor(Function() Program.TextBox7.Text = "ON"))
                   UI.Click(Program.TextBox7)
                   Assert.True(UI.WaitFor(Function() Program.TextBox7.Text = "OFF"))
               End Sub)
    End Sub

End Class
