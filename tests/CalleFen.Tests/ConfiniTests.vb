Imports CalleFen

''' <summary>
''' The conf.ini editor: open from the main window (stored path or, without one, notice and file
''' dialog), load another file, save, and the question on close.
''' </summary>
Public Class ConfiniTests
    Implements IDisposable

    ''' <summary>
    ''' There are 25 section names, and the tests expect them as tab captions in exactly this order.
    ''' </summary>
    Private Shared ReadOnly Abschnitte As String() = {"il2", "window", "GLPROVIDER", "GLPROVIDERS", "NET", "MaxLag", "chat", "game",
        "HotKey game", "HotKey gui", "HookViewFly Config", "HookView", "HookView Config", "HotKey builder", "MouseXYZ",
        "MouseXYZ Config", "HotKey Console", "Console", "sound", "rts", "rts_mouse", "rts_joystick", "Render_DirectX",
        "Render_OpenGL", "DGen"}
    Private ReadOnly Ordner As String = Path.Combine(Path.GetTempPath(), "confini_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Conf As String = Path.Combine(Ordner, "conf.ini")
    Private ReadOnly CalleFenIni As String = Path.Combine(Programmordner, "CalleFen.ini")

    ''' <summary>
    ''' The constructor also deletes the program's ini file, so there is no stored conf.ini path
    ''' unless a test calls PfadSpeichern.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(Ordner)
        ' Text before the first header, all sections in file order (a=), then again in reverse order
        ' (b=): every section appears twice, [DGen] only once.
        Dim z As New List(Of String) From {";vorher"}
        For Each a In Abschnitte
            z.Add("[" & a & "]") : z.Add("a=" & a)
        Next
        ' Starting at Length - 2 skips DGen, so the reverse block runs from HotKey gui back to
        ' il2.
        For i = Abschnitte.Length - 2 To 0 Step -1
            z.Add("[" & Abschnitte(i) & "]") : z.Add("b=" & Abschnitte(i))
        Next
        File.WriteAllLines(Conf, z)
        File.Delete(CalleFenIni)
    End Sub

    Private Sub PfadSpeichern()
        ' The path is stored in the program's ini under Files/Confini, where the menu command
        ' reads it in the first test.
        Call New SyrinoINI(CalleFenIni).WertSchreiben("Files", "Confini", Conf)
    End Sub

    ''' <summary>Section name (tab caption) and box text of each tab, in tab order.</summary>
    Private Shared Function Reiter(f As frm_confini) As List(Of KeyValuePair(Of String, String()))
        ' The RichTextBox is taken to be the first control on each tab.
        Return f.tab_confini.TabPages.Cast(Of TabPage).Select(
            Function(p) New KeyValuePair(Of String, String())(p.Text, CType(p.Controls(0), RichTextBox).Lines)).ToList()
    End Function

    Private Shared Sub PruefeAufteilung(f As frm_confini)
        Dim r = Reiter(f)
        Assert.Equal(Abschnitte, r.Select(Function(p) p.Key))
        Assert.All(r, Sub(p) Assert.Equal(DockStyle.Fill, f.tab_confini.TabPages(r.IndexOf(p)).Controls(0).Dock))
        ' The first tab holds a leading empty line, then the text before the first header, then
        ' the lines of both blocks of il2, merged.
        Assert.Equal({"", ";vorher", "a=il2", "b=il2"}, r(0).Value)
        For i = 1 To 23
            Assert.Equal({"", "a=" & Abschnitte(i), "b=" & Abschnitte(i)}, r(i).Value)
        Next
        ' DGen appears only once in the file, so its tab has only the a= line.
        Assert.Equal({"", "a=DGen"}, r(24).Value)
    End Sub

    <Fact>
    Public Sub Oeffnen_UeberMenue_JederAbschnittInSeinemReiter()
        PfadSpeichern()
        Dim haupt As New frm_mdiCalleFen
        haupt.mnu_confini.PerformClick()
        Dim f = CalleFen.My.MyProject.Forms.frm_confini
        Assert.True(f.Visible)
        PruefeAufteilung(f)
        Assert.False(frm_confini_msg_offen())
        haupt.Dispose()
    End Sub

    <Fact>
    Public Sub OhneGespeichertenPfad_HinweisUndDateiauswahl_LadenErsetztDieKaesten()
        Dim haupt As New frm_mdiCalleFen
        ' With no stored path, the guard answers the file dialog with Conf and sees exactly one
        ' dialog.
        Using w As New Dialogwaechter(Dialogwaechter.Datei(Conf))
            haupt.strip_confini.PerformClick()
            Assert.Single(w.Gesehen)
        End Using
        Assert.True(frm_confini_msg_offen())
        Assert.Contains("noch kein Pfad zur conf.ini", CalleFen.My.MyProject.Forms.frm_confini_msg.Label1.Text)
        Dim f = CalleFen.My.MyProject.Forms.frm_confini
        PruefeAufteilung(f)

        ' Another file replaces the boxes, and the save goes to that file.
        Dim zweite = Path.Combine(Ordner, "zwei.ini")
        File.WriteAllLines(zweite, {"[sound]", "x=1"})
        Using w As New Dialogwaechter(Dialogwaechter.Datei(zweite), Dialogwaechter.Ergebnis(DialogResult.OK))
            f.btn_confini_load.PerformClick()
            Assert.Equal({"", "x=1"}, f.txt_sound.Lines)
            ' Sections missing from the second file leave their boxes empty.
            Assert.Equal("", f.txt_window.Text & f.txt_il2.Text)
            f.btn_confini_save.PerformClick()
        End Using
        Assert.Contains("[sound]" & vbCrLf & "x=1" & vbCrLf, File.ReadAllText(zweite))
        ' Loaded again, the creator line that the save wrote stays out of [il2].
        Using w As New Dialogwaechter(Dialogwaechter.Datei(zweite))
            f.btn_confini_load.PerformClick()
        End Using
        ' The save writes a creator comment before the first header, and loading must not place it
        ' in the il2 box.
        Assert.Equal("", f.txt_il2.Text)
        haupt.Dispose()
    End Sub

    <Fact>
    Public Sub Speichern_SchreibtAlleAbschnitteUnterIhreKoepfe_UndOeffnetGleich()
        PfadSpeichern()
        Dim f = CalleFen.My.MyProject.Forms.frm_confini
        f.Show()
        ' vbLf is what a RichTextBox uses as its line break.
        f.txt_window.Text &= vbLf & "neu=window"
        ' Typed into an emptied box, without a leading line break.
        f.txt_rtsmouse.Text = "neu=rts_mouse"
        Dim vorher = Reiter(f)
        Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(DialogResult.OK))
            f.btn_confini_save.PerformClick()
            Assert.StartsWith("Speicherung erfolgreich!: Die CONF.INI wurde erfolgreich gespeichert!", Assert.Single(w.Gesehen))
        End Using
        Dim zeilen = File.ReadAllLines(Conf)
        Assert.Equal(";Briefing created by Maxi's CalleFen", zeilen(0))
        ' The text typed without a leading line break still lands directly under its header.
        Assert.Equal({"[rts_mouse]", "neu=rts_mouse", "[rts_joystick]"}, zeilen.Skip(Array.IndexOf(zeilen, "[rts_mouse]")).Take(3))
        Assert.Equal({"[window]", "a=window", "b=window", "neu=window", "[GLPROVIDER]"}, zeilen.Skip(Array.IndexOf(zeilen, "[window]")).Take(5))
        f.Close()

        ' Opened again, every box holds what was saved, the creator line not in [il2]; saved
        ' again unchanged, the file stays the same.
        f = CalleFen.My.MyProject.Forms.frm_confini
        f.Show()
        Dim nachher = Reiter(f)
        Assert.Equal(vorher.Take(20), nachher.Take(20))
        ' Tab 20 is rts_mouse; after reopening, it gains the leading empty line like every other
        ' tab, which is why it is compared separately.
        Assert.Equal({"", "neu=rts_mouse"}, nachher(20).Value)
        Assert.Equal(vorher.Skip(21), nachher.Skip(21))
        Dim gespeichert = File.ReadAllText(Conf)
        Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(DialogResult.OK))
            f.btn_confini_save.PerformClick()
        End Using
        ' Saving again without changes writes exactly the same text.
        Assert.Equal(gespeichert, File.ReadAllText(Conf))
    End Sub

    <Fact>
    Public Sub SchliessenMitAenderungen_FragtVorDemSpeichern()
        PfadSpeichern()
        Dim alt = File.ReadAllText(Conf)
        For Each antwort In {DialogResult.No, DialogResult.Yes}
            Dim f = CalleFen.My.MyProject.Forms.frm_confini
            f.Show()
            f.txt_chat.Text = "geaendert=1"
            f.txt_chat.Modified = True
            ' The second answer, OK, is ready for the message box that a save shows after Yes.
            Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(antwort), Dialogwaechter.Ergebnis(DialogResult.OK))
                f.btn_confini_cancel.PerformClick()
                Assert.StartsWith("Datei wurde verändert!!!: Die CONF.INI wurde geändert!" & vbCrLf & vbCrLf & "Sollen die Änderungen gespeichert werden?", w.Gesehen(0))
            End Using
            Assert.True(f.IsDisposed)
            ' The edited chat section reaches the file only when the answer is Yes.
            Assert.Equal(antwort = DialogResult.Yes, File.ReadAllText(Conf).Contains("[chat]" & vbCrLf & "geaendert=1" & vbCrLf))
            If antwort = DialogResult.No Then Assert.Equal(alt, File.ReadAllText(Conf))
        Next
    End Sub

    Private Shared Function frm_confini_msg_offen() As Boolean
        Return Application.OpenForms.OfType(Of frm_confini_msg).Any(Function(m) m.Visible)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a snapshot first, because disposing a form removes it from OpenForms during
        ' the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf f Is frm_confini OrElse TypeOf f Is frm_confini_msg Then f.Dispose()
        Next
        File.Delete(CalleFenIni)
        Directory.Delete(Ordner, True)
    End Sub
End Class
