Imports System.Media

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Switching receivers"

    ''' <summary>
    ''' Switches receiver RX (1 to 3) of channel Chan (1 to 4) ON (TurnOn True) or OFF.
    ''' </summary>
    Private Sub UpdateRX(ByVal Chan As Integer, ByVal RX As Integer, ByVal TurnOn As Boolean)
        ' The twelve receivers are numbered three per channel, so Chan 3, RX 2 gives (3-1)*3+2 =
        ' 8, which selects C3R2Stat. A result outside 1 to 12 matches no case, and then nothing is
        ' sent or changed.
        Select Case (Chan - 1) * 3 + RX
            Case 1
                ' Stat is passed ByRef, so SwitchRX writes the new state straight back into the
                ' form's field for that receiver.
                SwitchRX(C1R1Stat, Chan, RX, TurnOn)
            Case 2
                SwitchRX(C1R2Stat, Chan, RX, TurnOn)
            Case 3
                SwitchRX(C1R3Stat, Chan, RX, TurnOn)
            Case 4
                SwitchRX(C2R1Stat, Chan, RX, TurnOn)
            Case 5
                SwitchRX(C2R2Stat, Chan, RX, TurnOn)
            Case 6
                SwitchRX(C2R3Stat, Chan, RX, TurnOn)
            Case 7
                SwitchRX(C3R1Stat, Chan, RX, TurnOn)
            Case 8
                SwitchRX(C3R2Stat, Chan, RX, TurnOn)
            Case 9
                SwitchRX(C3R3Stat, Chan, RX, TurnOn)
            Case 10
                SwitchRX(C4R1Stat, Chan, RX, TurnOn)
            Case 11
                SwitchRX(C4R2Stat, Chan, RX, TurnOn)
            Case 12
                SwitchRX(C4R3Stat, Chan, RX, TurnOn)
        End Select
    End Sub

    ''' <summary>
    ''' Sends the controller "R", the channel, the receiver and 1 (ON) or 0 (OFF), e.g. "R321" turns
    ''' Ch3 R2 ON. A DIS receiver (not chosen in Setup) is not switched. The sound is held while a
    ''' program runs with "Disable ON/OFF Sounds" ticked.
    ''' </summary>
    Private Sub SwitchRX(ByRef Stat As TriState, ByVal Chan As Integer, ByVal RX As Integer, ByVal TurnOn As Boolean)
        ' UseDefault is the DIS marker. Leaving here skips the port write and the sounds, and the
        ' marker stays for SetRX and ToggleRXModule to test.
        If Stat = TriState.UseDefault Then Exit Sub
        Dim SoundsHeld As Boolean = PrgmEditorStat = TriState.True And chk_DisableONOFFSounds.Checked
        If TurnOn = True Then
            PortWrite("R" & Chan & RX & "1")
            ' The stored state changes as soon as the command is written. ToggleRXModule later
            ' reads it to choose the opposite state.
            Stat = TriState.True
            ' The sound follows the command. If the file cannot be played, PlaySound shows a modal
            ' message.
            If chk_PlayONSound.Checked = True And SoundsHeld = False Then ONSound()
        Else
            PortWrite("R" & Chan & RX & "0")
            Stat = TriState.False
            If chk_PlayOFFSound.Checked = True And SoundsHeld = False Then OFFSound()
        End If
    End Sub

    ''' <summary>
    ''' Manual tab ON buttons, in the order Ch1 R1, Ch1 R2, Ch1 R3, Ch2 R1 ... Ch4 R3.
    ''' </summary>
    Private Sub ManualON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click, Button12.Click, Button14.Click, Button24.Click, Button22.Click, Button20.Click, Button32.Click, Button30.Click, Button28.Click, Button43.Click, Button40.Click, Button36.Click
        ' The array order defines the mapping, not the button numbers. Button30 is at index 7,
        ' which gives channel 7 \ 3 + 1 = 3 and receiver 7 Mod 3 + 1 = 2. Reordering this array
        ' remaps the buttons.
        Dim Index As Integer = Array.IndexOf(New Button() {Button8, Button12, Button14, Button24, Button22, Button20, Button32, Button30, Button28, Button43, Button40, Button36}, sender)
        UpdateRX(Index \ 3 + 1, Index Mod 3 + 1, True)
    End Sub

    Private Sub ManualOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click, Button11.Click, Button13.Click, Button23.Click, Button21.Click, Button19.Click, Button31.Click, Button29.Click, Button27.Click, Button42.Click, Button37.Click, Button35.Click
        ' The OFF array uses the same layout as the ON array, so entry n in both must name the
        ' same receiver.
        Dim Index As Integer = Array.IndexOf(New Button() {Button6, Button11, Button13, Button23, Button21, Button19, Button31, Button29, Button27, Button42, Button37, Button35}, sender)
        UpdateRX(Index \ 3 + 1, Index Mod 3 + 1, False)
    End Sub

    ''' <summary>
    ''' The Summary boxes of Ch2 R2 to Ch4 R3 switch like TextBox8_click; the array is the map that
    ''' UpdateIndicators uses.
    ''' </summary>
    Private Sub SummaryBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.Click, TextBox12.Click, TextBox33.Click, TextBox31.Click, TextBox29.Click, TextBox39.Click, TextBox37.Click, TextBox35.Click
        ' TextBox8, TextBox7, TextBox10 and TextBox16 are in the array only to hold positions 0 to
        ' 3, since their own click handlers switch them. TextBox14, at index 4, is channel 2,
        ' receiver 2.
        Dim Index As Integer = Array.IndexOf(New TextBox() {TextBox8, TextBox7, TextBox10, TextBox16, TextBox14, TextBox12, TextBox33, TextBox31, TextBox29, TextBox39, TextBox37, TextBox35}, sender)
        ' sender is an Object, so Text is read late bound. ON asks for OFF and OFF asks for ON,
        ' while DIS or any other text matches no case and sends nothing.
        Select Case sender.Text
            Case Is = "ON"
                UpdateRX(Index \ 3 + 1, Index Mod 3 + 1, False)
            Case Is = "OFF"
                UpdateRX(Index \ 3 + 1, Index Mod 3 + 1, True)
        End Select
    End Sub

    ''' <summary>
    ''' All ON ("@") and All OFF ("!") act on the controller's 12 receivers; the Summary follows for
    ''' the chosen ones.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' One command covers all twelve receivers, so no per-receiver command is sent and no sound
        ' is played.
        PortWrite("@")
        SetAllRX(TriState.True)
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        PortWrite("!")
        SetAllRX(TriState.False)
    End Sub

    ''' <summary>
    ''' Only the stored states change here, through SetRX, so nothing more is written to the port.
    ''' </summary>
    Private Sub SetAllRX(ByVal NewStat As TriState)
        SetRX(C1R1Stat, NewStat)
        SetRX(C1R2Stat, NewStat)
        SetRX(C1R3Stat, NewStat)
        SetRX(C2R1Stat, NewStat)
        SetRX(C2R2Stat, NewStat)
        SetRX(C2R3Stat, NewStat)
        SetRX(C3R1Stat, NewStat)
        SetRX(C3R2Stat, NewStat)
        SetRX(C3R3Stat, NewStat)
        SetRX(C4R1Stat, NewStat)
        SetRX(C4R2Stat, NewStat)
        SetRX(C4R3Stat, NewStat)
    End Sub

    Private Sub SetRX(ByRef Stat As TriState, ByVal NewStat As TriState)
        ' A receiver marked UseDefault keeps that marker, so All ON or All OFF never enables a
        ' receiver that Setup left disabled, even though the controller still gets the all
        ' command.
        If Stat <> TriState.UseDefault Then Stat = NewStat
    End Sub

#End Region

#Region "Sounds"

    Private Sub ONSound()
        ' The path is read from the text box at the moment of playing, so an edit takes effect on
        ' the next switch.
        PlaySound(txt_ONSoundPath.Text)
    End Sub

    Private Sub OFFSound()
        PlaySound(txt_OFFSoundPath.Text)
    End Sub

    ''' <summary>
    ''' Plays a WAV file; a missing or bad file is reported.
    ''' </summary>
    Private Sub PlaySound(ByVal SoundPath As String)
        Try
            Dim Player As New SoundPlayer(SoundPath)
            ' Load reads the file synchronously, so a missing or non-WAV file fails here and lands
            ' in the Catch. Play then returns at once while the sound plays in the background.
            Player.Load()
            Player.Play()
        Catch ex As Exception
            ' MsgBox is modal, so when this runs during a timer tick, the tick waits until the
            ' message is closed.
            MsgBox("Could not play the sound " & SoundPath & vbCrLf & "Make sure the path is correct and the file is a .WAV type.")
        End Try
    End Sub

    Private Sub ErrorSound()
        ' This plays the system Hand sound rather than a file, so it needs no path and never shows
        ' the sound message.
        SystemSounds.Hand.Play()
    End Sub

