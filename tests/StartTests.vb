Imports Tastendruck
Imports Tastendruck.My.MyProject
Imports Einstellungen = Tastendruck.My.MySettings

Public Class StartTests
    ' The program's own start (My.Application) opens frmMain; the tile "Programm beenden" ends it and the settings are saved.
    <Fact>
    Sub Programm_startet_und_endet_ueber_die_Kachel()
        Ui.Schliessen()
        Dim Daten = IO.Path.Combine(IO.Path.GetTempPath(), "tastendruck-start")
        If IO.Directory.Exists(Daten) Then IO.Directory.Delete(Daten, True)
        Dim Start As New ProcessStartInfo("mono", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Tastendruck.exe")) With {.UseShellExecute = False}
        Start.EnvironmentVariables("XDG_DATA_HOME") = Daten
        Using Programm = Process.Start(Start)
            Dim Kachel = ""
            For Versuch = 1 To 100
                Kachel = Xdotool("search --onlyvisible --name ""^Programm beenden""")
                If Kachel <> "" Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Threading.Thread.Sleep(1000)
            Assert.Equal("Tastendruck V" & Ui.Version, Xdotool("getwindowname " & Xdotool("search --name ""^Tastendruck V""")))
            Xdotool("mousemove --window " & Kachel & " 20 20 click 1")
            Assert.True(Programm.WaitForExit(10000))
        End Using
        Dim Gespeichert = IO.File.ReadAllText(IO.Directory.GetFiles(Daten, "user.config", IO.SearchOption.AllDirectories).Single())
        Assert.Matches("name=""Upgraded""[^/]*<value>True</value>", Gespeichert)
        Assert.Matches("name=""Schriftfarbe""[^/]*<value>-16777216</value>", Gespeichert)
    End Sub

    <Fact>
    Sub Erster_Start_zeigt_Status_Version_und_Hinweis()
        Dim Haupt = Ui.Start()
        Run(Sub()
                Assert.Equal("Überwachung deaktiviert", Haupt.LabelItem1.Text)
                Assert.Equal("FREE", Haupt.LabelItem3.Text)
                Assert.Contains("Version 1.0.0.0<br />vom 28.11.2015", Haupt.MetroTileItem4.Text)
                Assert.True(Einstellungen.Default.Upgraded)
                Assert.Contains(Haupt.Controls.OfType(Of Label), Function(l) l.Text.StartsWith("Programmeinstellungen geupdated!"))
            End Sub)
    End Sub

    <Fact>
    Sub Minimieren_versteckt_das_Fenster_und_Oeffnen_schliesst_die_Anzeige()
        Dim Haupt = Ui.Start()
        Run(Sub() Haupt.LabelItem3.Text = "Standard")
        Kachel(Haupt, "Überwachung starten")
        Dim Anzeige = Run(Function() Forms.Form1)
        Warten(Function() Anzeige.Visible)
        Run(Sub() Haupt.WindowState = FormWindowState.Minimized)
        Warten(Function() Not Haupt.Visible)
        Run(Sub()
                Assert.StartsWith("Das Programm ist aktiv.", Haupt.NotifyIcon1.BalloonTipText)
                Haupt.ÖffnenToolStripMenuItem.PerformClick()
                Assert.True(Anzeige.IsDisposed)
                Assert.Equal("Überwachung deaktiviert", Haupt.LabelItem1.Text)
            End Sub)
        ' Back on screen and no longer minimised (Mono's Visible may stay False, so the screen is asked).
        Warten(Function() Haupt.WindowState = FormWindowState.Normal AndAlso Xdotool("search --onlyvisible --name ""^Tastendruck V""") <> "")
    End Sub

    <Fact>
    Sub Copyright_zeigt_Version_und_Entwickler()
        Dim Haupt = Ui.Start()
        Kachel(Haupt, "Copyright / Entwickler")
        Dim Fenster = Run(Function() Forms.frmCopyright)
        Warten(Function() Fenster.Visible)
        Run(Sub()
                Assert.Equal("Version " & Ui.Version, Fenster.Label2.Text)
                Assert.Contains("Entwickler: vendor.example", Fenster.Label3.Text)
                Fenster.ButtonX1.PerformClick()
            End Sub)
    End Sub
End Class
