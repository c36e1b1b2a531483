Imports Tastendruck
Imports Tastendruck.My.MyProject
Imports Einstellungen = Tastendruck.My.MySettings

' The licence and update servers are stood in for by a static web server on this machine.
Public Class ServerTests
    Private Shared ReadOnly Ordner As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "tastendruck-web")).FullName

    Private Shared Sub Freischalten(Haupt As frmMain, Schluessel As String)
        Kachel(Haupt, "Freischalten")
        Dim Dialog = Run(Function() Forms.frmFreischalten)
        Warten(Function() Dialog.Visible)
        Run(Sub() Dialog.txtSchluessel.Text = Schluessel)
        Spaeter(Sub() Dialog.ButtonX1.PerformClick())
        Assert.Equal("Der Lizenzschlüssel konnte nicht freigeschaltet werden.", Meldung("Freischalten"))
        Assert.Equal("FREE", Run(Function() Haupt.LabelItem3.Text))
        Assert.Equal("", Run(Function() Einstellungen.Default.Lizenzschluessel))
    End Sub

    <Fact>
    Sub Jeder_Schluessel_wird_abgelehnt()
        Dim Haupt = Ui.Start()
        Freischalten(Haupt, "")
        Freischalten(Haupt, "ABCD-1234")
        Using Server = Dienst.Web(Ordner)
            Run(Sub() Einstellungen.Default.Lizenzserver = "http://127.0.0.1:8765/")
            Freischalten(Haupt, "ABCD-1234")
            Assert.Contains("GET /?key=ABCD-1234 ", Server.Text)
        End Using
    End Sub

    <Fact>
    Sub Gespeicherter_Schluessel_wird_beim_Start_gefragt()
        Using Server = Dienst.Web(Ordner)
            Dim Haupt = Ui.Start(Sub()
                                     Einstellungen.Default.Lizenzserver = "http://127.0.0.1:8765/"
                                     Einstellungen.Default.Lizenzschluessel = "WXYZ 9876"
                                 End Sub)
            Assert.Contains("GET /?key=WXYZ%209876 ", Server.Text)
            Assert.Equal("FREE", Run(Function() Haupt.LabelItem3.Text))
        End Using
    End Sub

    Private Shared Function Update(Version As String) As frmMain
        IO.File.WriteAllText(IO.Path.Combine(Ordner, "version.txt"), Version & vbLf)
        Return Ui.Start(Sub() Einstellungen.Default.Updateserver = "http://127.0.0.1:8765/version.txt")
    End Function

    <Fact>
    Sub Neuere_Version_wird_gemeldet()
        Using Server = Dienst.Web(Ordner)
            Dim Haupt = Update("9.9.9.9")
            Run(Sub()
                    Assert.Equal("1", Haupt.MetroTileItem4.NotificationMarkText)
                    Assert.Contains(Haupt.Controls.OfType(Of Label), Function(l) l.Text = "Version 9.9.9.9 ist verfügbar!")
                End Sub)
            Kachel(Haupt, "Online - Update")
            Assert.StartsWith("Version 9.9.9.9 ist verfügbar.", Meldung("Online - Update"))
        End Using
    End Sub

    <Fact>
    Sub Gleiche_Version_oder_kein_Server()
        Dim Haupt As frmMain
        Using Server = Dienst.Web(Ordner)
            Haupt = Update(Ui.Version)
            Assert.Equal("", Run(Function() Haupt.MetroTileItem4.NotificationMarkText))
            Kachel(Haupt, "Online - Update")
            Assert.Equal("Sie verwenden bereits die neueste Version.", Meldung("Online - Update"))
        End Using
        Haupt = Update("9.9.9.9")
        Assert.Equal("", Run(Function() Haupt.MetroTileItem4.NotificationMarkText))
        Kachel(Haupt, "Online - Update")
        Assert.Equal("Der Update-Server konnte nicht erreicht werden.", Meldung("Online - Update"))
    End Sub
End Class
