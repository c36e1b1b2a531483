Imports Tastendruck
Imports Tastendruck.My.MyProject
Imports Einstellungen = Tastendruck.My.MySettings

Public Class AnzeigeTests
    Private Shared Function Zeilen() As String()
        Return If(IO.File.Exists(Form1.Protokolldatei), IO.File.ReadAllLines(Form1.Protokolldatei), {})
    End Function

    ' FREE: the tile opens Form2, which shows keys with their modifiers and never writes the key log;
    ' closing the main window closes it.
    <Fact>
    Sub Freie_Anzeige_zeigt_Tasten_ohne_Protokoll_und_endet_mit_dem_Hauptfenster()
        Dim Haupt = Ui.Start()
        IO.File.Delete(Form1.Protokolldatei)
        Run(Sub() Einstellungen.Default.TastenSpeichern = True)
        Kachel(Haupt, "Überwachung starten")
        Dim Anzeige = Run(Function() Forms.Form2)
        Warten(Function() Anzeige.Visible AndAlso Anzeige.Label1.Text = "")
        Taste("ctrl+x")
        Warten(Function() Anzeige.Label1.Text = "Strg + X")
        Taste("F5")
        Warten(Function() Anzeige.Label1.Text = "F5")
        Assert.Equal("Überwachung aktiviert", Run(Function() Haupt.LabelItem1.Text))
        Warten(Function() Anzeige.Label1.Text = "", 3000)
        Assert.Empty(Zeilen())
        ' The main window's title-bar X also closes the display.
        Run(Sub() Haupt.Close())
        Assert.True(Run(Function() Anzeige.IsDisposed))
    End Sub

    ' Standard: Shift+F1 opens Form1 in the colours, opacity and place of the settings; clicks and
    ' keys are shown and logged; Stopp pauses until Start.
    <Fact>
    Sub Anzeige_mit_Protokoll_Mausklick_und_Stopp()
        Dim Haupt = Ui.Start()
        IO.File.Delete(Form1.Protokolldatei)
        Run(Sub()
                With Einstellungen.Default
                    .TastenSpeichern = True
                    .ULinks = False
                    .ORechts = True
                    .Transparenz = 80
                    .Hintergrund = Drawing.Color.Yellow.ToArgb.ToString
                End With
                Haupt.LabelItem3.Text = "Standard"
                Haupt.Activate()
            End Sub)
        Klicken(Haupt.MetroStatusBar1, 5, 5)
        Xdotool("key shift+F1")
        Dim Anzeige = Run(Function() Forms.Form1)
        Warten(Function() Anzeige.Visible)
        Xdotool("mousemove 600 1000 mousedown 1 sleep 0.1 mouseup 1")
        Warten(Function() Anzeige.Label1.Text = "Linksklick")
        ' A text wider than "Bereit!" still ends at the right edge, once Mono has heard back from the X server.
        Threading.Thread.Sleep(500)
        Run(Sub()
                Dim Bereich = Screen.PrimaryScreen.WorkingArea
                Assert.Equal(New Drawing.Point(Bereich.Right - Anzeige.Width, Bereich.Top), Anzeige.Location)
            End Sub)
        Taste("b")
        Warten(Function() Anzeige.Label1.Text = "B")
        Run(Sub()
                Assert.Equal(0.8, Anzeige.Opacity, 2)
                Assert.Equal(Drawing.Color.Yellow.ToArgb, Anzeige.Panel1.BackColor.ToArgb)
                Anzeige.StoppToolStripMenuItem.PerformClick()
            End Sub)
        Taste("c")
        Threading.Thread.Sleep(500)
        Run(Sub() Anzeige.StartToolStripMenuItem.PerformClick())
        Taste("d")
        Warten(Function() Anzeige.Label1.Text = "D")
        Assert.Equal({"Bereit!", "Linksklick", "B", "D"}, Zeilen().Select(Function(z) z.Split(ControlChars.Tab)(1)))
        Run(Sub() Anzeige.BeendenToolStripMenuItem.PerformClick())
        Assert.Equal("Überwachung deaktiviert", Run(Function() Haupt.LabelItem1.Text))
    End Sub
End Class
