Public Class Form3

    ''' <summary>
    ''' Mails the spreadsheet's text. The mail server and the sender's address come from the
    ''' system.net/mailSettings/smtp settings in App.config.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("Please type the address to send the spreadsheet to.", MsgBoxStyle.Exclamation, "Email Spreadsheet")
            Exit Sub
        End If
        Dim mail As New System.Net.Mail.MailMessage()
        mail.To.Add(TextBox1.Text)
        mail.Subject = TextBox2.Text
        mail.Body = Form5.rtf.Text
        Dim smtp As New System.Net.Mail.SmtpClient()
        smtp.Send(mail)
        MsgBox("The spreadsheet was sent.", MsgBoxStyle.Information, "Email Spreadsheet")
        Me.Close()
    End Sub
End Class
