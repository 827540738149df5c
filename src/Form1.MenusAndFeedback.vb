' Event handlers for the main form: help message boxes, deleting a saved program from the program
' library folder, the exit and splash progress timers, one-character controller commands sent
' through PortWrite, feedback submission, and file pickers for the ON sound, OFF sound and music
' paths. Most handlers stand alone and share state only through form controls. The feedback send
' handler and the tab Leave handler coordinate through btn_SendFeedback.Enabled, so the fields are
' wiped only when no send is under way. The three browse handlers share OpenFileDialog1 and reset
' its start folder, file name and filter on every use.
Imports System.IO
Imports System.Media

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        ' In VB a string compared to Nothing equals an empty string, so an empty box takes this
        ' branch.
        If TextBox26.Text = Nothing Then
            MsgBox("No file selected to delete")
        Else
            Dim programtodelete As String
            programtodelete = Trim(TextBox26.Text)
            ' The trimmed name sits between ProgramLibaryPath and the " .txt" suffix, so a typed
            ' name of "show1" becomes ProgramLibaryPath & "show1 .txt".
            programtodelete = ProgramLibaryPath & programtodelete & " .txt"
            programtodelete.Trim()
            ' File.Delete raises no error when the file does not exist, so a mistyped name
            ' silently deletes nothing.
            File.Delete(programtodelete)
        End If
        ' Runs on both branches, so the name box is always empty afterwards.
        TextBox26.Clear()

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MsgBox("There are 12 timers total. 1-12 timers can be set to any one receiver")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        MsgBox("Select from the 12 possible receivers. *NOTE: The number of receivers is limted in setup")
    End Sub

