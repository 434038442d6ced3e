Imports System.ComponentModel
Imports System.Net
Imports System.Threading

''' <summary>
''' Help, the update check and the download, against a small HTTP server on 127.0.0.1 that each
''' test starts. My.Settings are put back afterwards and never saved.
''' </summary>
Public Class UpdateTests
    Implements IDisposable

    ''' <summary>
    ''' These settings are saved here because the tests below change them. Dispose puts them back.
    ''' </summary>
    Private ReadOnly Ordner As String = Programmordner
    Private ReadOnly Ini As String = Path.Combine(Ordner, "CalleFen.ini")
    Private ReadOnly AltUpdate As String = CalleFen.My.Settings.update
    Private ReadOnly AltUpdateFile As String = CalleFen.My.Settings.update_file
    Private ReadOnly AltVersion As String = CalleFen.My.Settings.VersionNR
    ''' <summary>
    ''' Maps a path without its leading slash to the bytes served. The server thread looks a name up
    ''' on each request, so entries can be added before or after Starten.
    ''' </summary>
    Private ReadOnly Dateien As New Dictionary(Of String, Byte())
    Private Server As HttpListener

    ''' <summary>Serves Dateien under http://127.0.0.1:port/name and returns the base address.</summary>
    Private Function Starten() As String
        ' Binding port 0 lets the system pick a free port. The listener is stopped again at once
        ' so that HttpListener can take that port.
        Dim frei As New Sockets.TcpListener(IPAddress.Loopback, 0)
        frei.Start()
        Dim adresse = "http://127.0.0.1:" & CType(frei.LocalEndpoint, IPEndPoint).Port & "/"
        frei.Stop()
        Server = New HttpListener()
        Server.Prefixes.Add(adresse)
        Server.Start()
        ' GetContext blocks until a request arrives. Stopping or closing Server makes it throw,
        ' and the empty Catch then ends the thread. Each request is answered with the stored bytes
        ' or with 404, then closed.
        Dim t As New Thread(Sub()
                                Try
                                    While True
                                        Dim c = Server.GetContext()
                                        Dim inhalt As Byte() = Nothing
                                        If Dateien.TryGetValue(c.Request.Url.AbsolutePath.TrimStart("/"c), inhalt) Then
                                            c.Response.ContentLength64 = inhalt.Length
                                            c.Response.OutputStream.Write(inhalt, 0, inhalt.Length)
                                        Else
                                            c.Response.StatusCode = 404
                                        End If
                                        c.Response.Close()
                                    End While
                                Catch
                                End Try
                            End Sub) With {.IsBackground = True}
        t.Start()
        Return adresse
    End Function

    ''' <summary>Runs the check as the main window's menu starts it; returns the dialog left open, if any.</summary>
    Private Function Pruefen(adresse As String) As Form
        CalleFen.My.Settings.update = adresse
        CalleFen.My.Settings.VersionNR = "1.0.1.11"
        Dim haupt As New CalleFen.frm_mdiCalleFen
        haupt.Show()
        ' The default frm_update instance is taken before the click, so the wait below watches the
        ' same form that the menu uses.
        Dim pruefung = CalleFen.My.MyProject.Forms.frm_update
        haupt.mnu_update.PerformClick()
        Assert.True(Warten(Function() pruefung.IsDisposed, 20), "Zeit abgelaufen")
        haupt.Close()
        ' The result dialog is found among the open forms and closed so that it does not leak into
        ' later tests. The closed reference is still returned so its type can be checked.
        Dim offen = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) TypeOf f Is CalleFen.mldg_update OrElse TypeOf f Is CalleFen.mldg_noupdate)
        If offen IsNot Nothing Then offen.Close()
        Return offen
    End Function

    <Fact>
    Public Sub UpdatePruefen_NeuereVersion_BietetDenDownloadAn()
        Dateien("version.txt") = Text.Encoding.ASCII.GetBytes("1.0.1.12" & vbCrLf)
        Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(DialogResult.OK))
            Dim offen = Pruefen(Starten() & "version.txt")
            Assert.IsType(Of CalleFen.mldg_update)(offen)
            ' The result shows as a form of its own, so no message box went through the watcher.
            Assert.Empty(w.Gesehen)
        End Using
    End Sub

    <Fact>
    Public Sub UpdatePruefen_GleicheVersionOderUnerreichbar()
        Dateien("version.txt") = Text.Encoding.ASCII.GetBytes("1.0.1.11")
        Dim adresse = Starten()
        Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(DialogResult.OK))
            Assert.IsType(Of CalleFen.mldg_noupdate)(Pruefen(adresse & "version.txt"))
            Assert.Empty(w.Gesehen)
        End Using
        ' Nobody listens on the port once the server is stopped: the failure is reported and no
        ' dialog stays open.
        Server.Stop()
        Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(DialogResult.OK))
            Assert.Null(Pruefen(adresse & "version.txt"))
            Assert.StartsWith("F E H L E R !: Die Update-Prüfung ist fehlgeschlagen:", Assert.Single(w.Gesehen))
        End Using
    End Sub

    ''' <summary>Presses JA on the update dialog and waits until the download's message has closed it.</summary>
    Private Function Herunterladen(inhalt As Byte(), ParamArray antworten() As Action(Of Form)) As List(Of String)
        ' As used below, the first answer meets the first dialog the click raises, and any later
        ' answer meets the dialog after it. Gesehen keeps their texts in that order.
        Dateien("CalleFen_Setup.msi") = inhalt
        CalleFen.My.Settings.update_file = Starten() & "CalleFen_Setup.msi"
        Dim dlg As New CalleFen.mldg_update
        dlg.Show()
        Using w As New Dialogwaechter(antworten)
            dlg.btn_ok.PerformClick()
            ' The download runs asynchronously, so the test polls until the message has closed the
            ' dialog. The progress bar must then read 100.
            Assert.True(Warten(Function() dlg.IsDisposed, 20), "Zeit abgelaufen")
            Assert.Equal(100, dlg.DL_Progress.Value)
            Return w.Gesehen
        End Using
    End Function

    <Fact>
    Public Sub Download_SchreibtInsGespeicherteUpdateVerzeichnis()
        Dim ziel = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "update_" & Guid.NewGuid().ToString("N"))).FullName
        File.WriteAllText(Ini, "[Directories]" & vbCrLf & "Update-Path=" & ziel & vbCrLf)
        ' A VB upper bound of 300000 gives 300001 bytes. The fixed seed 8 makes the content the
        ' same on every run.
        Dim inhalt(300000) As Byte
        Call New Random(8).NextBytes(inhalt)
        Try
            Dim gesehen = Herunterladen(inhalt, Dialogwaechter.Ergebnis(DialogResult.OK))
            Assert.StartsWith("Download erfolgreich: Das Update wurde im voreingestellten Verzeichnis" & vbCrLf & ziel & vbCrLf, Assert.Single(gesehen))
            ' The file is saved as PropSyrino_Setup.msi, whatever name the server path has.
            Assert.Equal(inhalt, File.ReadAllBytes(Path.Combine(ziel, "PropSyrino_Setup.msi")))
        Finally
            Directory.Delete(ziel, True)
        End Try
    End Sub

    <Fact>
    Public Sub Download_OhneGespeichertesVerzeichnis_FragtUndSpeichertEs()
        Dim ziel = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "update_" & Guid.NewGuid().ToString("N"))).FullName
        ' Without the INI there is no Update-Path, so the download first asks for a folder.
        File.Delete(Ini)
        Try
            Dim gesehen = Herunterladen({1, 2, 3}, Dialogwaechter.Ordner(ziel), Dialogwaechter.Ergebnis(DialogResult.OK))
            Assert.Contains("Wählen Sie das Zielverzeichnis für das Update", gesehen(0))
            Assert.Contains(vbCrLf & ziel & vbCrLf, gesehen(1))
            ' The folder chosen in the dialog is stored as Update-Path for the next download.
            Assert.Equal(ziel, New CalleFen.SyrinoINI(Ini).WertLesen("Directories", "Update-Path", "", 1024))
            Assert.Equal({1, 2, 3}, File.ReadAllBytes(Path.Combine(ziel, "PropSyrino_Setup.msi")))
        Finally
            Directory.Delete(ziel, True)
        End Try
    End Sub

    <Fact>
    Public Sub Download_AbgebrochenOderFehlgeschlagen_MeldetKeinenErfolg()
        ' Deleting the INI forces the folder question, which the watcher below cancels.
        File.Delete(Ini)
        Dim dlg As New CalleFen.mldg_update
        dlg.Show()
        ' Cancelling the folder question stores no folder and starts no download.
        Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(DialogResult.Cancel))
            dlg.btn_ok.PerformClick()
            Assert.Single(w.Gesehen)
        End Using
        ' After the cancel the INI file must still not exist.
        Assert.False(File.Exists(Ini))
        ' The progress bar stays hidden because no download started.
        Assert.False(dlg.DL_Progress.Visible)

        ' A file missing on the server is reported as an error, and the dialog stays open.
        Dim ziel = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "update_" & Guid.NewGuid().ToString("N"))).FullName
        File.WriteAllText(Ini, "[Directories]" & vbCrLf & "Update-Path=" & ziel & vbCrLf)
        ' "fehlt.msi" is not in Dateien, so the server answers 404.
        CalleFen.My.Settings.update_file = Starten() & "fehlt.msi"
        Try
            Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(DialogResult.OK))
                dlg.btn_ok.PerformClick()
                ' The dialog stays open on failure, so the test waits for the error message rather
                ' than for disposal.
                Assert.True(Warten(Function() w.Gesehen.Count > 0, 20), "Zeit abgelaufen")
                Assert.StartsWith("F E H L E R !: Es ist ein Fehler aufgetreten:", w.Gesehen.Single())
            End Using
            Assert.False(dlg.IsDisposed)
        Finally
            dlg.Close()
            Directory.Delete(ziel, True)
        End Try
    End Sub

    <Fact>
    Public Sub Hilfe_OeffnetCalleFenChmAusDemProgrammordner()
        Dim datei = Path.Combine(Ordner, "CalleFen.chm")
        ' "ITSF" is the signature at the start of a compiled HTML Help file. It shows that a real
        ' help file is in the program folder.
        Assert.Equal("ITSF", Text.Encoding.ASCII.GetString(File.ReadAllBytes(datei), 0, 4))
        ' A help viewer that only notes the file it is given (Mono runs MONO_HELP_VIEWER).
        Dim betrachter = Path.Combine(Path.GetTempPath(), "cf_hilfe_" & Guid.NewGuid().ToString("N"))
        ' A shell script writes its first argument into a file beside itself, so the test can see
        ' which file the help call passed on.
        File.WriteAllText(betrachter, "#!/bin/sh" & vbLf & "echo ""$1"" > """ & betrachter & ".txt""" & vbLf)
        ' The script needs the execute bit before Mono can start it.
        Process.Start("chmod", "+x " & betrachter).WaitForExit()
        Dim alt = Environment.GetEnvironmentVariable("MONO_HELP_VIEWER")
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", betrachter)
        Dim haupt As New CalleFen.frm_mdiCalleFen
        Try
            haupt.Show()
            haupt.mnu_inhalt.PerformClick()
            Warten(Function() File.Exists(betrachter & ".txt"), 10)
            ' The result of Warten is not checked. The short sleep gives echo time to finish
            ' writing before the file is read.
            Thread.Sleep(100)
            Assert.Equal(datei, File.ReadAllText(betrachter & ".txt").Trim())
        Finally
            haupt.Close()
            Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", alt)
            File.Delete(betrachter)
            File.Delete(betrachter & ".txt")
        End Try
    End Sub

    ''' <summary>
    ''' Closing the listener ends the server thread through its Catch. The settings are put back
    ''' without being saved, and the INI written by these tests is removed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Server IsNot Nothing Then Server.Close()
        CalleFen.My.Settings.update = AltUpdate
        CalleFen.My.Settings.update_file = AltUpdateFile
        CalleFen.My.Settings.VersionNR = AltVersion
        File.Delete(Ini)
    End Sub
End Class
