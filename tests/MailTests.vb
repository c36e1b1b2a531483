Imports Tastendruck
Imports Tastendruck.My.MyProject
Imports Einstellungen = Tastendruck.My.MySettings

' The mails go to mail.vendor.example, which a hosts entry points at this machine.
Public Class MailTests
    Private Shared Function Dialog(Of T As Form)(Haupt As frmMain, Titel As String, Formular As Func(Of T)) As T
        Kachel(Haupt, Titel)
        Dim Fenster = Run(Formular)
        Warten(Function() Fenster.Visible)
        Return Fenster
    End Function

    <Fact>
    Sub Bewertung_wird_gespeichert_und_gemailt()
        Dim Haupt = Ui.Start()
        Using Server = Dienst.Mail()
            Dim Sterne = Dialog(Haupt, "Bewerten Sie uns", Function() Forms.frmStars)
            Klicken(Sterne.RatingStar1, Sterne.RatingStar1.Width * 7 \ 10, 7)
            Warten(Function() Sterne.LabelX1.Text.StartsWith("Hey, 4 Sterne"))
            Run(Sub()
                    Sterne.txtMitteilung.Text = "Gut <3"
                    Sterne.txtAbsender.Text = "kunde@example.org"
                End Sub)
            Spaeter(Sub() Sterne.ButtonX1.PerformClick())
            Meldung("Bewertung übermittelt")
            Assert.Contains("Bewertet mit <b>4</b> Sternen<br><br><i>Gut &lt;3</i><br><br>### <a href=""kunde@example.org"">", Server.Text)
            ' A new frmStars reads the stored rating, as after a restart.
            Run(Sub() Sterne.Close())
            Warten(Function() Not Sterne.Visible)
            Run(Sub()
                    Sterne.Dispose()
                    Einstellungen.Default.Reload()
                End Sub)
        End Using
        Dim Wieder = Dialog(Haupt, "Bewerten Sie uns", Function() Forms.frmStars)
        Assert.Equal(4, Run(Function() Wieder.RatingStar1.RatingValue))
        Spaeter(Sub() Wieder.ButtonX1.PerformClick())
        Meldung("Fehler")
    End Sub

    <Fact>
    Sub Shortcut_wird_gemailt()
        Dim Haupt = Ui.Start()
        Dim Einsenden = Dialog(Haupt, "Shortcut einsenden", Function() Forms.frmEinsenden)
        Run(Sub()
                Einsenden.txtTasten.Text = "Strg + Umschalt + T"
                Einsenden.txtFunktion.Text = "Tab wieder öffnen"
                Einsenden.txtProgramm.Text = "Browser"
                Einsenden.txtAbsender.Text = "kunde@example.org"
            End Sub)
        Spaeter(Sub() Einsenden.ButtonX1.PerformClick())
        Meldung("Fehler")
        Using Server = Dienst.Mail()
            Spaeter(Sub() Einsenden.ButtonX1.PerformClick())
            Meldung("Shortcut übermittelt")
            Dim Mail = Server.Text
            Assert.Contains("Subject: Shortcut-Einsendung von Tastendruck V" & Ui.Version, Mail)
            Assert.Contains("Shortcut <b>Strg + Umschalt + T</b>", Mail)
            Assert.Contains("Tab wieder &#246;ffnen", Mail)
            Assert.Contains("Browser", Mail)
            Assert.Contains("kunde@example.org", Mail)
        End Using
    End Sub

    <Fact>
    Sub Bestellung_nennt_Edition_Name_und_Adresse()
        Dim Haupt = Ui.Start()
        Dim Bestellen = Dialog(Haupt, "Version auswählen / bestellen", Function() Forms.frmVersion)
        Run(Sub()
                Assert.Contains("Ihre Version: FREE", Bestellen.LabelX1.Text)
                Bestellen.CheckBoxX2.Checked = True
                Assert.False(Bestellen.CheckBoxX1.Checked)
                Bestellen.txtName.Text = "Erika Mustermann"
                Bestellen.txtAbsender.Text = "erika@example.org"
            End Sub)
        Using Server = Dienst.Mail()
            Spaeter(Sub() Bestellen.ButtonX1.PerformClick())
            Assert.Contains("Gewerbe-Edition", Meldung("Bestellung übermittelt"))
            Dim Mail = Server.Text
            Assert.Contains("Subject: Bestellung der Gewerbe-Edition", Mail)
            Assert.Contains("Erika Mustermann", Mail)
            Assert.Contains("erika@example.org", Mail)
        End Using
        Spaeter(Sub() Bestellen.ButtonX1.PerformClick())
        Meldung("Fehler")
    End Sub
End Class
