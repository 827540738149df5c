''' <summary>
''' Either button sets the shared DemoMode flag, closes this dialog and the intro form, stops
''' Form1's progress timer and makes Form1 fully opaque.
''' </summary>
Public Class Dialog1

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        DemoMode = True
        ' close current window
        Me.Close()
        Form1.InfoProgressBarTimer.Enabled = False
        Intro_Form.Close()
        Form1.Opacity = 1

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DemoMode = False
        ' Only the Cancel path sets Cont and DialogResult; OK leaves both untouched.
        Cont = True
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ' close current window
        Me.Close()
        Form1.InfoProgressBarTimer.Enabled = False
        Intro_Form.Close()
        Form1.Opacity = 1

    End Sub

End Class
