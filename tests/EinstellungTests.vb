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
        ' The tray's entry, with the settings already open from the tile.
        Run(Sub() Haupt.EinstellungenToolStripMenuItem.PerformClick())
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

    ' Own position: the position window is moved by the window manager and a press on its handle
    ' records the place, which Übernehmen stores and the display then takes.
    <Fact>
    Sub Eigene_Position_wird_mit_dem_Griff_bestimmt()
        Dim Haupt = Ui.Start()
        Dim Dialog = Oeffnen(Haupt)
        Run(Sub() Dialog.SuperTabControl1.SelectedTabIndex = 1)
        Klicken(Dialog.CheckBoxX8, 8, 8)
        Dim Position = Run(Function() Forms.frmCustom)
        Warten(Function() Position.Visible)
        ' Moved by the window manager, as a user moves it (openbox: Alt + drag), once it is placed.
        Xdotool("sleep 0.5 mousemove 20 20 keydown alt mousedown 1 mousemove 170 270 sleep 0.1 mousemove 320 520 sleep 0.1 mouseup 1 keyup alt")
        Warten(Function() Position.Location = New Drawing.Point(300, 500))
        Klicken(Position.SymbolBox1, 5, 5)
        Warten(Function() Dialog.LabelX4.Text = "500" AndAlso Dialog.LabelX5.Text = "300")
        Run(Sub() Dialog.ButtonX1.PerformClick())
        Run(Sub() Einstellungen.Default.Reload())
        Assert.Equal({500, 300}, Run(Function() {Einstellungen.Default.Top, Einstellungen.Default.Left}))
        Kachel(Haupt, "Überwachung starten")
        Dim Anzeige = Run(Function() Forms.Form2)
        Warten(Function() Anzeige.Visible AndAlso Anzeige.Location = New Drawing.Point(300, 500))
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
