Imports DevComponents.DotNetBar

Public Class frmEinsenden
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Try
            Mail.Senden("Shortcut-Einsendung", "Shortcut <b>" & Net.WebUtility.HtmlEncode(txtTasten.Text) & "</b><br><br>Funktion: <i>" & Net.WebUtility.HtmlEncode(txtFunktion.Text) & "</i><br>Programm: <i>" & Net.WebUtility.HtmlEncode(txtProgramm.Text) & "</i><br><br>### <a href=""" & Net.WebUtility.HtmlEncode(txtAbsender.Text) & """>" & Net.WebUtility.HtmlEncode(txtAbsender.Text) & "</a> ###")
            MessageBoxEx.Show("Vielen Dank, wir haben Ihren Shortcut erhalten.", "Shortcut übermittelt", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBoxEx.Show("Es ist ein Fehler beim Versenden des Shortcuts aufgetreten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub
End Class