#Region "Exit Timers"


    Private Sub exitTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitTimer.Tick
        Call delay(100)
        ' The timer is stopped before Close so it cannot tick again while the form is closing.
        exitTimer.Enabled = False
        Me.Close()
    End Sub


    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        Music.Stop()
    End Sub

    Private Sub InstructionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstructionsToolStripMenuItem.Click
        Try
            ' If the 32-bit Program Files folder exists, the install is assumed to be under it;
            ' otherwise the plain Program Files path is tried.
            If Directory.Exists("C:\Program Files (x86)\") Then
                ' Process.Start opens the PDF with whatever program Windows associates with it. A
                ' missing file or a missing viewer both land in the Catch.
                System.Diagnostics.Process.Start("C:\Program Files (x86)\REMO Console\REMO Console Instructions.pdf")
            Else
                System.Diagnostics.Process.Start("C:\Program Files\REMO Console\REMO Console Instructions.pdf")
            End If
        Catch ex As Exception
            MsgBox("Instruction file not found")
        End Try

    End Sub

    Private Sub AboutToolStripMenuItem1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        MsgBox("REMO Console Version 1.2.3 2011" & vbNewLine & _
                "Product of Dallevel Solutions 2011")
    End Sub


    Private Sub CheckForUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdateToolStripMenuItem.Click
        ' Shows the two labels' texts joined directly, with no separator, so any spacing must
        ' already be in the label text.
        MsgBox(Label109.Text & Label110.Text)
    End Sub

    Private Sub Button69_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        MsgBox("If program looping is enabled, make sure the song is not longer than your program." & vbNewLine & _
               "if it is longer there will be several copies of the song running concurrently." & vbNewLine & _
               "To avoid problems, test your program with the ""Continous Loop"" checkbox unchecked" & vbNewLine & _
               "If the song is longer than the program it will simply finish after the program")
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        MsgBox("With the box checked, the progam will start over indefinetly. It will only stop when the ""STOP"" button is clicked or the program is closed")
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        MsgBox("These are commands that execute on the controller independent of REMO Console." & vbNewLine & " This means it will attempt to turn ON or OFF all 12 possible receivers regardless of setup")

    End Sub

    Private Sub InfoProgressBarTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoProgressBarTimer.Tick
        ' Advances the Intro_Form progress bar by its Step value on each tick.
        Intro_Form.ProgressBar1.PerformStep()
        ' Forces an immediate repaint so the bar visibly moves even if the UI thread is busy
        ' between ticks.
        Intro_Form.Refresh()

    End Sub
#End Region


    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        ' Sends a one-character command through PortWrite. The Button72 help text describes these
        ' as controller-side commands that act on all 12 receivers.
        PortWrite("g")

    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        PortWrite("d")

    End Sub


    Private Sub btn_SendFeedback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SendFeedback.Click

        ' The subject is checked first, so when both fields are empty only the subject message
        ' appears.
        If txt_OtherSubjectText.Text = "" Then
            MsgBox(" You must enter a subject")
        ElseIf rtxt_FeedbackMsg.Text = "" Then
            MsgBox("You must enter a message body")
        Else

            ' Disabling the button blocks a second send. It also marks a send in progress for
            ' TabPage6_Leave.
            btn_SendFeedback.Enabled = False
            lbl_Thankyou.Visible = True
            lbl_Thankyou.Text = "Sending message, please wait..."
            ' Repaints now so the "please wait" text shows before SendFeedback blocks the UI
            ' thread.
            Refresh()
            SMTP.SendFeedback()
            ' Reached only if SendFeedback returns without throwing.
            lbl_Thankyou.Text = "Sent succesfully. Thank you"
            btn_SendFeedback.Enabled = True
        End If



    End Sub

    Private Sub TabPage6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage6.Leave
        ' Clears the form only when no send is in progress, so leaving the tab mid-send keeps the
        ' text being sent.
        If btn_SendFeedback.Enabled = True Then
            txt_OtherSubjectText.Text = ""
            rtxt_FeedbackMsg.Clear()

            lbl_Thankyou.Visible = False

        End If
    End Sub

#Region "Open Buttons"
    Private Sub btn_BrowseforONSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_BrowseforONSound.Click
        If Directory.Exists("C:\Program Files (x86)\REMO Console\Sounds") Then

            OpenFileDialog1.InitialDirectory = "C:\Program Files (x86)\REMO Console\Sounds"

        Else
            OpenFileDialog1.InitialDirectory = "C:\Program Files\REMO Console\Sounds"
        End If

        ' Clearing FileName first means a cancelled dialog leaves it empty, and the text box below
        ' stays unchanged.
        OpenFileDialog1.FileName = ""

        ' Two filter entries. The first, .wav, is the default shown.
        OpenFileDialog1.Filter = "Wav files (*.wav)|*.wav|All files (*.*)|*.*"

        OpenFileDialog1.ShowDialog()
        ' The ShowDialog result is not checked; an empty FileName is what detects a cancel.
        If OpenFileDialog1.FileName <> "" Then
            txt_ONSoundPath.Text = OpenFileDialog1.FileName


        End If

    End Sub

    Private Sub btn_BrowseforOFFSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_BrowseforOFFSound.Click
        If Directory.Exists("C:\Program Files (x86)\REMO Console\Sounds") Then

            OpenFileDialog1.InitialDirectory = "C:\Program Files (x86)\REMO Console\Sounds"

        Else
            OpenFileDialog1.InitialDirectory = "C:\Program Files\REMO Console\Sounds"
        End If

        ' Same reset as the ON sound picker, so a cancel leaves txt_OFFSoundPath untouched.
        OpenFileDialog1.FileName = ""

        OpenFileDialog1.Filter = "Wav files (*.wav)|*.wav|All files (*.*)|*.*"

        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName <> "" Then
            txt_OFFSoundPath.Text = OpenFileDialog1.FileName


        End If
    End Sub

    Private Sub btn_BrowseforMusic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_BrowseforMusic.Click
        If Directory.Exists("C:\Program Files (x86)\REMO Console\Sounds") Then

            OpenFileDialog1.InitialDirectory = "C:\Program Files (x86)\REMO Console\Sounds"

        Else
            OpenFileDialog1.InitialDirectory = "C:\Program Files\REMO Console\Sounds"
        End If

        ' Reset so a cancel leaves the existing music path in place.
        OpenFileDialog1.FileName = ""

        OpenFileDialog1.Filter = "Wav files (*.wav)|*.wav|All files (*.*)|*.*"

        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName <> "" Then
            txt_MusicPath.Text = OpenFileDialog1.FileName


        End If
    End Sub
#End Region


End Class