#End Region

#Region "Timers"

    ''' <summary>
    ''' Saves the selected timer's ON and OFF times, its receiver and Enable into its fields and
    ''' its ON/OFF radios.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Or evaluates both tests. If either combo box has no selection (-1), the save stops
        ' before any field is touched.
        If SelectTimerComboBox.SelectedIndex = -1 Or SelectRXComboBox.SelectedIndex = -1 Then
            MsgBox("Select a timer and a receiver before saving")
            Exit Sub
        End If
        ' Each timer index maps to its own fields and radio pair, but the radios are not numbered
        ' in step with the timers: timer 5 uses RadioButton18 and 17. Keep this table,
        ' CheckTimerStats and the tick handler's box names consistent with each other.
        Select Case SelectTimerComboBox.SelectedIndex
            Case 0
                SaveTimer(Timer1ONTime, Timer1OFFTime, Timer1RX, RadioButton4, RadioButton3)
            Case 1
                SaveTimer(Timer2ONTime, Timer2OFFTime, Timer2RX, RadioButton6, RadioButton5)
            Case 2
                SaveTimer(Timer3ONTime, Timer3OFFTime, Timer3RX, RadioButton8, RadioButton7)
            Case 3
                SaveTimer(Timer4ONTime, Timer4OFFTime, Timer4RX, RadioButton10, RadioButton9)
            Case 4
                SaveTimer(Timer5ONTime, Timer5OFFTime, Timer5RX, RadioButton18, RadioButton17)
            Case 5
                SaveTimer(Timer6ONTime, Timer6OFFTime, Timer6RX, RadioButton16, RadioButton15)
            Case 6
                SaveTimer(Timer7ONTime, Timer7OFFTime, Timer7RX, RadioButton14, RadioButton13)
            Case 7
                SaveTimer(Timer8ONTime, Timer8OFFTime, Timer8RX, RadioButton12, RadioButton11)
            Case 8
                SaveTimer(Timer9ONTime, Timer9OFFTime, Timer9RX, RadioButton26, RadioButton25)
            Case 9
                SaveTimer(Timer10ONTime, Timer10OFFTime, Timer10RX, RadioButton24, RadioButton23)
            Case 10
                SaveTimer(Timer11ONTime, Timer11OFFTime, Timer11RX, RadioButton22, RadioButton21)
            Case 11
                SaveTimer(Timer12ONTime, Timer12OFFTime, Timer12RX, RadioButton20, RadioButton19)
        End Select
    End Sub

    Private Sub SaveTimer(ByRef TimeON As String, ByRef TimeOFF As String, ByRef RX As Integer, ByVal RadioON As RadioButton, ByVal RadioOFF As RadioButton)
        ' The times are copied as typed text. The tick handler matches them by plain string
        ' equality against the ShortTime form of the clock.
        TimeON = OnTime.Text
        TimeOFF = OFFTime.Text
        ' ToggleRXModule later turns this stored index into a channel and receiver, so 0 is
        ' channel 1, receiver 1 and 11 is channel 4, receiver 3.
        RX = SelectRXComboBox.SelectedIndex
        ' Checking a radio raises TimerRadio_CheckedChanged, so the timer's enable flag and panel
        ' colour update at once rather than on the next tick.
        If CheckBox26.Checked = True Then
            RadioON.Checked = True
        Else
            RadioOFF.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Takes each timer's enable flag from its ON radio and colours its panel.
    ''' </summary>
    Private Sub CheckTimerStats()
        ' Each ON radio is read fresh on every call, so the enable flags follow the radios. The
        ' tick handler calls this at the start of every tick.
        Timer1Enabled = TimerStat(RadioButton4, Panel3)
        Timer2Enabled = TimerStat(RadioButton6, Panel4)
        Timer3Enabled = TimerStat(RadioButton8, Panel28)
        Timer4Enabled = TimerStat(RadioButton10, Panel29)
        Timer5Enabled = TimerStat(RadioButton18, Panel33)
        Timer6Enabled = TimerStat(RadioButton16, Panel32)
        Timer7Enabled = TimerStat(RadioButton14, Panel31)
        Timer8Enabled = TimerStat(RadioButton12, Panel30)
        Timer9Enabled = TimerStat(RadioButton26, Panel37)
        Timer10Enabled = TimerStat(RadioButton24, Panel36)
        Timer11Enabled = TimerStat(RadioButton22, Panel35)
        Timer12Enabled = TimerStat(RadioButton20, Panel34)
    End Sub

    Private Function TimerStat(ByVal RadioON As RadioButton, ByVal TimerPanel As Panel) As Boolean
        If RadioON.Checked = True Then
            TimerPanel.BackColor = Color.Green
        Else
            TimerPanel.BackColor = Color.Gray
        End If
        ' The flag returned is the radio's own state, so after a call the flag and the panel
        ' colour agree.
        Return RadioON.Checked
    End Function

    Private Sub TimerRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, RadioButton7.CheckedChanged, RadioButton8.CheckedChanged, RadioButton9.CheckedChanged, RadioButton10.CheckedChanged, RadioButton11.CheckedChanged, RadioButton12.CheckedChanged, RadioButton13.CheckedChanged, RadioButton14.CheckedChanged, RadioButton15.CheckedChanged, RadioButton16.CheckedChanged, RadioButton17.CheckedChanged, RadioButton18.CheckedChanged, RadioButton19.CheckedChanged, RadioButton20.CheckedChanged, RadioButton21.CheckedChanged, RadioButton22.CheckedChanged, RadioButton23.CheckedChanged, RadioButton24.CheckedChanged, RadioButton25.CheckedChanged, RadioButton26.CheckedChanged
        ' When one radio of a pair is checked and its partner clears, each can raise
        ' CheckedChanged, so this may run twice for one change. Recomputing gives the same result.
        CheckTimerStats()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        MsgBox("Check ""Enable"" to turn the timer ON when it is saved. It can be turned ON or OFF later in the Timer Summary")
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' This matches the tick handler, where ToggleRXModule picks the direction from the stored
        ' state rather than from whether the ON or the OFF time fired.
        MsgBox("At its ON or OFF time a timer switches its receiver to the opposite of its current state")
    End Sub

#End Region

End Class
