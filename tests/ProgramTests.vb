Imports System.IO

Public Class ProgramTests

    ''' <summary>
    ''' Chooses Ch1 R2 on the Setup tab, then runs the script in the program editor.
    ''' </summary>
    Private Sub RunScript(ByVal Program As Form1, ByVal Script As String)
        ' Both boxes must be ticked before a run. TextBox7, which these tests read as Ch1 R2's
        ' state, is expected to show ON or OFF only for a chosen receiver.
        Program.CheckBox1.Checked = True
        Program.CheckBox7.Checked = True
        Program.TabControl1.SelectedTab = Program.TabPage4
        Program.ProgramEditorRTB.Text = Script
        Program.btn_Run.PerformClick()
    End Sub

    <Fact>
    Public Sub AScriptSwitchesItsReceiverOnAndOff()
        Using Device As Started = Started.Controller()
            UI.Run(Sub()
                       Dim Program As Form1 = UI.StartProgram("/dev/ttyUSB0")
                       ' Upper- and lower-case commands are mixed. The line "R,1,2,1" reaches the
                       ' controller as "R121", and Controller.Switch logs it as "R121: Ch1 R2 ON".
                       RunScript(Program, "R,1,2,1" & vbLf & "B,1" & vbLf & "s,0" & vbLf & "r,1,2,0")
                       Assert.True(Device.WaitFor("R121: Ch1 R2 ON"))
                       Assert.True(Device.WaitFor("R120: Ch1 R2 OFF"))
                       ' Four script lines give "4" in linesLabel. An empty ErrorRTB shows that no
                       ' line was rejected.
                       Assert.Equal("4", Program.linesLabel.Text)
                       Assert.True(UI.WaitFor(Function() Program.TextBox7.Text = "OFF"))
                       Assert.Equal("", Program.ErrorRTB.Text)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub PauseKeepsThePlaceAndStopEndsTheRun()
        UI.Run(Sub()
                   Dim Program As Form1 = UI.StartDemo()
                   ' The final S,60 keeps the run going long enough for Pause and Stop to be tried
                   ' on it.
                   RunScript(Program, "R,1,2,1" & vbLf & "S,1" & vbLf & "R,1,2,0" & vbLf & "S,60")
                   Assert.True(UI.WaitFor(Function() Program.TextBox7.Text = "ON"))
                   Program.Button59.PerformClick()
                   ' A condition that is never true just lets the UI work for 1500 ms. During that
                   ' time the paused run must not reach R,1,2,0.
                   UI.WaitFor(Function() False, 1500)
                   Assert.Equal("ON", Program.TextBox7.Text)
                   ' Pressing Run again resumes from the kept place, so the next line switches the
                   ' receiver OFF.
                   Program.btn_Run.PerformClick()
                   Assert.True(UI.WaitFor(Function() Program.TextBox7.Text = "OFF"))
                   ' Button41 ends the run. Run then starts again from the first line, which
                   ' switches the receiver ON again.
                   Program.Button41.PerformClick()
                   Program.btn_Run.PerformClick()
                   Assert.True(UI.WaitFor(Function() Program.TextBox7.Text = "ON"))
               End Sub)
    End Sub

    <Theory>
    <InlineData("R,1,2,5", "Error on line 0. ON/OFF value must be 0 or 1")>
    <InlineData("R,1,2", "Error on line 0.")>
    Public Sub ABadLineStopsTheRunWithItsError(ByVal BadLine As String, ByVal ErrorText As String)
        UI.Run(Sub()
                   Dim Program As Form1 = UI.StartDemo()
                   RunScript(Program, BadLine & vbLf & "R,1,2,1")
                   Assert.True(UI.WaitFor(Function() Program.ErrorRTB.Text.Contains(ErrorText)))
                   UI.WaitFor(Function() False, 500)
                   Assert.Equal("OFF", Program.TextBox7.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveListLoadAndDeleteRoundTrip()
        Dim Library As String = Path.Combine(Path.GetTempPath(), "remote-outlet-library")
        ' The Programs Library folder is created beforehand, and XDG_DATA_HOME points the
        ' program's data folder at this temporary directory, so saves land there.
        Directory.CreateDirectory(Path.Combine(Library, "Remote_Outlet", "Programs Library"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Library)
        UI.Run(Sub()
                   Dim Program As Form1 = UI.StartDemo()
                   Program.TabControl1.SelectedTab = Program.TabPage4
                   Program.ProgramEditorRTB.Text = "R,1,2,1" & vbLf & "B,1"
                   Program.TextBox26.Text = "Porch.Lights"
                   Program.Button38.PerformClick()
                   ' The file name is the typed name plus a space and ".txt": "Porch.Lights"
                   ' becomes "Porch.Lights .txt". The dot inside the name is kept, and the list
                   ' shows the name with its trailing space.
                   Assert.True(File.Exists(Path.Combine(Library, "Remote_Outlet", "Programs Library", "Porch.Lights .txt")))
                   Assert.True(UI.WaitFor(Function() Program.ListBox4.Items.Contains("Porch.Lights ")))
                   Program.Button45.PerformClick()
                   Program.Button61.PerformClick()
                   Program.ListBox4.SelectedItem = "Porch.Lights "
                   ' Loading ends every line with a line feed, so the text read back ends with
                   ' vbLf even though it was typed without one.
                   Assert.Equal("R,1,2,1" & vbLf & "B,1" & vbLf, Program.ProgramEditorRTB.Text)
                   Assert.Equal("Porch.Lights ", Program.TextBox26.Text)
                   Program.Button60.PerformClick()
                   ' Deleting the only saved program must leave the list empty.
                   Assert.True(UI.WaitFor(Function() Program.ListBox4.Items.Count = 0))
               End Sub)
        ' Clearing the variable lets later tests use the normal data folder.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Nothing)
    End Sub

End Class
