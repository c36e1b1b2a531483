Imports System.Net.Mail
Imports DevComponents.DotNetBar
''' <summary>
''' Collects a star rating with a free-text message, shows a reaction text for the chosen star
''' count, and mails both as HTML. On load the stored rating is put back into the star control.
''' Sending first saves the rating to settings, then EMailText fills the shared MailText field,
''' which becomes the body before the SMTP send.
''' </summary>
Public Class frmStars
	''' <summary>
	''' Written only by EMailText and read as the mail body, so it holds stale or empty text until
	''' EMailText runs.
	''' </summary>
	Private MailText As String

	Private Sub RatingStar1_RatingChanged(sender As Object, e As EventArgs) Handles RatingStar1.RatingChanged
		Rating_Auswertung()
	End Sub

	Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
		Try
			'Bewertung zunächst lokal speichern
			My.Settings.Sterne = RatingStar1.RatingValue
			My.Settings.Save()

			Using eMail As New MailMessage()

				' Must run before Body is set below, otherwise the body gets the previous or empty
				' MailText.
				EMailText()

				eMail.From = New MailAddress("support@vendor.example")
				eMail.To.Add("orders@vendor.example")
				eMail.Bcc.Add("info@vendor.example")
				eMail.Subject = "Bewertung von Tastendruck V" & Application.ProductVersion
				eMail.IsBodyHtml = True
				eMail.Body = MailText

				' EnableSsl with SmtpClient on port 25 means the connection is upgraded via
				' STARTTLS.
				Using SmtpClient As New SmtpClient("mail.vendor.example") With {
					.Port = 25,
					.EnableSsl = True,
					.Credentials = New Net.NetworkCredential("mailuser@vendor.example", "<SMTP_PASSWORD>")
				}

					SmtpClient.Send(eMail)
				End Using
			End Using

			MessageBoxEx.Show("Vielen Dank, wir haben Ihre Bewertung erhalten." & vbCrLf & "Wenn Sie eine E-Mail Adresse angegeben haben," & vbCrLf & "dann werden wir Ihnen in Kürze antworten.", "Bewertung übermittelt", MessageBoxButtons.OK, MessageBoxIcon.Information)

		Catch ex As Exception

			' Any exception from saving, building or sending ends here; its details are dropped.
			MessageBoxEx.Show("Es ist ein Fehler beim Versenden der Bewertung aufgetreten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)

		End Try
	End Sub

	''' <summary>
	''' Each branch matches one value from 1 to 5; any other value, such as 0, leaves the label text
	''' unchanged.
	''' </summary>
	Public Sub Rating_Auswertung()
		If RatingStar1.RatingValue = 1 Then
			LabelX1.Text = "Ohoh, nur einen Stern? Scheinbar haben wir nicht Ihren Geschmack oder Bedarf getroffen. Teilen Sie uns doch bitte Ihre Meinung mit, damit wir uns verbessern können."
		End If

		If RatingStar1.RatingValue = 2 Then
			LabelX1.Text = "Zwei Sterne. Ihnen scheint etwas nicht zu gefallen. Teilen Sie uns doch bitte mit, was wir ändern können."
		End If

		If RatingStar1.RatingValue = 3 Then
			LabelX1.Text = "Sie bewerten die Software als durchschnittlich. Haben Sie evtl. Anregungen, wie wir die Software in Ihren Augen verbessern können?"
		End If

		If RatingStar1.RatingValue = 4 Then
			LabelX1.Text = "Hey, 4 Sterne. Das freut uns sehr. Scheinbar haben wir Ihren Geschmack und Bedarf getroffen. Was können wir tun, damit aus den vier vielleicht doch fünf Sterne werden?"
		End If

		If RatingStar1.RatingValue = 5 Then
			LabelX1.Text = "5 Sterne, dass ist die Bestnote. Vielen herzlichen Dank dafür. Wenn Sie uns noch etwas zu Ihrer geschätzten Bewertung mitteilen möchten, dann schreiben Sie uns. Danke ♥"
		End If
	End Sub

	Private Sub frmStars_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		'lokal gespeicherte Bewertung anzeigen, falls vorhanden
		RatingStar1.RatingValue = My.Settings.Sterne
		ButtonX1.Pulse()
	End Sub

	Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
		Me.Close()
	End Sub

	Public Sub EMailText()
		' For 4 stars and the message "Gut", this yields "Bewertet mit <b>4</b>
		' Sternen<br><br><i>Gut</i>…", and the sender text is used as both link target and link
		' text.
		MailText = "Bewertet mit <b>" & RatingStar1.RatingValue & "</b> Sternen<br><br><i>" & Net.WebUtility.HtmlEncode(txtMitteilung.Text) & "</i><br><br>### <a href=""" & Net.WebUtility.HtmlEncode(txtAbsender.Text) & """>" & Net.WebUtility.HtmlEncode(txtAbsender.Text) & "</a> ###"
	End Sub
End Class
