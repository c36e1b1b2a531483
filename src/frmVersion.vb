Imports DevComponents.DotNetBar

Public Class frmVersion
    Private Sub frmVersion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelX1.Text = "FREE: alle Tastenanschläge und Mausklicks werden auf dem Bildschirm angezeigt." & vbCrLf & vbCrLf &
            "Standard-Edition: wie FREE, dazu die Protokollierung der gedrückten Tasten in einer Datei." & vbCrLf & vbCrLf &
            "Gewerbe-Edition: wie Standard, für den gewerblichen Einsatz." & vbCrLf & vbCrLf &
            "Ihre Version: " & frmMain.LabelItem3.Text
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Dim Edition = If(CheckBoxX2.Checked, "Gewerbe", "Standard")
        Try
            Mail.Senden("Bestellung der " & Edition & "-Edition", "Bestellt wird die <b>" & Edition & "-Edition</b><br><br>Name: " & Net.WebUtility.HtmlEncode(txtName.Text) & "<br>E-Mail: <a href=""" & Net.WebUtility.HtmlEncode(txtAbsender.Text) & """>" & Net.WebUtility.HtmlEncode(txtAbsender.Text) & "</a>")
            MessageBoxEx.Show("Vielen Dank für Ihre Bestellung der " & Edition & "-Edition." & vbCrLf & "Ihren Lizenzschlüssel erhalten Sie per E-Mail.", "Bestellung übermittelt", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBoxEx.Show("Es ist ein Fehler beim Versenden der Bestellung aufgetreten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub
End Class
