' Runs up to twelve scheduled on/off timers for receivers and lets the user switch receivers by
' hand. On each TimerTimer tick, every enabled timer compares its stored ON and OFF strings with
' the current short time. On the first match of an event it plays an optional sound and passes its
' receiver index to ToggleRXModule. ToggleRXModule turns that index, 0 to 11, into a channel and a
' number within the channel, checks the receiver's status field, and then either shows a message
' or calls UpdateRX. The main-tab click handlers call UpdateRX directly, and two buttons fill the
' time boxes in the same format the tick compares against.
Option Explicit On
Imports System

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The twelve timer blocks below share one pattern, so a change to one block usually has to be
    ''' repeated in the other eleven. Each block touches only its own TimerN fields and TN flags,
    ''' plus the shared now2, EnableSounds and SelectRXComboBox.
    ''' </summary>
    Private Sub TimerTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTimer.Tick
        ' CheckTimerStats runs before any comparison, so anything it changes in the TimerN fields
        ' is already in effect on this tick.
        CheckTimerStats()
        ' Times are compared as strings at minute resolution, because ShortTime carries hours and
        ' minutes only. A stored time therefore matches on every tick during that whole minute,
        ' and a stored string in any other format never matches. For example, with a one-second
        ' tick the ON test is true about sixty times in a row, which is why the latch flags below
        ' are needed.
        now2 = FormatDateTime(Now, DateFormat.ShortTime)

        ' A disabled timer still shows its times in the boxes below, but it switches nothing and
        ' leaves its receiver name box unchanged.
        If Timer1Enabled = True Then
            If Timer1ONTime = now2 Then
                ' T1SetON latches the ON event so it fires once per matching minute rather than on
                ' every tick. It is cleared only when the OFF event fires, so if the OFF time
                ' never matches, the ON time does not fire again on later days.
                If T1SetON = False Then
                    T1SetON = True
                    ' Clearing T1SetOFF arms the OFF event. If the ON and OFF times are equal,
                    ' both blocks run in the same tick: the ON block sets T1SetOFF to False, so
                    ' the OFF block then fires too and ToggleRXModule is called twice.
                    T1SetOFF = False
                    ' The sound plays before ToggleRXModule runs, so it is heard even when the
                    ' receiver turns out not to be enabled and only a message is shown.
                    If EnableSounds.Checked = True Then ONSound()

                    ' The ON and OFF events both call the same routine with the same index. Which
                    ' way the receiver goes is decided there from its recorded status, not from
                    ' which event fired.
                    ToggleRXModule(Timer1RX)
                End If
            End If
            ' This mirrors the ON block: T1SetOFF latches the OFF event, and clearing T1SetON lets
            ' the next ON match fire.
            If Timer1OFFTime = now2 Then
                If T1SetOFF = False Then
                    T1SetOFF = True
                    T1SetON = False
                    If EnableSounds.Checked = True Then OFFSound()

                    ToggleRXModule(Timer1RX)
                End If
            End If
            ' These boxes are rewritten from the fields on every tick, so an edit typed into them
            ' is overwritten within one tick unless it has already reached Timer1ONTime and
            ' Timer1OFFTime.
            MaskedTextBox6.Text = Timer1ONTime
            MaskedTextBox5.Text = Timer1OFFTime
            ' Timer1RX is a 0-based index into SelectRXComboBox.Items, the same index
            ' ToggleRXModule maps to a channel and receiver. A value outside the list's range
            ' makes the Items lookup throw here.
            TextBox2.Text = SelectRXComboBox.Items(Timer1RX)
        Else
            MaskedTextBox6.Text = Timer1ONTime
            MaskedTextBox5.Text = Timer1OFFTime
        End If

        ' Timer 2 repeats Timer 1 with its own fields, showing its times in MaskedTextBox4 and 3
        ' and its receiver in TextBox3.
        If Timer2Enabled = True Then
            If Timer2ONTime = now2 Then
                If T2SetON = False Then
                    T2SetON = True
                    T2SetOFF = False
                    If EnableSounds.Checked = True Then ONSound()


                    ToggleRXModule(Timer2RX)
                End If
            End If

            If Timer2OFFTime = now2 Then
                If T2SetOFF = False Then
                    T2SetOFF = True
                    T2SetON = False
                    If EnableSounds.Checked = True Then OFFSound()

                    ToggleRXModule(Timer2RX)
                End If
            End If
            MaskedTextBox4.Text = Timer2ONTime
            MaskedTextBox3.Text = Timer2OFFTime
            TextBox3.Text = SelectRXComboBox.Items(Timer2RX)
        Else
            MaskedTextBox4.Text = Timer2ONTime
            MaskedTextBox3.Text = Timer2OFFTime
        End If

        If Timer3Enabled = True Then
            If Timer3ONTime = now2 Then
                If T3SetON = False Then
                    T3SetON = True
                    T3SetOFF = False
                    If EnableSounds.Checked = True Then ONSound()

                    ToggleRXModule(Timer3RX)
                End If
            End If

            If Timer3OFFTime = now2 Then
                If T3SetOFF = False Then
                    T3SetOFF = True
                    T3SetON = False
                    If EnableSounds.Checked = True Then OFFSound()

                    ToggleRXModule(Timer3RX)
                End If
            End If
            MaskedTextBox8.Text = Timer3ONTime
            MaskedTextBox7.Text = Timer3OFFTime
            TextBox4.Text = SelectRXComboBox.Items(Timer3RX)
        Else
            MaskedTextBox8.Text = Timer3ONTime
            MaskedTextBox7.Text = Timer3OFFTime
        End If

        ' Box numbers do not follow timer order. Timer 4 shows in MaskedTextBox10 and 9 and
        ' TextBox17, and from Timer 5 on the numbers jump again.
        If Timer4Enabled = True Then
            If Timer4ONTime = now2 Then
                If T4SetON = False Then
                    T4SetON = True
                    T4SetOFF = False
                    If EnableSounds.Checked = True Then ONSound()

                    ToggleRXModule(Timer4RX)
                End If
            End If

            If Timer4OFFTime = now2 Then
                If T4SetOFF = False Then
                    T4SetOFF = True
                    T4SetON = False
                    If EnableSounds.Checked = True Then OFFSound()

                    ToggleRXModule(Timer4RX)
                End If
            End If
            MaskedTextBox10.Text = Timer4ONTime
            MaskedTextBox9.Text = Timer4OFFTime
            TextBox17.Text = SelectRXComboBox.Items(Timer4RX)
        Else
            MaskedTextBox10.Text = Timer4ONTime
            MaskedTextBox9.Text = Timer4OFFTime
        End If

        ' Timer 5 uses MaskedTextBox18 and 17 and TextBox21. Timers 6 to 8 count the masked boxes
        ' downward from 16, and their name boxes run TextBox20 down to 18.
        If Timer5Enabled = True Then
            If Timer5ONTime = now2 Then
                If T5SetON = False Then
                    T5SetON = True
                    T5SetOFF = False
                    If EnableSounds.Checked = True Then ONSound()

                    ToggleRXModule(Timer5RX)
                End If
            End If

            If Timer5OFFTime = now2 Then
                If T5SetOFF = False Then
                    T5SetOFF = True
                    T5SetON = False
                    If EnableSounds.Checked = True Then OFFSound()

                    ToggleRXModule(Timer5RX)
                End If
            End If
            MaskedTextBox18.Text = Timer5ONTime
            MaskedTextBox17.Text = Timer5OFFTime
            TextBox21.Text = SelectRXComboBox.Items(Timer5RX)
        Else
            MaskedTextBox18.Text = Timer5ONTime
            MaskedTextBox17.Text = Timer5OFFTime
        End If

        If Timer6Enabled = True Then
            If Timer6ONTime = now2 Then
                If T6SetON = False Then
                    T6SetON = True
                    T6SetOFF = False
                    If EnableSounds.Checked = True Then ONSound()

                    ToggleRXModule(Timer6RX)
                End If
            End If

            If Timer6OFFTime = now2 Then
                If T6SetOFF = False Then
                    T6SetOFF = True
                    T6SetON = False
                    If EnableSounds.Checked = True Then OFFSound()

                    ToggleRXModule(Timer6RX)
                End If
            End If
            MaskedTextBox16.Text = Timer6ONTime
            MaskedTextBox15.Text = Timer6OFFTime
            TextBox20.Text = SelectRXComboBox.Items(Timer6RX)
        Else
            MaskedTextBox16.Text = Timer6ONTime
            MaskedTextBox15.Text = Timer6OFFTime
        End If

        If Timer7Enabled = True Then
            If Timer7ONTime = now2 Then
                If T7SetON = False Then
                    T7SetON = True
                    T7SetOFF = False
                    If EnableSounds.Checked = True Then ONSound()

                    ToggleRXModule(Timer7RX)
                End If
            End If

            If Timer7OFFTime = now2 Then
                If T7SetOFF = False Then
                    T7SetOFF = True
                    T7SetON = False
                    If EnableSounds.Checked = True Then OFFSound()

                    ToggleRXModule(Timer7RX)
                End If
            End If
            MaskedTextBox14.Text = Timer7ONTime
            MaskedTextBox13.Text = Timer7OFFTime
            TextBox19.Text = SelectRXComboBox.Items(Timer7RX)
        Else
            MaskedTextBox14.Text = Timer7ONTime
            MaskedTextBox13.Text = Timer7OFFTime
        End If

        If Timer8Enabled = True Then
            If Timer8ONTime = now2 Then
                If T8SetON = False Then
                    T8SetON = True
                    T8SetOFF = False
                    If EnableSounds.Checked = True Then ONSound()

                    ToggleRXModule(Timer8RX)
                End If
            End If

            If Timer8OFFTime = now2 Then
                If T8SetOFF = False Then
                    T8SetOFF = True
                    T8SetON = False
                    If EnableSounds.Checked = True Then OFFSound()

                    ToggleRXModule(Timer8RX)
                End If
            End If
            MaskedTextBox12.Text = Timer8ONTime
            MaskedTextBox11.Text = Timer8OFFTime
            TextBox18.Text = SelectRXComboBox.Items(Timer8RX)
        Else
            MaskedTextBox12.Text = Timer8ONTime
            MaskedTextBox11.Text = Timer8OFFTime
        End If

        ' Timer 9 starts a new group of boxes, MaskedTextBox26 and 25 with TextBox25. Timers 10 to
        ' 12 count down from there in the same way as Timers 5 to 8.
        If Timer9Enabled = True Then
            If Timer9ONTime = now2 Then
                If T9SetON = False Then
                    T9SetON = True
                    T9SetOFF = False
                    If EnableSounds.Checked = True Then ONSound()

                    ToggleRXModule(Timer9RX)
                End If
            End If

            If Timer9OFFTime = now2 Then
                If T9SetOFF = False Then
                    T9SetOFF = True
                    T9SetON = False
                    If EnableSounds.Checked = True Then OFFSound()

                    ToggleRXModule(Timer9RX)
                End If
            End If
            MaskedTextBox26.Text = Timer9ONTime
            MaskedTextBox25.Text = Timer9OFFTime
            TextBox25.Text = SelectRXComboBox.Items(Timer9RX)
        Else
            MaskedTextBox26.Text = Timer9ONTime
            MaskedTextBox25.Text = Timer9OFFTime
        End If

        If Timer10Enabled = True Then
            If Timer10ONTime = now2 Then
                If T10SetON = False Then
                    T10SetON = True
                    T10SetOFF = False
                    If EnableSounds.Checked = True Then ONSound()

                    ToggleRXModule(Timer10RX)
                End If
            End If

            If Timer10OFFTime = now2 Then
                If T10SetOFF = False Then
                    T10SetOFF = True
                    T10SetON = False
                    If EnableSounds.Checked = True Then OFFSound()

                    ToggleRXModule(Timer10RX)
                End If
            End If
            MaskedTextBox24.Text = Timer10ONTime
            MaskedTextBox23.Text = Timer10OFFTime
            TextBox24.Text = SelectRXComboBox.Items(Timer10RX)
        Else
            MaskedTextBox24.Text = Timer10ONTime
            MaskedTextBox23.Text = Timer10OFFTime
        End If

        If Timer11Enabled = True Then
            If Timer11ONTime = now2 Then
                If T11SetON = False Then
                    T11SetON = True
                    T11SetOFF = False
                    If EnableSounds.Checked = True Then ONSound()

                    ToggleRXModule(Timer11RX)
                End If
            End If

            If Timer11OFFTime = now2 Then
                If T11SetOFF = False Then
                    T11SetOFF = True
                    T11SetON = False
                    If EnableSounds.Checked = True Then OFFSound()

                    ToggleRXModule(Timer11RX)
                End If
            End If
            MaskedTextBox22.Text = Timer11ONTime
            MaskedTextBox21.Text = Timer11OFFTime
            TextBox23.Text = SelectRXComboBox.Items(Timer11RX)
        Else
            MaskedTextBox22.Text = Timer11ONTime
            MaskedTextBox21.Text = Timer11OFFTime
        End If

        If Timer12Enabled = True Then
            If Timer12ONTime = now2 Then
                If T12SetON = False Then
                    T12SetON = True
                    T12SetOFF = False
                    If EnableSounds.Checked = True Then ONSound()

                    ToggleRXModule(Timer12RX)
                End If
            End If

            If Timer12OFFTime = now2 Then
                If T12SetOFF = False Then
                    T12SetOFF = True
                    T12SetON = False
                    If EnableSounds.Checked = True Then OFFSound()

                    ToggleRXModule(Timer12RX)
                End If
            End If
            MaskedTextBox20.Text = Timer12ONTime
            MaskedTextBox19.Text = Timer12OFFTime
            TextBox22.Text = SelectRXComboBox.Items(Timer12RX)
        Else
            MaskedTextBox20.Text = Timer12ONTime
            MaskedTextBox19.Text = Timer12OFFTime
        End If

    End Sub

    ''' <summary>
    ''' Takes the 0-based receiver index used by SelectRXComboBox and the TimerNRX fields. Three
    ''' receivers share each channel, so indexes 0 to 2 are channel 1, 3 to 5 channel 2, 6 to 8
    ''' channel 3 and 9 to 11 channel 4. An index outside 0 to 11 matches no case in any of the
    ''' three Select blocks, so nothing is sent and no message appears.
    ''' </summary>
    Private Sub ToggleRXModule(ByVal RXnum As Integer) 'this is for timers
        Dim ChanNum As Integer
        Dim ReceiverNum As Integer


        ' The number within the channel repeats 1, 2, 3 and equals RXnum Mod 3 + 1. For example,
        ' RXnum 7 gives number 2. Outside 0 to 11 no case matches and ReceiverNum stays 0.
        Select Case RXnum
            Case Is = 0
                ReceiverNum = 1
            Case Is = 1
                ReceiverNum = 2
            Case Is = 2
                ReceiverNum = 3
            Case Is = 3
                ReceiverNum = 1
            Case Is = 4
                ReceiverNum = 2
            Case Is = 5
                ReceiverNum = 3
            Case Is = 6
                ReceiverNum = 1
            Case Is = 7
                ReceiverNum = 2
            Case Is = 8
                ReceiverNum = 3
            Case Is = 9
                ReceiverNum = 1
            Case Is = 10
                ReceiverNum = 2
            Case Is = 11
                ReceiverNum = 3

        End Select

        ' ChanNum equals RXnum \ 3 + 1. For example, RXnum 7 gives channel 3, and with receiver
        ' number 2 from the block above, that is channel 3, receiver 2.
        Select Case RXnum 'This determines channel number 1 = chan 1
            Case Is = 0
                ChanNum = 1
            Case Is = 1
                ChanNum = 1
            Case Is = 2
                ChanNum = 1
            Case Is = 3
                ChanNum = 2
            Case Is = 4
                ChanNum = 2
            Case Is = 5
                ChanNum = 2
            Case Is = 6
                ChanNum = 3
            Case Is = 7
                ChanNum = 3
            Case Is = 8
                ChanNum = 3
            Case Is = 9
                ChanNum = 4
            Case Is = 10
                ChanNum = 4
            Case Is = 11
                ChanNum = 4
        End Select

        ' Each case reads the status field of its own channel and receiver as a TriState.
        ' UseDefault means the receiver is not enabled: a message is shown and UpdateRX is not
        ' called.
        Select Case RXnum
            Case Is = 0
                If C1R1Stat = TriState.UseDefault Then
                    ' The message names the receiver by its combo box entry at the same index.
                    ' Because each timer event fires once per match, a disabled receiver gives one
                    ' message per firing event rather than one per tick.
                    MsgBox(SelectRXComboBox.Items(RXnum) & " is not enabled. " & "To enable it: check the enable box on the setup tab and be sure there is an existing receiver module" & vbCrLf & "that is set to that channel and number")
                Else
                    ' ONoff is the opposite of the recorded state: a False status sends True, and
                    ' a True status sends False. This is the same pairing the main-tab handlers
                    ' use for boxes reading "OFF" and "ON".
                    Dim ONoff As Boolean
                    If C1R1Stat = TriState.False Then
                        ONoff = True
                    ElseIf C1R1Stat = TriState.True Then
                        ONoff = False
                    End If
                    ' ChanNum and ReceiverNum come from the two Select blocks above, so those
                    ' blocks must run first for the right receiver to be addressed.
                    UpdateRX(ChanNum, ReceiverNum, ONoff)
                End If
            ' Cases 1 to 11 follow case 0, testing the status field of their own channel and
            ' receiver for UseDefault and for False.
            Case Is = 1
                If C1R2Stat = TriState.UseDefault Then
                    MsgBox(SelectRXComboBox.Items(RXnum) & " is not enabled. " & "To enable it: check the enable box on the setup tab and be sure there is an existing receiver module" & vbCrLf & "that is set to that channel and number")
                Else
                    Dim ONoff As Boolean
                    If C1R2Stat = TriState.False Then
                        ONoff = True
                    ElseIf C1R1Stat = TriState.True Then
                        ONoff = False
                    End If
                    UpdateRX(ChanNum, ReceiverNum, ONoff)
                End If
            Case Is = 2
                If C1R3Stat = TriState.UseDefault Then
                    MsgBox(SelectRXComboBox.Items(RXnum) & " is not enabled. " & "To enable it: check the enable box on the setup tab and be sure there is an existing receiver module" & vbCrLf & "that is set to that channel and number")
                Else
                    Dim ONoff As Boolean
                    If C1R3Stat = TriState.False Then
                        ONoff = True
                    ElseIf C1R1Stat = TriState.True Then
                        ONoff = False
                    End If
                    UpdateRX(ChanNum, ReceiverNum, ONoff)
                End If
            Case Is = 3
                If C2R1Stat = TriState.UseDefault Then
                    MsgBox(SelectRXComboBox.Items(RXnum) & " is not enabled. " & "To enable it: check the enable box on the setup tab and be sure there is an existing receiver module" & vbCrLf & "that is set to that channel and number")
                Else
                    Dim ONoff As Boolean
                    If C2R1Stat = TriState.False Then
                        ONoff = True
                    ElseIf C1R1Stat = TriState.True Then
                        ONoff = False
                    End If
                    UpdateRX(ChanNum, ReceiverNum, ONoff)
                End If

            Case Is = 4
                If C2R2Stat = TriState.UseDefault Then
                    MsgBox(SelectRXComboBox.Items(RXnum) & " is not enabled. " & "To enable it: check the enable box on the setup tab and be sure there is an existing receiver module" & vbCrLf & "that is set to that channel and number")
                Else
                    Dim ONoff As Boolean
                    If C2R2Stat = TriState.False Then
                        ONoff = True
                    ElseIf C1R1Stat = TriState.True Then
                        ONoff = False
                    End If
                    UpdateRX(ChanNum, ReceiverNum, ONoff)
                End If
            Case Is = 5
                If C2R3Stat = TriState.UseDefault Then
                    MsgBox(SelectRXComboBox.Items(RXnum) & " is not enabled. " & "To enable it: check the enable box on the setup tab and be sure there is an existing receiver module" & vbCrLf & "that is set to that channel and number")
                Else
                    Dim ONoff As Boolean
                    If C2R3Stat = TriState.False Then
                        ONoff = True
                    ElseIf C1R1Stat = TriState.True Then
                        ONoff = False
                    End If
                    UpdateRX(ChanNum, ReceiverNum, ONoff)
                End If
            Case Is = 6
                If C3R1Stat = TriState.UseDefault Then
                    MsgBox(SelectRXComboBox.Items(RXnum) & " is not enabled. " & "To enable it: check the enable box on the setup tab and be sure there is an existing receiver module" & vbCrLf & "that is set to that channel and number")
                Else
                    Dim ONoff As Boolean
                    If C3R1Stat = TriState.False Then
                        ONoff = True
                    ElseIf C1R1Stat = TriState.True Then
                        ONoff = False
                    End If
                    UpdateRX(ChanNum, ReceiverNum, ONoff)
                End If
            Case Is = 7
                If C3R2Stat = TriState.UseDefault Then
                    MsgBox(SelectRXComboBox.Items(RXnum) & " is not enabled. " & "To enable it: check the enable box on the setup tab and be sure there is an existing receiver module" & vbCrLf & "that is set to that channel and number")
                Else
                    Dim ONoff As Boolean
                    If C3R2Stat = TriState.False Then
                        ONoff = True
                    ElseIf C1R1Stat = TriState.True Then
                        ONoff = False
                    End If
                    UpdateRX(ChanNum, ReceiverNum, ONoff)
                End If
            Case Is = 8
                If C3R3Stat = TriState.UseDefault Then
                    MsgBox(SelectRXComboBox.Items(RXnum) & " is not enabled. " & "To enable it: check the enable box on the setup tab and be sure there is an existing receiver module" & vbCrLf & "that is set to that channel and number")
                Else
                    Dim ONoff As Boolean
                    If C3R3Stat = TriState.False Then
                        ONoff = True
                    ElseIf C1R1Stat = TriState.True Then
                        ONoff = False
                    End If
                    UpdateRX(ChanNum, ReceiverNum, ONoff)
                End If
            Case Is = 9
                If C4R1Stat = TriState.UseDefault Then
                    MsgBox(SelectRXComboBox.Items(RXnum) & " is not enabled. " & "To enable it: check the enable box on the setup tab and be sure there is an existing receiver module" & vbCrLf & "that is set to that channel and number")
                Else
                    Dim ONoff As Boolean
                    If C4R1Stat = TriState.False Then
                        ONoff = True
                    ElseIf C1R1Stat = TriState.True Then
                        ONoff = False
                    End If
                    UpdateRX(ChanNum, ReceiverNum, ONoff)
                End If
            Case Is = 10
                If C4R2Stat = TriState.UseDefault Then
                    MsgBox(SelectRXComboBox.Items(RXnum) & " is not enabled. " & "To enable it: check the enable box on the setup tab and be sure there is an existing receiver module" & vbCrLf & "that is set to that channel and number")
                Else
                    Dim ONoff As Boolean
                    If C4R2Stat = TriState.False Then
                        ONoff = True
                    ElseIf C1R1Stat = TriState.True Then
                        ONoff = False
                    End If
                    UpdateRX(ChanNum, ReceiverNum, ONoff)
                End If
            ' Case 11 is channel 4, receiver 3, the highest index the mapping blocks above handle.
            Case Is = 11
                If C4R3Stat = TriState.UseDefault Then
                    MsgBox(SelectRXComboBox.Items(RXnum) & " is not enabled. " & "To enable it: check the enable box on the setup tab and be sure there is an existing receiver module" & vbCrLf & "that is set to that channel and number")
                Else
                    Dim ONoff As Boolean
                    If C4R3Stat = TriState.False Then
                        ONoff = True
                    ElseIf C1R1Stat = TriState.True Then
                        ONoff = False
                    End If
                    UpdateRX(ChanNum, ReceiverNum, ONoff)
                End If
        End Select


    End Sub


    ''' <summary>
    ''' Copies the current time into OnTime in the same ShortTime format the tick handler compares
    ''' with. A time captured this way matches now2 during that minute once it is stored as a
    ''' timer's ON time.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' This also overwrites the shared now2. The tick handler reassigns now2 before comparing,
        ' so this does not disturb the schedule.
        now2 = FormatDateTime(Now, DateFormat.ShortTime)
        OnTime.Text = now2
    End Sub

    ''' <summary>
    ''' Same as Button18, filling OFFTime, so a captured OFF time has the format the tick comparison
    ''' needs.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        now2 = FormatDateTime(Now, DateFormat.ShortTime)
        OFFTime.Text = now2
    End Sub

    ''' <summary>
    ''' Explains the EnableSounds option, which the tick handler checks before each ONSound or
    ''' OFFSound call.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        MsgBox("When a receiver is turned ON a sound will be played and a different sound when it is turned OFF")
    End Sub

    ''' <summary>
    ''' Main-tab box for channel 1, receiver 1. Clicking it passes False when it reads "ON" and True
    ''' when it reads "OFF", the same values ToggleRXModule sends for a True or False status.
    ''' </summary>
    Private Sub TextBox8_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.Click

        Select Case TextBox8.Text 'updates receivers in "MAIN" tab
            ' "DIS" has an empty case, so clicking a disabled receiver does nothing. Any text
            ' other than the three listed also falls through without a call.
            Case Is = "DIS"
            Case Is = "ON"
                UpdateRX(1, 1, False)
            Case Is = "OFF"
                UpdateRX(1, 1, True)
        End Select

    End Sub

    ''' <summary>
    ''' Main-tab box for channel 1, receiver 2, with the same "ON", "OFF" and "DIS" handling as
    ''' TextBox8.
    ''' </summary>
    Private Sub TextBox7_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.Click

        Select Case TextBox7.Text
            Case Is = "DIS"
            Case Is = "ON"
                UpdateRX(1, 2, False)
            Case Is = "OFF"
                UpdateRX(1, 2, True)
        End Select

    End Sub

    ''' <summary>
    ''' Main-tab box for channel 1, receiver 3, with the same handling as TextBox8.
    ''' </summary>
    Private Sub TextBox10_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.Click

        Select Case TextBox10.Text
            Case Is = "DIS"
            Case Is = "ON"
                UpdateRX(1, 3, False)
            Case Is = "OFF"
                UpdateRX(1, 3, True)
        End Select

    End Sub

    ''' <summary>
    ''' Main-tab box for channel 2, receiver 1, which matches index 3 in ToggleRXModule's mapping.
    ''' </summary>
    Private Sub TextBox16_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.Click

        Select Case TextBox16.Text
            Case Is = "DIS"
            Case Is = "ON"
                UpdateRX(2, 1, False)
            Case Is = "OFF"
                UpdateRX(2, 1, True)
        End Select

    End Sub


End Class
