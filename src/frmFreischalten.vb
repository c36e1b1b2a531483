Imports DevComponents.DotNetBar

Public Class frmFreischalten
    ' Only a key the licence server confirms is stored and unlocks its edition.
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Me.Cursor = Cursors.WaitCursor
        Dim Ergebnis = Pruefungen.Edition(txtSchluessel.Text.Trim)
        Me.Cursor = Cursors.Default
        If Ergebnis = "" Then
            MessageBoxEx.Show("Der Lizenzschlüssel konnte nicht freigeschaltet werden.", "Freischalten", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        My.Settings.Lizenzschluessel = txtSchluessel.Text.Trim
        My.Settings.Save()
        frmMain.LabelItem3.Text = Ergebnis
        MessageBoxEx.Show("Vielen Dank! Tastendruck ist nun als " & Ergebnis & "-Edition freigeschaltet.", "Freischalten", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub
End Class
