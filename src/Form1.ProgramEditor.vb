' Runs a comma-separated command script from ProgramEditorRTB a line at a time, switching
' receivers through UpdateRX and pausing between steps with PrgmEditorTimer, and saves and loads
' such scripts as text files in the ProgramLibaryPath folder. RunProgram is called again on each
' pass while PrgmEditorStat is True. It shares CurrentLine, WaitingforTimeUP, TimeUP and
' TimerIterations with the timer tick and the Run, Pause and Stop handlers, and together these
' hold a resumable position and a pending wait. A wait command arms the timer and returns; the
' tick counts down and raises TimeUP, and the next RunProgram pass clears the wait and goes on.
' The remaining handlers reset twelve on/off timer slots, pick and play sounds and music, refresh
' the script list and switch modes.
Imports System.IO
Imports System.IO.Ports
Imports System.Threading
Imports System.Collections.Generic
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Program Editor/Program Run Timer"

    Private Sub RunProgram()
        Try
            ' A finished wait is cleared here but no line runs in this pass; the next pass resumes
            ' at CurrentLine, which the wait command already moved past itself.
            If WaitingforTimeUP = True Then
                If TimeUP = True Then
                    TimeUP = False
                    WaitingforTimeUP = False
                    PrgmEditorTimer.Enabled = False

                Else 'Timeup =false
                    ' Still waiting: returning here also skips the CharCnt reset at the end of the
                    ' method.
                    Exit Sub
                End If
            Else  'waitingtime = false
                ' The line count and progress bar are recomputed on every pass, so text edited in
                ' the editor during a run is what the next pass reads.
                Dim linecount As Integer = ProgramEditorRTB.Lines.Length
                linesLabel.Text = linecount
                ProgressBar1.Maximum = linecount
                Dim ParaLine() As String
                While (CurrentLine < linecount)
                    ' Example: with 5 lines and CurrentLine 1, the label shows 3, the lines left
                    ' after the current one.
                    LinesToGoLabel.Text = linecount - CurrentLine - 1
                    ProgressBar1.Value = CurrentLine
                    Dim words As String = ProgramEditorRTB.Lines(CurrentLine)
                    ' A line with no comma gives a single field, so reading ParaLine(1) below
                    ' throws and the outer handler reports it; an empty line gives the field ""
                    ' and falls to Case Else.
                    ParaLine = words.Split(","c)

                    Select Case ParaLine(0)
                        Case "R"
                            ' Each field is compared as an exact string, so "01" or " 2" is
                            ' rejected even though it is numeric.
                            If ParaLine(1) = "4" Or ParaLine(1) = "3" Or ParaLine(1) = "2" Or ParaLine(1) = "1" Then
                            Else
                                ErrorRTB.AppendText("Error on line " & CurrentLine & ". Channel value must be 1-4" & vbNewLine)
                                PrgmEditorStat = False
                                Exit While
                            End If
                            If ParaLine(2) = "1" Or ParaLine(2) = "2" Or ParaLine(2) = "3" Then
                            Else
                                ErrorRTB.AppendText("Error on line " & CurrentLine & ". Receiver value must be 1-3" & vbNewLine)
                                PrgmEditorStat = False
                                Exit While
                            End If
                            If ParaLine(3) = "1" Or ParaLine(3) = "0" Then
                            Else
                                ErrorRTB.AppendText("Error on line " & CurrentLine & ". ON/OFF value must be 0 or 1" & vbNewLine)
                                PrgmEditorStat = False
                                Exit While
                            End If
                            ' Channel reaches UpdateRX as its string, receiver as an Integer and
                            ' the 0/1 field as a Boolean through CBool, which turns "1" into True
                            ' and "0" into False. The line then advances and the loop carries on,
                            ' so consecutive R lines all take effect within a single pass.
                            UpdateRX(ParaLine(1), CInt(ParaLine(2)), CBool(ParaLine(3)))
                            CurrentLine = CurrentLine + 1
                        ' Same checks and action as "R"; only the case of the command letter
                        ' differs.
                        Case "r"
                            If ParaLine(1) = "4" Or ParaLine(1) = "3" Or ParaLine(1) = "2" Or ParaLine(1) = "1" Then
                            Else
                                ErrorRTB.AppendText("Error on line " & CurrentLine & ". Channel value must be 1-4" & vbNewLine)
                                PrgmEditorStat = False
                                Exit While
                            End If
                            If ParaLine(2) = "1" Or ParaLine(2) = "2" Or ParaLine(2) = "3" Then
                            Else
                                ErrorRTB.AppendText("Error on line " & CurrentLine & ". Receiver value must be 1-3" & vbNewLine)
                                PrgmEditorStat = False
                                Exit While
                            End If
                            If ParaLine(3) = "1" Or ParaLine(3) = "0" Then
                            Else
                                ErrorRTB.AppendText("Error on line " & CurrentLine & ". ON/OFF value must be 0 or 1" & vbNewLine)
                                PrgmEditorStat = False
                                Exit While
                            End If
                            UpdateRX(ParaLine(1), CInt(ParaLine(2)), CBool(ParaLine(3)))
                            CurrentLine = CurrentLine + 1
                        Case "B"
                            Try
                                ' The parsed number is only validated and then discarded: a B wait
                                ' always lasts one 250 ms interval, whatever number follows the
                                ' comma.
                                Dim result As Integer = Integer.Parse(ParaLine(1))
                            Catch ex As Exception
                                ErrorRTB.AppendText("Error on line " & CurrentLine & ". Time value must be a non-zero whole number" & vbNewLine)
                                PrgmEditorStat = False
                                Exit While
                            End Try
                            ' With TimerIterations at 1, the first tick ends the wait.
                            TimerIterations = 1
                            PrgmEditorTimer.Interval = 250
                            PrgmEditorTimer.Enabled = True
                            CurrentLine = CurrentLine + 1
                            ' CurrentLine was advanced before leaving the loop, so the pass after
                            ' the wait starts on the following command; until then each pass
                            ' returns at the waiting check.
                            WaitingforTimeUP = True
                            Exit While
                        Case "b"
                            Try
                                Dim result As Integer = Integer.Parse(ParaLine(1))
                            Catch ex As Exception
                                ErrorRTB.AppendText("Error on line " & CurrentLine & ". Time value must be a non-zero whole number" & vbNewLine)
                                PrgmEditorStat = False
                                Exit While
                            End Try
                            TimerIterations = 1
                            PrgmEditorTimer.Interval = 250
                            PrgmEditorTimer.Enabled = True
                            CurrentLine = CurrentLine + 1
                            WaitingforTimeUP = True
                            Exit While
                        Case "S"
                            Try
                                Dim result As Integer = Integer.Parse(ParaLine(1))
                            Catch ex As Exception
                                ErrorRTB.AppendText("Error on line " & CurrentLine & ". Time value must be a non-zero whole number" & vbNewLine)
                                PrgmEditorStat = False
                                Exit While
                            End Try
                            ' Example: "S,5" sets five 1000 ms intervals, about five seconds. The
                            ' value is parsed once to validate it and again here to use it.
                            TimerIterations = Convert.ToInt32(ParaLine(1))
                            PrgmEditorTimer.Interval = 1000
                            PrgmEditorTimer.Enabled = True
                            CurrentLine = CurrentLine + 1
                            WaitingforTimeUP = True
                            Exit While
                        Case "s"
                            Try
                                Dim result As Integer = Integer.Parse(ParaLine(1))
                            Catch ex As Exception
                                ErrorRTB.AppendText("Error on line " & CurrentLine & ". Time value must be a non-zero whole number" & vbNewLine)
                                PrgmEditorStat = False
                                Exit While
                            End Try
                            TimerIterations = Convert.ToInt32(ParaLine(1))
                            PrgmEditorTimer.Interval = 1000
                            PrgmEditorTimer.Enabled = True
                            CurrentLine = CurrentLine + 1
                            WaitingforTimeUP = True
                            Exit While
                        Case "M"
                            Try
                                Dim result As Integer = Integer.Parse(ParaLine(1))
                            Catch ex As Exception
                                ErrorRTB.AppendText("Error on line " & CurrentLine & ". Time value must be a non-zero whole number" & vbNewLine)
                                PrgmEditorStat = False
                                Exit While
                            End Try
                            TimerIterations = Convert.ToInt32(ParaLine(1))
                            ' M counts minutes: "M,2" waits two 60000 ms intervals.
                            PrgmEditorTimer.Interval = 60000
                            PrgmEditorTimer.Enabled = True
                            CurrentLine = CurrentLine + 1
                            WaitingforTimeUP = True
                            Exit While

                        Case "m"
                            Try
                                Dim result As Integer = Integer.Parse(ParaLine(1))
                            Catch ex As Exception
                                ErrorRTB.AppendText("Error on line " & CurrentLine & ". Time value must be a non-zero whole number" & vbNewLine)
                                PrgmEditorStat = False
                                Exit While
                            End Try
                            ' Lower-case form of M with the same 60000 ms interval and count.
                            TimerIterations = Convert.ToInt32(ParaLine(1))
                            PrgmEditorTimer.Interval = 60000
                            PrgmEditorTimer.Enabled = True
                            CurrentLine = CurrentLine + 1
                            WaitingforTimeUP = True
                            Exit While
                        Case "H"
                            Try
                                Dim result As Integer = Integer.Parse(ParaLine(1))
                            Catch ex As Exception
                                ErrorRTB.AppendText("Error on line " & CurrentLine & ". Time value must be a non-zero whole number" & vbNewLine)
                                PrgmEditorStat = False
                                Exit While
                            End Try
                            TimerIterations = Convert.ToInt32(ParaLine(1))
                            ' H counts hours with an interval of 60000 * 60 = 3600000 ms; "H,3"
                            ' waits three such ticks.
                            PrgmEditorTimer.Interval = 60000 * 60
                            PrgmEditorTimer.Enabled = True
                            CurrentLine = CurrentLine + 1
                            WaitingforTimeUP = True
                            Exit While
                        Case "h"
                            Try
                                Dim result As Integer = Integer.Parse(ParaLine(1))
                            Catch ex As Exception
                                ErrorRTB.AppendText("Error on line " & CurrentLine & ". Time value must be a non-zero whole number" & vbNewLine)
                                PrgmEditorStat = False
                                Exit While
                            End Try
                            TimerIterations = Convert.ToInt32(ParaLine(1))
                            PrgmEditorTimer.Interval = 60000 * 60
                            PrgmEditorTimer.Enabled = True
                            CurrentLine = CurrentLine + 1
                            WaitingforTimeUP = True
                            Exit While

                        ' Any other first field, including an empty line or one that starts with a
                        ' space, is reported and halts the run.
                        Case Else
                            ErrorRTB.AppendText("Error on line " & CurrentLine & " No spaces" & vbNewLine)
                            PrgmEditorStat = False
                            Exit While
                    End Select
                End While
                ' Reached whenever the loop ends, even when it left on a wait, so a wait on the
                ' last line resets CurrentLine at once. With CheckBox27 checked the script then
                ' restarts from the first line after that wait; otherwise PrgmEditorStat is
                ' cleared here while the wait is still armed. An error exit leaves CurrentLine on
                ' the failing line, so this test fails and the next Run resumes on that line.
                If CurrentLine = linecount Then
                    If CheckBox27.Checked = True Then
                        CurrentLine = 0
                    Else
                        CurrentLine = 0
                        PrgmEditorStat = False
                        ProgrammedStoppedSuccessfully = False
                    End If

                End If
            End If ' waitingfortime check
        Catch ex As Exception
            ' Catches what the explicit checks miss, such as a missing field or a conversion
            ' failure, and reports it against the zero-based line being read.
            ErrorRTB.AppendText("Error on line " & CurrentLine & ". " & ex.Message & vbNewLine)
            PrgmEditorStat = False
        End Try
        ' Runs after success, an error exit and a caught exception alike; only the early return
        ' while a wait is still pending skips it.
        CharCnt = 0
    End Sub
    ''' <summary>
    ''' Counts down the ticks of one wait. Starting from 3, ticks one and two decrement to 1 and
    ''' tick three sets TimeUP, so the wait lasts TimerIterations intervals (one for 0 or less).
    ''' </summary>
    Private Sub PrgmEditorTimer_Tick(sender As System.Object, e As System.EventArgs) Handles PrgmEditorTimer.Tick
        If TimerIterations <= 1 Then
            ' The timer turns itself off; the next RunProgram pass sees TimeUP, clears both flags
            ' and goes on with the script.
            TimeUP = True
            PrgmEditorTimer.Enabled = False

        Else
            TimerIterations = TimerIterations - 1
        End If
    End Sub

    ''' <summary>
    ''' Runs the editor's script from its first line, or on from where Pause left it; MainTick calls
    ''' RunProgram while PrgmEditorStat is True.
    ''' </summary>
    Private Sub btn_Run_Click(sender As System.Object, e As System.EventArgs) Handles btn_Run.Click
        If CheckBox29.Checked = True Then
            Music.SoundLocation = txt_MusicPath.Text
            MusicGo()
        End If
        ' Pause turns the timer off but leaves the wait pending, so it is re-armed here with
        ' whatever TimerIterations count remains; re-enabling the timer starts the current
        ' interval over.
        If WaitingforTimeUP = True Then PrgmEditorTimer.Enabled = True
        PrgmEditorStat = TriState.True
    End Sub

    ''' <summary>
    ''' Pauses the run in place: CurrentLine, WaitingforTimeUP and TimerIterations are kept for Run
    ''' to resume from. It is refused while CheckBox29 is checked, the same setting under which Run
    ''' starts the music.
    ''' </summary>
    Private Sub Button59_Click(sender As System.Object, e As System.EventArgs) Handles Button59.Click
        If CheckBox29.Checked = True Then
            MsgBox("Pausing is not allowed while the music is started with the program")
        Else
            PrgmEditorStat = TriState.False
            PrgmEditorTimer.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Ends the run and any wait; the next Run starts at line one.
    ''' </summary>
    Private Sub Button41_Click(sender As System.Object, e As System.EventArgs) Handles Button41.Click
        PrgmEditorStat = TriState.False
        PrgmEditorTimer.Enabled = False
        WaitingforTimeUP = False
        ' TimeUP is cleared as well, so a tick that landed just before Stop cannot end the first
        ' wait of the next run as soon as it is armed.
        TimeUP = False
        CurrentLine = 0
        ' The music is stopped only when CheckBox29 is checked, the same condition under which Run
        ' starts it.
        If CheckBox29.Checked = True Then Music.Stop()
    End Sub

