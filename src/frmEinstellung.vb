''' <summary>
''' Settings dialog that reads its three colours from My.Settings, where each is stored as the text
''' of a signed ARGB integer, and writes them back on Übernehmen.
''' </summary>
Public Class frmEinstellung
    Private Sub frmEinstellung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        SuperTabControl1.SelectedTabIndex = 0
        ' CInt parses the stored text back into the ARGB integer; for example, "-1" becomes opaque
        ' white (FFFFFFFF).
        ColorPickerButton1.SelectedColor = Color.FromArgb(CInt(My.Settings.Schriftfarbe))
        ColorPickerButton2.SelectedColor = Color.FromArgb(CInt(My.Settings.Hintergrund))
        ColorPickerButton3.SelectedColor = Color.FromArgb(CInt(My.Settings.Rahmen))
        ' Abbrechen goes back to the values saved here.
        My.Settings.Save()

        Me.Cursor = Cursors.Default
    End Sub


    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Try
            'Ausführen der "Übernehmen"-Befehle
            Me.Cursor = Cursors.WaitCursor
            ' ToArgb returns a signed Int32, so this round-trips with Load: opaque white is saved
            ' as "-1".
            My.Settings.Schriftfarbe = ColorPickerButton1.SelectedColor.ToArgb.ToString
            My.Settings.Hintergrund = ColorPickerButton2.SelectedColor.ToArgb.ToString
            My.Settings.Rahmen = ColorPickerButton3.SelectedColor.ToArgb.ToString
            'Alle einstellungen werden in die Konfigurationsdatei geschrieben
            My.Settings.Save()
            Me.Cursor = Cursors.Default
            ' Reached only if Save succeeded; on an exception the message is shown and the dialog
            ' stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CheckBoxX8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxX8.CheckedChanged
        If CheckBoxX8.Checked = True Then
            ' Opened with this dialog as its owner, so FormClosed also closes it.
            frmCustom.Show(Me)
        Else
            frmCustom.Close()
        End If
    End Sub

    Private Sub frmEinstellung_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The position window closes with this dialog, which owns it.
        For Each Fenster In OwnedForms
            Fenster.Close()
        Next
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        ' Closes without Save; Reload discards what the bound controls changed in memory.
        My.Settings.Reload()
        Me.Close()
    End Sub

    Private Sub chkProtokollierung_CheckedChanged(sender As Object, e As EventArgs) Handles chkProtokollierung.CheckedChanged
        ' Unchecking here raises CheckedChanged again, but Checked is then False, so the second
        ' call skips the block.
        If chkProtokollierung.Checked AndAlso frmMain.LabelItem3.Text = "FREE" Then
            chkProtokollierung.Checked = False
            DevComponents.DotNetBar.MessageBoxEx.Show(Me, "Diese Funktion steht nur in der Standrad- oder Gewerbelizenz zur Verfügung.", "Funktion nicht verfügbar", MessageBoxButtons.OK)
        End If
    End Sub

End Class
