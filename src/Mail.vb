Imports System.Net.Mail

' Sends a mail to the vendor the way frmStars sends its rating. Throws when sending fails.
Module Mail
    Sub Senden(Betreff As String, Text As String)
        Using eMail As New MailMessage()
            eMail.From = New MailAddress("support@vendor.example")
            eMail.To.Add("orders@vendor.example")
            eMail.Bcc.Add("info@vendor.example")
            eMail.Subject = Betreff & " von Tastendruck V" & Application.ProductVersion
            eMail.IsBodyHtml = True
            eMail.Body = Text

            Using SmtpClient As New SmtpClient("mail.vendor.example") With {
                .Port = 25,
                .EnableSsl = True,
                .Credentials = New Net.NetworkCredential("mailuser@vendor.example", "<SMTP_PASSWORD>")
            }
                SmtpClient.Send(eMail)
            End Using
        End Using
    End Sub
End Module