#End Region

#Region "Program Save Button"

    ''' <summary>
    ''' Writes the editor text to ProgramLibaryPath plus the trimmed name plus " .txt", replacing
    ''' any file of that name, and shows the result in Label121, which the next updatelisttimer tick
    ''' hides.
    ''' </summary>
    Private Sub Button38_Click(sender As System.Object, e As System.EventArgs) Handles Button38.Click

        ' A missing folder is reported and then created, so the save below still goes ahead.
        If Directory.Exists(ProgramLibaryPath) Then
        Else
            MsgBox("Error: Could not connect to Progam Editor Library" & vbNewLine & ProgramLibaryPath)
            Directory.CreateDirectory(ProgramLibaryPath)
        End If
        Dim fn As String
        ' Trimming keeps round trips on one file: a loaded "Lamp .txt" is listed and put in
        ' TextBox26 as "Lamp ", trimmed here to "Lamp", and appending " .txt" rebuilds "Lamp
        ' .txt".
        fn = TextBox26.Text.Trim
        TextBox26.Text = fn

        Dim path As String
        ' ProgramLibaryPath is joined by plain concatenation, so it has to end with a directory
        ' separator for the file to land inside the folder; an empty name gives a file called "
        ' .txt".
        path = ProgramLibaryPath & fn & " .txt"
        If Not System.IO.File.Exists(path) Then
            'File does not currently exist

            Try
                Dim sw As System.IO.StreamWriter
                ' AppendText creates the file when it is absent, so on this branch writing starts
                ' from an empty file.
                sw = System.IO.File.AppendText(path)
                Dim k As Integer = 0
                ' WriteLine follows every line, the last included, so the saved file ends with a
                ' line break.
                While k < (ProgramEditorRTB.Lines.Length)
                    sw.WriteLine((ProgramEditorRTB.Lines(k)))
                    k = k + 1
                End While
                sw.Close()
                Label121.Text = "Saved Successfully"
                Label121.ForeColor = Color.Green
                Label121.Visible = True
            Catch ex As System.Exception
                Label121.Text = "Failed to Save"
                Label121.ForeColor = Color.Red
                Label121.Visible = True

            End Try

        Else

            'File Does Exist
            Try
                ' The old file is deleted first because AppendText would otherwise add the new
                ' text after the old content; delay is called before the file is recreated.
                System.IO.File.Delete(path)
                delay(100)
                Dim sw As System.IO.StreamWriter
                sw = System.IO.File.AppendText(path)
                Dim k As Integer = 0
                While k < (ProgramEditorRTB.Lines.Length)
                    sw.WriteLine((ProgramEditorRTB.Lines(k)))
                    k = k + 1
                End While
                sw.Close()
                Label121.Text = "Saved Successfully"
                Label121.ForeColor = Color.Green
                Label121.Visible = True
            Catch ex As System.Exception
                Label121.Text = "Failed to Save"
                Label121.ForeColor = Color.Red
                Label121.Visible = True

            End Try

        End If


    End Sub
#End Region

    ''' <summary>
    ''' Loads the selected library entry into the editor. The listed name plus ".txt" is the file
    ''' name, which matches the " .txt" form Save writes because the listed name keeps its trailing
    ''' space. The editor is cleared before reading, so a failed read leaves it empty and plays
    ''' ErrorSound.
    ''' </summary>
    Private Sub ListBox4_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        Try

            ProgramEditorRTB.Clear()
            currentSelection1 = ListBox4.SelectedItem()
            Dim sr As New System.IO.StreamReader(ProgramLibaryPath & currentSelection1 & ".txt")
            ProgramEditorRTB.Text = sr.ReadToEnd
            sr.Close()

            ' Putting the listed name in TextBox26 lets Save write back to the same file once the
            ' name is trimmed there.
            TextBox26.Text = currentSelection1

        Catch ex As Exception
            ErrorSound()
        End Try
    End Sub
    Private Sub UpdateList()
        ' check if a folder is selected
        If Directory.Exists(ProgramLibaryPath) Then
            ' Any exception ends the refresh silently, leaving the list filled only as far as it
            ' got.
            Try
                ' Clearing first keeps repeated refreshes from piling up duplicate names.
                ListBox4.Items.Clear()
                ' GetFileSystemEntries returns subfolders as well as files, so every entry in the
                ' folder is listed, in the order the call returns them.
                Dim Filenames() As String = Directory.GetFileSystemEntries(ProgramLibaryPath)
                Dim count As Integer = 0
                While count < Filenames.Length
                    ' Drops the extension only, so "name .txt" is listed as "name ", dots and all.
                    ListBox4.Items.Insert(count, Path.GetFileNameWithoutExtension(Filenames(count)))
                    count = count + 1

                End While
            Catch ex As Exception
            End Try

        End If


    End Sub

    Private Sub TabPage4_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage4.Enter
        ' The list is refreshed whenever this tab is entered, as well as on each updatelisttimer
        ' tick.
        UpdateList()

    End Sub

    Private Sub updatelisttimer_Tick(sender As System.Object, e As System.EventArgs) Handles updatelisttimer.Tick
        UpdateList()
        ' Each tick also hides the save status, so Label121 stays visible only from a save until
        ' the next tick.
        Label121.Visible = False

    End Sub

    Private Sub Button45_Click(sender As System.Object, e As System.EventArgs) Handles Button45.Click
        ' Clears only the editor; the saved file is not changed until Save is clicked.
        ProgramEditorRTB.Clear()
    End Sub

    Private Sub Button44_Click(sender As System.Object, e As System.EventArgs) Handles Button44.Click
        ' Shows fixed usage text only; no file or list is touched here.
        MsgBox("Use a description name for the file. Click save and the file will be saved to C:\REMO Console." & vbCrLf & "You can navigate there to edit the files or to add one made in another program,etc. " & vbCrLf & "To delete a file:" & vbCrLf & "Select the file name from the list. It will be show in the editing window" & vbCrLf & "Click the ""Clear"" button at the bottom of the program editor window. " & vbCrLf & "Click ""Save"". You should see the file disappear from the listbox")
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        UpdatePorts()
    End Sub

    Private Sub NormalModeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NormalModeToolStripMenuItem.Click
        ' Normal mode sets Cont as well as clearing DemoMode, while the demo item only sets
        ' DemoMode and leaves Cont as it is.
        Cont = True
        DemoMode = False
    End Sub

    Private Sub DemoModeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DemoModeToolStripMenuItem.Click

        DemoMode = True
    End Sub

    ''' <summary>
    ''' Resets timer slot 1 to idle: disabled, both times "0000" and copied into their masked boxes,
    ''' panel grey and nickname back to the placeholder text. The handlers below do the same for
    ''' slots 2 to 12, each with its own controls.
    ''' </summary>
    Private Sub Button46_Click(sender As System.Object, e As System.EventArgs) Handles Button46.Click
        Timer1Enabled = False
        RadioButton3.Checked = True
        Timer1ONTime = "0000"
        Timer1OFFTime = "0000"
        ' The stored strings and the boxes are set together, so what the boxes show matches the
        ' reset values.
        MaskedTextBox6.Text = Timer1ONTime
        MaskedTextBox5.Text = Timer1OFFTime
        Panel3.BackColor = Color.Gray
        TextBox2.Text = "Nickname"


    End Sub

    Private Sub Button47_Click(sender As System.Object, e As System.EventArgs) Handles Button47.Click
        Timer2Enabled = False
        RadioButton5.Checked = True
        Timer2ONTime = "0000"
        Timer2OFFTime = "0000"
        MaskedTextBox4.Text = Timer2ONTime
        MaskedTextBox3.Text = Timer2OFFTime
        Panel4.BackColor = Color.Gray
        TextBox3.Text = "Nickname"


    End Sub

    Private Sub Button48_Click(sender As System.Object, e As System.EventArgs) Handles Button48.Click
        Timer3Enabled = False
        RadioButton7.Checked = True
        Timer3ONTime = "0000"
        Timer3OFFTime = "0000"
        MaskedTextBox8.Text = Timer3ONTime
        MaskedTextBox7.Text = Timer3OFFTime
        Panel28.BackColor = Color.Gray
        TextBox4.Text = "Nickname"


    End Sub

    Private Sub Button49_Click(sender As System.Object, e As System.EventArgs) Handles Button49.Click
        Timer4Enabled = False
        RadioButton9.Checked = True
        Timer4ONTime = "0000"
        Timer4OFFTime = "0000"
        MaskedTextBox10.Text = Timer4ONTime
        MaskedTextBox9.Text = Timer4OFFTime
        Panel29.BackColor = Color.Gray
        TextBox17.Text = "Nickname"


    End Sub

    ''' <summary>
    ''' Slot 5 uses Button53, RadioButton17, MaskedTextBox18/17 and Panel33; the control numbers do
    ''' not follow the slot order, so check each handler's controls before changing one.
    ''' </summary>
    Private Sub Button53_Click(sender As System.Object, e As System.EventArgs) Handles Button53.Click
        Timer5Enabled = False
        RadioButton17.Checked = True
        Timer5ONTime = "0000"
        Timer5OFFTime = "0000"
        MaskedTextBox18.Text = Timer5ONTime
        MaskedTextBox17.Text = Timer5OFFTime
        Panel33.BackColor = Color.Gray
        TextBox21.Text = "Nickname"


    End Sub

    Private Sub Button52_Click(sender As System.Object, e As System.EventArgs) Handles Button52.Click
        Timer6Enabled = False
        RadioButton15.Checked = True
        Timer6ONTime = "0000"
        Timer6OFFTime = "0000"
        MaskedTextBox16.Text = Timer6ONTime
        MaskedTextBox15.Text = Timer6OFFTime
        Panel32.BackColor = Color.Gray
        TextBox20.Text = "Nickname"


    End Sub

    Private Sub Button51_Click(sender As System.Object, e As System.EventArgs) Handles Button51.Click
        Timer7Enabled = False
        RadioButton13.Checked = True
        Timer7ONTime = "0000"
        Timer7OFFTime = "0000"
        MaskedTextBox14.Text = Timer7ONTime
        MaskedTextBox13.Text = Timer7OFFTime
        Panel31.BackColor = Color.Gray
        TextBox19.Text = "Nickname"


    End Sub

    Private Sub Button50_Click(sender As System.Object, e As System.EventArgs) Handles Button50.Click
        Timer8Enabled = False
        RadioButton11.Checked = True
        Timer8ONTime = "0000"
        Timer8OFFTime = "0000"
        MaskedTextBox12.Text = Timer8ONTime
        MaskedTextBox11.Text = Timer8OFFTime
        Panel30.BackColor = Color.Gray
        TextBox18.Text = "Nickname"


    End Sub

    ''' <summary>
    ''' Slot 9 continues with Button55 and Panel37, after slot 8 used Button50 and Panel30.
    ''' </summary>
    Private Sub Button55_Click(sender As System.Object, e As System.EventArgs) Handles Button55.Click
        Timer9Enabled = False
        RadioButton25.Checked = True
        Timer9ONTime = "0000"
        Timer9OFFTime = "0000"
        MaskedTextBox26.Text = Timer9ONTime
        MaskedTextBox25.Text = Timer9OFFTime
        Panel37.BackColor = Color.Gray
        TextBox25.Text = "Nickname"


    End Sub

    Private Sub Button56_Click(sender As System.Object, e As System.EventArgs) Handles Button56.Click
        Timer10Enabled = False
        RadioButton23.Checked = True
        Timer10ONTime = "0000"
        Timer10OFFTime = "0000"
        MaskedTextBox24.Text = Timer10ONTime
        MaskedTextBox23.Text = Timer10OFFTime
        Panel36.BackColor = Color.Gray
        TextBox24.Text = "Nickname"

    End Sub

    Private Sub Button57_Click(sender As System.Object, e As System.EventArgs) Handles Button57.Click
        Timer11Enabled = False
        RadioButton21.Checked = True
        Timer11ONTime = "0000"
        Timer11OFFTime = "0000"
        MaskedTextBox22.Text = Timer11ONTime
        MaskedTextBox21.Text = Timer11OFFTime
        Panel35.BackColor = Color.Gray
        TextBox23.Text = "Nickname"


    End Sub

    Private Sub Button58_Click(sender As System.Object, e As System.EventArgs) Handles Button58.Click
        Timer12Enabled = False
        RadioButton19.Checked = True
        Timer12ONTime = "0000"
        Timer12OFFTime = "0000"
        MaskedTextBox20.Text = Timer12ONTime
        MaskedTextBox19.Text = Timer12OFFTime
        Panel34.BackColor = Color.Gray
        TextBox22.Text = "Nickname"


    End Sub

    Private Sub Button62_Click(sender As System.Object, e As System.EventArgs) Handles Button62.Click
        ' Fills both sound path boxes with sound files from the Windows Media folder.
        txt_ONSoundPath.Text = "C:\WINDOWS\Media\chord.wav"
        txt_OFFSoundPath.Text = "C:\WINDOWS\Media\tada.wav"

    End Sub

    Private Sub Button64_Click(sender As System.Object, e As System.EventArgs) Handles Button64.Click
        ONSound()
    End Sub

    Private Sub Button65_Click(sender As System.Object, e As System.EventArgs) Handles Button65.Click
        OFFSound()
    End Sub

    Private Sub Button68_Click(sender As System.Object, e As System.EventArgs) Handles Button68.Click

        ' The path is read from txt_MusicPath at click time; Run makes the same assignment when
        ' CheckBox29 is checked.
        Music.SoundLocation = txt_MusicPath.Text

        MusicGo()
    End Sub
    ''' <summary>
    ''' MusicPlaying blocks re-entry only while this call runs: it is set here and reset at the end
    ''' right after Play, not when the audio finishes.
    ''' </summary>
    Private Sub MusicGo()
        If MusicPlaying = True Then
            Exit Sub
        End If
        MusicPlaying = True
        Try
            ' The thread started here runs MusicGo itself; since MusicPlaying is already True at
            ' Start, that call returns at the guard unless this call has already reached its end.
            If MusicThread.ThreadState = ThreadState.Unstarted Then
                MusicThread.Start()
            ElseIf MusicThread.ThreadState = ThreadState.Stopped Then

                ' A thread that has stopped cannot be started again, so a new Thread object is
                ' made for the same method.
                MusicThread = New Thread(AddressOf MusicGo)
                MusicThread.Start()

            ElseIf MusicThread.ThreadState = ThreadState.Suspended Then

            End If


        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try


        Try

            ' Any failure in Load or Play lands in the handler below and shows the file-format
            ' message.
            Music.Load()
            Music.Play()

        Catch ex As Exception

            MsgBox("Oops! Doesn't look like this is a valid file name. Makes sure the path is correct and the files is .WAV" & vbCrLf & "Some .wav files do not play correcty. Test the file with windows media player if the file will not play.")
        End Try
        ' These flags are reset even when loading or playing failed.
        Musicwastopped = False
        MusicPlaying = False

    End Sub

    Private Sub Button66_Click(sender As System.Object, e As System.EventArgs) Handles Button66.Click
        txt_ONSoundPath.Clear()
        txt_OFFSoundPath.Clear()

    End Sub

    Private Sub Button67_Click(sender As System.Object, e As System.EventArgs) Handles Button67.Click

        Try


            Dim r As Object
            ' Opens a web page in Internet Explorer through late-bound COM automation; if the
            ' object cannot be created or driven, the message below is shown.
            r = CreateObject("internetexplorer.application")
            r.Visible = True
            r.navigate("http://media.io/")
        Catch ex As Exception
            MsgBox("Internet Explorer failure. ")
        End Try

    End Sub

    Private Sub Button63_Click(sender As System.Object, e As System.EventArgs) Handles Button63.Click
        MsgBox("Type or copy the file path to the sound you want to hear in the textbox." & vbCrLf & "Make sure the path is correct and the file is a .WAV type." & vbCrLf & "If you need to convert your file to .WAV use an online media converter or try the one suggested here")

    End Sub

    Private Sub Button61_Click(sender As System.Object, e As System.EventArgs) Handles Button61.Click
        ' Clears only the file name box; the editor and the saved files are left as they are.
        TextBox26.Clear()


    End Sub


End Class
