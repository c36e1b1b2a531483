' Main window. It sets the version texts when it loads, carries settings over once, and runs the
' licence and update checks. Its tiles and tray-menu items open other forms. Minimizing hides it
' behind the tray icon, and the tray "Öffnen" item closes Form1 and brings it back. The exit tile,
' the tray "Beenden" item and closing this form each close Form1 and Form2.
Imports DevComponents.DotNetBar

Public Class frmMain
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The wait cursor covers the licence and update checks and is reset once both return.
        Me.Cursor = Cursors.WaitCursor

        Me.TitleText = "Tastendruck V" & Application.ProductVersion
        ' The tile text is DotNetBar markup. It reads Label4 from frmCopyright's default instance,
        ' which creates that form if it does not exist yet.
        MetroTileItem4.Text = "<p align=""center"">Aktuell<br />Version " & Application.ProductVersion & "<br />" & frmCopyright.Label4.Text & "</p>"
        LabelItem1.Text = "Überwachung deaktiviert"

        ' While Upgraded is False, Upgrade copies the user settings kept from the previous
        ' version. Setting the flag makes this happen once, and the red toast tells the user about
        ' it.
        If My.Settings.Upgraded = False Then
            My.Settings.Upgrade()
            My.Settings.Upgraded = True
            ToastNotification.ToastBackColor = Color.Red
            ToastNotification.Show(Me, "Programmeinstellungen geupdated!" & vbCrLf & vbCrLf & "Die Einstellungen wurden nach dem Update übernommen.", My.Resources.OK, 5000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        End If


        Lizenzpruefung()
        Updatepruefung()

        Me.Cursor = Me.DefaultCursor
    End Sub

    Private Sub frmMain_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' A minimized window is hidden, so only the tray icon stays and the balloon says the
        ' display is running.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.Visible = False
            NotifyIcon1.BalloonTipTitle = "Tastendruck V" & Application.ProductVersion
            NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
            NotifyIcon1.BalloonTipText = "Das Programm ist aktiv. Es werden nun alle Tastenanschläge auf dem Bildschirm angezeigt."
            NotifyIcon1.ShowBalloonTip(5)
        End If
    End Sub

    Private Sub ÖffnenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÖffnenToolStripMenuItem.Click
        ' Closing Form1 first ends the on-screen display when the user returns to the main window.
        Form1.Close()
        Me.Visible = True
        Me.Show()
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub MetroTileItem5_Click(sender As Object, e As EventArgs) Handles MetroTileItem5.Click
        ' Only the exact text "FREE" opens Form2; any other text opens Form1.
        If LabelItem3.Text = "FREE" Then
            Form2.Show()
        Else
            Form1.Show()
        End If

    End Sub

    Private Sub MetroTileItem6_Click(sender As Object, e As EventArgs) Handles MetroTileItem6.Click
        frmEinstellung.Show()
    End Sub

    Private Sub MetroTileItem7_Click(sender As Object, e As EventArgs) Handles MetroTileItem7.Click
        Process.Start("http://forum.example/forumdisplay.php?fid=28")
    End Sub

    Private Sub MetroTileItem4_Click(sender As Object, e As EventArgs) Handles MetroTileItem4.Click
        ' This is the on-demand form of the check that already runs automatically at load.
        Updatepruefung_manuell()
    End Sub

    Private Sub MetroTileItem9_Click(sender As Object, e As EventArgs) Handles MetroTileItem9.Click
        ' Form1 and Form2 are closed before Application.Exit, the same sequence as the tray
        ' "Beenden" item.
        Form1.Close()
        Form2.Close()
        Application.Exit()
    End Sub

    Private Sub MetroTileItem1_Click(sender As Object, e As EventArgs) Handles MetroTileItem1.Click
        ' These dialogs are modal and owned by this form, so they block it until closed and stay
        ' in front of it.
        frmStars.ShowDialog(Me)
    End Sub

    Private Sub MetroTileItem2_Click(sender As Object, e As EventArgs) Handles MetroTileItem2.Click
        frmVersion.ShowDialog(Me)

    End Sub

    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' The title-bar X also closes the display, as the tile "Programm beenden" does.
        Form1.Close()
        Form2.Close()
    End Sub

    Private Sub frmMain_FormClosed(sender As Object, e As EventArgs) Handles MyBase.FormClosed, MyBase.Disposed
        ' Hides the icon so it does not stay in the tray after the form has closed (Mono's
        ' Application.Exit disposes the form without FormClosed).
        NotifyIcon1.Visible = False
    End Sub

    Private Sub MetroTileItem3_Click(sender As Object, e As EventArgs) Handles MetroTileItem3.Click
        frmCopyright.ShowDialog(Me)
    End Sub

    Private Sub MetroTileItem8_Click(sender As Object, e As EventArgs) Handles MetroTileItem8.Click
        frmEinsenden.ShowDialog(Me)
    End Sub

    Private Sub EinstellungenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EinstellungenToolStripMenuItem.Click
        ' Opened from the tile, the settings are already shown (not as a dialog): bring them to the front.
        If frmEinstellung.Visible Then frmEinstellung.Activate() Else frmEinstellung.ShowDialog()
    End Sub

    Private Sub MetroTilePanel1_ItemClick(sender As Object, e As EventArgs) Handles MetroTilePanel1.ItemClick

    End Sub

    Private Sub BeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeendenToolStripMenuItem.Click
        Form1.Close()
        Form2.Close()
        Application.Exit()
    End Sub

    Private Sub MetroTileItem11_Click(sender As Object, e As EventArgs) Handles MetroTileItem11.Click
        frmFreischalten.ShowDialog(Me)
    End Sub
End Class
