Imports System.Net.Mail

''' <summary>
''' Feedback e-mail. The SMTP server's host and port come from the program's configuration
''' (system.net/mailSettings in App.config).
''' </summary>
Module SMTP

    Private Const FeedbackAddress As String = "feedback@outletvendor.example"

    ''' <summary>
    ''' Sends the Feedback tab's subject and message to the feedback address.
    ''' </summary>
    Sub SendFeedback()
        Using Message As New MailMessage()
            Message.To.Add(FeedbackAddress)
            Message.Subject = Form1.txt_OtherSubjectText.Text
            Message.Body = Form1.rtxt_FeedbackMsg.Text
            Using Client As New SmtpClient()
                Client.Send(Message)
            End Using
        End Using
    End Sub

End Module
