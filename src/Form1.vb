' The keystroke display. Its window is frmCustom's: the bordered panel with the label, the two
' timers and the tray menu are inherited from there.
Public Class Form1
    Inherits frmCustom

    Declare Function GetAsyncKeyState Lib "user32" (ByVal vKey As Integer) As Short

    ' The key log, one line per shown text.
    Friend Shared ReadOnly Protokolldatei As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Tastendruck-Protokoll.txt")

    ' Modifier keys are shown only together with another key.
    Private ReadOnly Modifikatoren As New Dictionary(Of Integer, String) From {{Keys.ControlKey, "Strg"}, {Keys.Menu, "Alt"}, {Keys.ShiftKey, "Umschalt"}, {Keys.LWin, "Win"}, {Keys.RWin, "Win"}}
    Private ReadOnly Maustasten As New Dictionary(Of Integer, String) From {{Keys.LButton, "Linksklick"}, {Keys.RButton, "Rechtsklick"}, {Keys.MButton, "Mittelklick"}}
    ' The modifiers held at the last tick.
    Private Zuletzt As New List(Of String)

    ' The free edition's display writes no key log.
    Protected Overridable ReadOnly Property Protokollieren As Boolean
        Get
            Return My.Settings.TastenSpeichern
        End Get
    End Property

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SymbolBox1.Visible = False
        Me.Opacity = My.Settings.Transparenz / 100
        frmMain.LabelItem1.Text = "Überwachung aktiviert"
        Zuruecksetzen()
        Anzeigen("Bereit!")
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' A key that went down since the last tick was pressed with the modifiers held then or now.
        Dim Jetzt As New List(Of String)
        For Each Taste In Modifikatoren
            If (GetAsyncKeyState(Taste.Key) And &H8001) <> 0 Then Jetzt.Add(Taste.Value)
        Next
        Dim Gehalten = String.Concat(Modifikatoren.Values.Distinct.Where(Function(m) Jetzt.Contains(m) OrElse Zuletzt.Contains(m)).Select(Function(m) m & " + "))
        Zuletzt = Jetzt

        For vk = 1 To 254
            If Modifikatoren.ContainsKey(vk) OrElse (vk >= Keys.LShiftKey AndAlso vk <= Keys.RMenu) OrElse (GetAsyncKeyState(vk) And 1) = 0 Then Continue For
            If Maustasten.ContainsKey(vk) Then
                If My.Settings.Mausklick Then My.Computer.Audio.Play(My.Resources.Klick, AudioPlayMode.Background)
                If My.Settings.Mausklick_mText Then Anzeigen(Gehalten & Maustasten(vk))
            Else
                If My.Settings.Tastenton Then My.Computer.Audio.Play(My.Resources.Taste, AudioPlayMode.Background)
                Anzeigen(Gehalten & CType(vk, Keys).ToString)
            End If
        Next
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Timer2.Stop()
        Label1.Text = ""
    End Sub

    ' Shows the text in the window sized around it, as frmCustom sizes it, and logs it.
    Private Sub Anzeigen(Text As String)
        Label1.Text = Text
        Me.Width = Label1.Width + 14
        Panel1.Width = (Me.Width - 6)
        Panel1.Height = (Me.Height - 6)
        Panel1.Left = 3
        Panel1.Top = 3
        Label1.Left = ((Panel1.Width / 2) - (Label1.Width / 2))
        Label1.Top = ((Panel1.Height / 2) - (Label1.Height / 2))
        Platzieren()
        Timer2.Stop()
        Timer2.Start()
        If Protokollieren Then My.Computer.FileSystem.WriteAllText(Protokolldatei, Now.ToString("dd.MM.yyyy HH:mm:ss") & vbTab & Text & vbCrLf, True)
    End Sub

    ' Puts the window where the position setting that is on says, in the screen's working area;
    ' again for each shown text, once the window has its width (Mono's Resize comes too early).
    Private Sub Platzieren() Handles MyBase.Shown
        Dim Bereich = Screen.PrimaryScreen.WorkingArea
        Dim x = Bereich.Left, y = Bereich.Top
        With My.Settings
            If .ORechts OrElse .URechts Then x = Bereich.Right - Me.Width
            If .Mitte OrElse .MOben OrElse .MUnten Then x = Bereich.Left + (Bereich.Width - Me.Width) \ 2
            If .ULinks OrElse .URechts OrElse .MUnten Then y = Bereich.Bottom - Me.Height
            If .Mitte Then y = Bereich.Top + (Bereich.Height - Me.Height) \ 2
            If .CustomPosition Then
                x = .Left
                y = .Top
            End If
        End With
        Me.Location = New Point(x, y)
    End Sub

    ' Forgets the keys pressed while nothing was watching.
    Private Sub Zuruecksetzen()
        For vk = 1 To 254
            GetAsyncKeyState(vk)
        Next
    End Sub

    Private Sub StoppToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StoppToolStripMenuItem.Click
        Timer1.Stop()
        StoppToolStripMenuItem.Enabled = False
        StartToolStripMenuItem.Enabled = True
    End Sub

    Private Sub StartToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartToolStripMenuItem.Click
        Zuruecksetzen()
        Timer1.Start()
        StoppToolStripMenuItem.Enabled = True
        StartToolStripMenuItem.Enabled = False
    End Sub

    Private Sub EinstellungenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EinstellungenToolStripMenuItem.Click
        If frmEinstellung.Visible Then frmEinstellung.Activate() Else frmEinstellung.ShowDialog()
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        frmMain.LabelItem1.Text = "Überwachung deaktiviert"
    End Sub
End Class
