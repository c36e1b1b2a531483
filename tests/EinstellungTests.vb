Imports Tastendruck
Imports Tastendruck.My.MyProject
Imports Einstellungen = Tastendruck.My.MySettings

Public Class EinstellungTests
    Private Shared Function Oeffnen(Haupt As frmMain) As frmEinstellung
        Kachel(Haupt, "Einstellungen")
        Dim Dialog = Run(Function() Forms.frmEinstellung)
        Warten(Function() Dialog.Visible)
        Return Dialog
    End Function

    ' Übernehmen saves colours, transparency and the position picked by mouse; Abbrechen discards.
    <Fact>
    Sub Uebernehmen_speichert_und_Abbrechen_verwirft()
        Dim Haupt = Ui.Start()
        Dim Dialog = Oeffnen(Haupt)
        Run(Sub()
                Dialog.ColorPickerButton1.SelectedColor = Drawing.Color.Red
                Dialog.IntegerInput1.Value = 60
                Dialog.SuperTabControl1.SelectedTabIndex = 1
            End Sub)
        Klicken(Dialog.CheckBoxX4, 70, 8)
        Warten(Function() Dialog.CheckBoxX4.Checked AndAlso Not Dialog.CheckBoxX2.Checked)
        Run(Sub() Dialog.ButtonX1.PerformClick())
        Run(Sub() Einstellungen.Default.Reload())
        Run(Sub()
                With Einstellungen.Default
                    Assert.Equal(Drawing.Color.Red.ToArgb.ToString, .Schriftfarbe)
                    Assert.Equal(60, .Transparenz)
                    Assert.True(.ORechts)
                    Assert.False(.ULinks)
                End With
            End Sub)

        Dialog = Oeffnen(Haupt)
        Run(Sub()
                Assert.Equal(Drawing.Color.Red.ToArgb, Dialog.ColorPickerButton1.SelectedColor.ToArgb)
                Assert.Equal(60D, Dialog.IntegerInput1.Value)
                Dialog.IntegerInput1.Value = 20
                Dialog.CheckBoxX3.Checked = True
                Dialog.ButtonX2.PerformClick()
                Assert.Equal(60, Einstellungen.Default.Transparenz)
                Assert.True(Einstellungen.Default.ORechts)
                Assert.False(Einstellungen.Default.Mitte)
            End Sub)
    End Sub

    <Fact>
    Sub Protokoll_ist_in_FREE_nicht_verfuegbar()
        Dim Haupt = Ui.Start()
        Dim Dialog = Oeffnen(Haupt)
        Spaeter(Sub() Dialog.chkProtokollierung.Checked = True)
        Assert.StartsWith("Diese Funktion steht nur", Meldung("Funktion nicht verfügbar"))
        Threading.Thread.Sleep(500)
        Run(Sub()
                Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) f.GetType.Name = "MessageBoxForm")
                Assert.False(Dialog.chkProtokollierung.Checked)
                Assert.False(Einstellungen.Default.TastenSpeichern)
            End Sub)
    End Sub
End Class
