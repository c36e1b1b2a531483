Imports System.Threading
Imports Tastendruck
Imports Einstellungen = Tastendruck.My.MySettings

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program's forms run on one thread with a message loop, as in the program; the tests act on
' them from outside. Each test starts from the default settings and a new frmMain.
Module Ui
    Private Schleife As Control
    ' An exception on the UI thread ends the waiting test instead of the loop.
    Private Fehler As Exception
    Friend ReadOnly Version As String = FileVersionInfo.GetVersionInfo(GetType(frmMain).Assembly.Location).ProductVersion

    ' Vorher sets what the program finds stored when it starts.
    Function Start(Optional Vorher As Action = Nothing) As frmMain
        Schliessen()
        Return Run(Function()
                       Einstellungen.Default.Reset()
                       Einstellungen.Default.Updateserver = "http://127.0.0.1:1/"
                       Einstellungen.Default.Lizenzserver = "http://127.0.0.1:1/"
                       Vorher?.Invoke()
                       Einstellungen.Default.Save()
                       Tastendruck.My.MyProject.Forms.frmMain.Show()
                       Return Tastendruck.My.MyProject.Forms.frmMain
                   End Function)
    End Function

    ' Starts the UI thread once and closes what the last test left open.
    Sub Schliessen()
        If Schleife Is Nothing Then
            Dim Bereit As New ManualResetEvent(False)
            Dim Faden As New Thread(Sub()
                                        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
                                        AddHandler Application.ThreadException, Sub(s, e) Fehler = e.Exception
                                        Schleife = New Control()
                                        Schleife.CreateControl()
                                        Bereit.Set()
                                        Application.Run()
                                    End Sub) With {.IsBackground = True}
            Faden.SetApartmentState(ApartmentState.STA)
            Faden.Start()
            Bereit.WaitOne()
            ' Forms left open keep their tray icons, and Mono's finalizer then hangs at the end of the run.
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub(s, e) Schliessen()
        End If
        Fehler = Nothing
        Warten(Function()
                   For Each Offen In Application.OpenForms.Cast(Of Form).ToList()
                       Offen.Close()
                   Next
                   Return Application.OpenForms.Count = 0
               End Function)
    End Sub

    Function Run(Of T)(Aufgabe As Func(Of T)) As T
        Return DirectCast(Schleife.Invoke(Aufgabe), T)
    End Function

    Sub Run(Aufgabe As Action)
        Schleife.Invoke(Aufgabe)
    End Sub

    ' For what opens a modal dialog: the call returns at once.
    Sub Spaeter(Aufgabe As Action)
        Schleife.BeginInvoke(Aufgabe)
    End Sub

    ' Waits until the condition holds on the UI thread; fails the test with the caller's line if it does not.
    Sub Warten(Bedingung As Func(Of Boolean), Optional Millisekunden As Integer = 5000, <Runtime.CompilerServices.CallerFilePath> Optional Datei As String = "", <Runtime.CompilerServices.CallerLineNumber> Optional Zeile As Integer = 0)
        Dim Ende = Now.AddMilliseconds(Millisekunden)
        Do
            If Fehler IsNot Nothing Then Throw New Exception("Fehler im Programm", Fehler)
            If Run(Bedingung) Then Return
            Thread.Sleep(50)
        Loop While Now < Ende
        Assert.Fail("Gewartet in " & IO.Path.GetFileName(Datei) & ", Zeile " & Zeile)
    End Sub

    ' Clicks the tile with this title, as the user does.
    Sub Kachel(Haupt As frmMain, Titel As String)
        Spaeter(Sub() Haupt.MetroTilePanel1.Controls.OfType(Of Button).First(Function(b) b.Text.StartsWith(Titel)).PerformClick())
    End Sub

    ' Waits for the message box with this title and gives back its text; it is closed.
    Function Meldung(Titel As String) As String
        Dim Box As Form = Nothing
        Warten(Function()
                   Box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = Titel AndAlso f.Visible AndAlso f.GetType.Name = "MessageBoxForm")
                   Return Box IsNot Nothing
               End Function)
        Dim Text = Run(Function() CStr(Box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box)))
        Warten(Function()
                   Box.Close()
                   Return Not Box.Visible
               End Function)
        Return Text
    End Function

    Function Xdotool(Argumente As String) As String
        Using Prozess = Process.Start(New ProcessStartInfo("xdotool", Argumente) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim Ausgabe = Prozess.StandardOutput.ReadToEnd()
            Prozess.WaitForExit()
            Return Ausgabe.Trim
        End Using
    End Function

    ' Presses the keys as long as a user presses them, and pauses before the next.
    Sub Taste(Folge As String)
        Xdotool("keydown " & Folge & " sleep 0.1 keyup " & Folge & " sleep 0.1")
    End Sub

    ' Clicks with the mouse at this point of the control, pressed as long as a user presses.
    Sub Klicken(Element As Control, x As Integer, y As Integer)
        ' The window manager may still be placing a new window.
        Thread.Sleep(500)
        Dim Punkt = Run(Function() Element.PointToScreen(New Drawing.Point(x, y)))
        Xdotool("mousemove " & Punkt.X & " " & Punkt.Y & " mousedown 1 sleep 0.1 mouseup 1")
    End Sub
End Module

' Debian's Python serves the stand-ins: aiosmtpd the mail server (stubs/mail), http.server the update and licence servers.
Class Dienst
    Implements IDisposable
    Private ReadOnly Prozess As Process
    Private ReadOnly Ausgabe As New Text.StringBuilder

    Sub New(Argumente As String, Port As Integer)
        Prozess = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-u " & Argumente) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        AddHandler Prozess.OutputDataReceived, Sub(s, e) Merken(e.Data)
        AddHandler Prozess.ErrorDataReceived, Sub(s, e) Merken(e.Data)
        Prozess.BeginOutputReadLine()
        Prozess.BeginErrorReadLine()
        For Versuch = 1 To 100
            Try
                Using Verbindung As New Net.Sockets.TcpClient("127.0.0.1", Port)
                    Return
                End Using
            Catch ex As Net.Sockets.SocketException
                Thread.Sleep(100)
            End Try
        Next
    End Sub

    ' The mail stand-in of stubs/mail, with a certificate made for it that only these tests trust.
    Shared Function Mail() As Dienst
        Dim Ordner = IO.Path.Combine(IO.Path.GetTempPath(), "tastendruck-mail")
        Dim Zertifikat = IO.Path.Combine(Ordner, "mail.crt")
        If Not IO.File.Exists(Zertifikat) Then
            IO.Directory.CreateDirectory(Ordner)
            Process.Start(New ProcessStartInfo("openssl", "req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=mail.vendor.example -keyout " & Ordner & "/mail.key -out " & Zertifikat) With {.UseShellExecute = False, .RedirectStandardError = True}).WaitForExit()
        End If
        Dim Eigenes = New Security.Cryptography.X509Certificates.X509Certificate(Zertifikat).GetCertHashString()
        Net.ServicePointManager.ServerCertificateValidationCallback = Function(s, Gezeigt, Kette, Fehler) Gezeigt.GetCertHashString() = Eigenes
        Return New Dienst(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "mailserver.py") & " " & Zertifikat & " " & Ordner & "/mail.key", 25)
    End Function

    ' Serves the folder's files on port 8765.
    Shared Function Web(Ordner As String) As Dienst
        Return New Dienst("-m http.server 8765 --bind 127.0.0.1 --directory " & Ordner, 8765)
    End Function

    Private Sub Merken(Zeile As String)
        SyncLock Ausgabe
            Ausgabe.AppendLine(Zeile)
        End SyncLock
    End Sub

    ReadOnly Property Text As String
        Get
            Thread.Sleep(300)
            SyncLock Ausgabe
                Return Ausgabe.ToString
            End SyncLock
        End Get
    End Property

    Sub Dispose() Implements IDisposable.Dispose
        Prozess.Kill()
        Prozess.WaitForExit()
    End Sub
End Class
