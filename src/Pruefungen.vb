Imports DevComponents.DotNetBar

' The licence and update checks. Both ask the vendor's servers, whose addresses are settings.
Module Pruefungen
    Private Const Downloadseite As String = "http://www.vendor.example/tastendruck/"

    ' Asks the licence server which edition the key unlocks: "Standard" or "Gewerbe". Any other
    ' answer, no key or no answer gives "".
    Function Edition(Schluessel As String) As String
        If Schluessel = "" Then Return ""
        Try
            Using Client As New Net.WebClient
                Dim Antwort = Client.DownloadString(My.Settings.Lizenzserver & "?key=" & Uri.EscapeDataString(Schluessel)).Trim
                If Antwort = "Standard" OrElse Antwort = "Gewerbe" Then Return Antwort
            End Using
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ' At start: the stored key's edition goes into frmMain's status bar; without one it stays FREE.
    Sub Lizenzpruefung()
        Dim Ergebnis = Edition(My.Settings.Lizenzschluessel)
        If Ergebnis <> "" Then frmMain.LabelItem3.Text = Ergebnis
    End Sub

    Private Function NeuesteVersion() As Version
        Using Client As New Net.WebClient
            Return New Version(Client.DownloadString(My.Settings.Updateserver).Trim)
        End Using
    End Function

    ' At start: only a newer version is told, by the tile's mark and a toast.
    Sub Updatepruefung()
        Try
            Dim Neueste = NeuesteVersion()
            If Neueste > New Version(Application.ProductVersion) Then
                frmMain.MetroTileItem4.NotificationMarkText = "1"
                ToastNotification.Show(frmMain, "Version " & Neueste.ToString & " ist verfügbar!", My.Resources.OK, 5000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ' On the tile: always answers.
    Sub Updatepruefung_manuell()
        Dim Neueste As Version
        Try
            Neueste = NeuesteVersion()
        Catch ex As Exception
            MessageBoxEx.Show("Der Update-Server konnte nicht erreicht werden.", "Online - Update", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        If Neueste > New Version(Application.ProductVersion) Then
            MessageBoxEx.Show("Version " & Neueste.ToString & " ist verfügbar." & vbCrLf & "Sie erhalten sie unter " & Downloadseite, "Online - Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBoxEx.Show("Sie verwenden bereits die neueste Version.", "Online - Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
End Module
