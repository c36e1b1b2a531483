Public Class frmCustom


    'Move Form (MouseDown)
    Const HTCAPTION As Short = 2
    Const WM_NCLBUTTONDOWN As Short = &HA1


    Declare Function ReleaseCapture Lib "user32" () As Integer
    Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

    Private Sub frmCustom_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.Width = 100
        Panel1.Width = 100

        Label1.Width = 100

        ' Settings hold packed ARGB integers, alpha included.
        BackColor = Color.FromArgb((My.Settings.Rahmen))

        Panel1.BackColor = Color.FromArgb((My.Settings.Hintergrund))

        Label1.ForeColor = Color.FromArgb((My.Settings.Schriftfarbe))

        Label1.Text = "Strg + X"
        Me.Width = Label1.Width + 14
        ' The / operator yields a Double, and assigning it to an Integer rounds to even: 50 - 28.5
        ' = 21.5 becomes 22.
        Label1.Left = ((Panel1.Width / 2) - (Label1.Width / 2))
        Label1.Top = ((Panel1.Height / 2) - (Label1.Height / 2))

        SymbolBox1.Left = ((Panel1.Width / 2) - (SymbolBox1.Width / 2))
        SymbolBox1.Top = ((Panel1.Height / 2) - (SymbolBox1.Height / 2))

        ' The form is 14 wider than the label and the panel 6 smaller, leaving a 3 pixel border in
        ' the Rahmen colour. Label 90 gives form 104, panel 98 at Left 3.
        Panel1.Width = (Me.Width - 6)
        Panel1.Height = (Me.Height - 6)

        Panel1.Left = ((Me.Width / 2) - (Panel1.Width / 2))
        Panel1.Top = ((Me.Height / 2) - (Panel1.Height / 2))

        Me.Top = My.Settings.Top
        Me.Left = My.Settings.Left
    End Sub


    Private Sub SymbolBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles SymbolBox1.MouseDown
        ReleaseCapture()
        ' HTCAPTION makes Windows treat the press as a title-bar press and run its own move loop,
        ' so the call returns only after the drag ends. Capture is released first so the SymbolBox
        ' does not keep the mouse.
        SendMessage(Me.Handle.ToInt32, WM_NCLBUTTONDOWN, HTCAPTION, 0)

        Me.Width = Label1.Width + 14
        Label1.Left = ((Panel1.Width / 2) - (Label1.Width / 2))
        Label1.Top = ((Panel1.Height / 2) - (Label1.Height / 2))

        SymbolBox1.Left = ((Panel1.Width / 2) - (SymbolBox1.Width / 2))
        SymbolBox1.Top = ((Panel1.Height / 2) - (SymbolBox1.Height / 2))

        Panel1.Width = (Me.Width - 6)
        Panel1.Height = (Me.Height - 6)

        Panel1.Left = ((Me.Width / 2) - (Panel1.Width / 2))
        Panel1.Top = ((Me.Height / 2) - (Panel1.Height / 2))
        ' Runs after the drag, so the settings screen shows the new position.
        frmEinstellung.LabelX4.Text = Me.Top
        frmEinstellung.LabelX5.Text = Me.Left
    End Sub

    Private Sub SymbolBox1_Click(sender As Object, e As EventArgs) Handles SymbolBox1.Click

    End Sub

    ' Hides the icon so it does not stay in the tray after the form has closed; a form closed before
    ' it was shown is only disposed.
    Private Sub frmCustom_Disposed(sender As Object, e As EventArgs) Handles MyBase.Disposed
        NotifyIcon1.Visible = False
    End Sub

    Private Sub frmCustom_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Me.Width = Label1.Width + 14
        Label1.Left = ((Panel1.Width / 2) - (Label1.Width / 2))
        Label1.Top = ((Panel1.Height / 2) - (Label1.Height / 2))

        SymbolBox1.Left = ((Panel1.Width / 2) - (SymbolBox1.Width / 2))
        SymbolBox1.Top = ((Panel1.Height / 2) - (SymbolBox1.Height / 2))

        Panel1.Width = (Me.Width - 6)
        Panel1.Height = (Me.Height - 6)

        Panel1.Left = ((Me.Width / 2) - (Panel1.Width / 2))
        Panel1.Top = ((Me.Height / 2) - (Panel1.Height / 2))

        Me.Top = My.Settings.Top
        Me.Left = My.Settings.Left
    End Sub
End Class
