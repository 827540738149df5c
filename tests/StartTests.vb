''' <summary>
''' Follows a start with no port. Dialog1 shows over a window whose receiver summaries read DIS,
''' with six tabs and a zero time. OK on Dialog1 turns on demo mode, shown by Label101, and leaves
''' the window enabled and Disconnected. Three menu items then hide, show and close the window, and
''' the test waits until it is disposed.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartComesToDialog1AndDemoModeOpensTheWindow()
        UI.Run(Sub()
                   Dim Program As Form1 = UI.StartProgram()
                   Assert.True(My.MyProject.Forms.Dialog1.Visible)
                   Assert.Equal("DIS", Program.TextBox8.Text)
                   Assert.Equal("DIS", Program.TextBox35.Text)
                   Assert.Equal("00:00", Program.MaskedTextBox6.Text)
                   Assert.Equal(6, Program.TabControl1.TabPages.Count)
                   My.MyProject.Forms.Dialog1.OK_Button.PerformClick()
                   Assert.True(UI.WaitFor(Function() Program.Label101.Visible))
                   Assert.True(Program.Enabled)
                   Assert.Equal("Disconnected", Program.StatusLabel.Text)
                   Program.ToolStripMenuItem2.PerformClick()
                   Assert.False(Program.Visible)
                   Program.ToolStripMenuItem1.PerformClick()
                   Assert.True(Program.Visible)
                   Program.ToolStripMenuItem3.PerformClick()
                   Assert.True(UI.WaitFor(Function() Program.IsDisposed))
               End Sub)
    End Sub

End Class
