''' <summary>
''' Splash form whose progress bar is advanced by Form1's InfoProgressBarTimer.
''' </summary>
Public Class Intro_Form

    Private Sub Intro_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
