Imports CalleFen

''' <summary>
''' The briefing editor and the map picker, run from the main window as a user runs them.
''' </summary>
Public Class EditorTests
    Implements IDisposable

    ''' <summary>A briefing as the editor's save writes it: umlauts and ° escaped, \n escapes, all three army blocks.</summary>
    Private Const Beispiel As String =
        "Name Flug \u00FCber K\u00F6ln" & vbCrLf &
        "Short Start bei 20\u00B0 \u00C4rger" & vbCrLf &
        "Description Briefing created by Jarvis's CalleFen\n\n\nZeile eins\nZeile zwei mit \u00DF\n" &
        "<ARMY NONE>\nF\u00FCr alle</ARMY><ARMY BLUE>\nBlau: \u00D6lfelder</ARMY><ARMY RED>\nRot: \u00DCbergang</ARMY>" & vbCrLf
    ''' <summary>
    ''' The six box texts after opening Beispiel, in Boxen order: title, short text, description,
    ''' then the NONE, BLUE and RED blocks. The generated first description line and its three "\n"
    ''' do not show, and inner line breaks are vbLf. The save test types these in and expects
    ''' Beispiel back byte for byte.
    ''' </summary>
    Private Shared ReadOnly Erwartet As String() =
        {"Flug über Köln", "Start bei 20° Ärger", "Zeile eins" & vbLf & "Zeile zwei mit ß", "Für alle", "Blau: Ölfelder", "Rot: Übergang"}

    ''' <summary>
    ''' Unique per instance, and xUnit makes one instance per test; Dispose deletes it together with
    ''' every file written into it.
    ''' </summary>
    Private ReadOnly Ordner As String = Path.Combine(Path.GetTempPath(), "editor_" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The My.Forms default main window; once closed in Dispose it is disposed, so the next test's
    ''' instance gets a new one.
    ''' </summary>
    Private ReadOnly Haupt As frm_mdiCalleFen = CalleFen.My.MyProject.Forms.frm_mdiCalleFen


    Public Sub New()
        Directory.CreateDirectory(Ordner)
        Haupt.Show()
    End Sub

    ''' <summary>
    ''' Clearing Modified first keeps each editor's close from asking to save; with no waechter
    ''' running, such a question would block the cleanup.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each e As frm_editor In Haupt.MdiChildren
            For Each box In Boxen(e)
                box.Modified = False
            Next
            e.Close()
        Next
        Haupt.Close()
        ' Each test starts with a new map picker, with no map chosen.
        CalleFen.My.MyProject.Forms.frm_mission = Nothing
        Directory.Delete(Ordner, True)
    End Sub

    Private Shared Function Boxen(e As frm_editor) As RichTextBox()
        ' This order is the index order of Erwartet and Inhalt; index 5 is the red box.
        Return {e.txt_mission_titel, e.txt_mission_kurz, e.txt_mission_beschreibung, e.txt_mission_allgemein, e.txt_mission_blau, e.txt_mission_rot}
    End Function

    ''' <summary>The boxes' texts, with the line breaks the reader leaves at their ends cut off.</summary>
    Private Shared Function Inhalt(e As frm_editor) As String()
        ' For example "Zeile eins" & vbCrLf & "Zeile zwei" & vbLf becomes "Zeile eins" & vbLf &
        ' "Zeile zwei": carriage returns go, inner line feeds stay, trailing ones are cut.
        Return Boxen(e).Select(Function(b) b.Text.Replace(vbCr, "").TrimEnd(ChrW(10))).ToArray()
    End Function

    Private Function Datei(name As String, Optional text As String = Beispiel) As String
        Dim p = Path.Combine(Ordner, name)
        ' Without an encoding WriteAllText writes UTF-8 with no byte order mark; Beispiel is all
        ' ASCII because its umlauts are escaped.
        File.WriteAllText(p, text)
        Return p
    End Function

    Private Function Geoeffnet(p As String) As frm_editor
        ' Opens straight through TextdokumentÖffnen, with no dialog; MdiParent is set first so the
        ' editor counts among Haupt's children and Dispose closes it.
        Dim e As New frm_editor With {.MdiParent = Haupt}
        e.TextdokumentÖffnen(p)
        Return e
    End Function

    Private Function Neuer() As frm_editor
        Haupt.mnu_neu.PerformClick()
        Return Haupt.ActiveMdiChild
    End Function

    ''' <summary>Puts the keyboard focus into a box of the active editor, as a click would.</summary>
    Private Shared Sub Fokus(e As frm_editor, box As RichTextBox)
        e.Activate()
        box.Focus()
        ' Warten pumps messages until the box reports focus, for at most five seconds; a timeout
        ' is not reported here.
        Warten(Function() box.Focused, 5)
    End Sub

    ''' <summary>Answers the map picker: checks the option and presses OK.</summary>
    Private Shared Function Karte(opt As String) As Action(Of Form)
        Return Sub(f)
                   ' Find searches nested controls too; Single throws unless exactly one control
                   ' has that name.
                   DirectCast(f.Controls.Find(opt, True).Single(), RadioButton).Checked = True
                   DirectCast(f, frm_mission).cmd_ok.PerformClick()
               End Sub
    End Function

    ''' <summary>The file the picker hands on for an option: karten\ in the program folder, named by the Tag.</summary>
    Private Shared Function KartenDatei(opt As String) As String
        ' Read from the picker's default instance, the same window the waechter answered, since
        ' Dispose resets it only after the test.
        Dim tag = CalleFen.My.MyProject.Forms.frm_mission.Controls.Find(opt, True).Single().Tag
        Return Path.Combine(Programmordner, "karten", tag)
    End Function

    <Fact>
    Public Sub Neu_ZeigtLeereEditorenMitFortlaufenderNummer()
        Haupt.mnu_neu.PerformClick()
        Haupt.strip_new.PerformClick()
        ' Menu and toolbar each add one editor; the titles are sorted so the order of MdiChildren
        ' does not matter.
        Assert.Equal({"Neue Propertie 1", "Neue Propertie 2"}, Haupt.MdiChildren.Select(Function(f) f.Text).OrderBy(Function(t) t))
        For Each e As frm_editor In Haupt.MdiChildren
            Assert.All(Inhalt(e), Sub(t) Assert.Equal("", t))
        Next
    End Sub

    <Fact>
    Public Sub Oeffnen_OhnePfadNurHinweis_SonstFelderUndSpracheAusDerDatei()
        ' The start path setting and the ini file are shared by all tests, so Finally restores the
        ' one and deletes the other.
        Dim alt = CalleFen.My.MySettings.Default.Startpfad
        Dim ini = Path.Combine(Programmordner, "CalleFen.ini")
        Try
            CalleFen.My.MySettings.Default.Startpfad = ""
            Haupt.mnu_open.PerformClick()
            ' PerformClick returned with no waechter running, so the hint is shown modelessly and
            ' can be checked and closed directly.
            Assert.True(CalleFen.My.MyProject.Forms.mldg_il2path.Visible)
            Assert.Empty(Haupt.MdiChildren)
            CalleFen.My.MyProject.Forms.mldg_il2path.Close()

            ' The ini in the program folder sets Missions-Path to the test folder; with it, the
            ' toolbar open shows the file dialog the waechter answers.
            File.WriteAllText(ini, "[Directories]" & vbCrLf & "Missions-Path=" & Ordner & vbCrLf)
            Dim p = Datei("flug_en.properties")
            Using w As New Dialogwaechter(Dialogwaechter.Datei(p))
                Haupt.strip_open.PerformClick()
            End Using
            Dim e As frm_editor = Haupt.MdiChildren.Single()
            Assert.Equal(Erwartet, Inhalt(e))
            ' The "_en" suffix picks English, and the title is the file name without its
            ' extension.
            Assert.True(e.radio_englisch.Checked)
            Assert.Equal("flug_en", e.Text)
        Finally
            CalleFen.My.MySettings.Default.Startpfad = alt
            File.Delete(ini)
        End Try
    End Sub

    <Fact>
    Public Sub Oeffnen_ArmeeBloeckeInJederReihenfolge_BeschreibungOhneBloecke()
        ' Blocks in the order RED, NONE, BLUE still land in their own boxes; the generated first
        ' line and its blank lines are dropped, leaving "B", and "_ru" picks Russian.
        Dim e = Geoeffnet(Datei("a_ru.properties",
            "Name T" & vbCrLf & "Short K" & vbCrLf & "Description Briefing created by Jarvis's CalleFen\n\n\nB\n" &
            "<ARMY RED>\nR1\nR2</ARMY><ARMY NONE>\nN</ARMY><ARMY BLUE>\nB1</ARMY>" & vbCrLf))
        Assert.Equal({"T", "K", "B", "N", "B1", "R1" & vbLf & "R2"}, Inhalt(e))
        Assert.True(e.radio_russisch.Checked)

        ' Without army blocks the whole description stays, blank line included, the army boxes
        ' stay empty, and a name with no suffix picks the neutral option.
        e = Geoeffnet(Datei("b.properties", "Name T" & vbCrLf & "Short K" & vbCrLf & "Description Nur\n\nText" & vbCrLf))
        Assert.Equal({"T", "K", "Nur" & vbLf & vbLf & "Text", "", "", ""}, Inhalt(e))
        Assert.True(e.radio_neutral.Checked)
    End Sub

    <Fact>
    Public Sub Speichern_FragtBeiNeuerDateiNachDemNamen_SchreibtFormatMitSprachEndung()
        Dim e = Neuer()
        For i = 0 To 5
            Boxen(e)(i).Text = Erwartet(i)
        Next
        e.radio_englisch.Checked = True
        ' The typed name has no suffix; saving inserts "_en" before the extension, and the title
        ' follows the new name.
        Using w As New Dialogwaechter(Dialogwaechter.Datei(Path.Combine(Ordner, "flug.properties")))
            e.strip_sp.PerformClick()
        End Using
        Dim p = Path.Combine(Ordner, "flug_en.properties")
        ' Equality with Beispiel shows the save escapes umlauts and °, adds the generated first
        ' line and writes all three army blocks.
        Assert.Equal(Beispiel, File.ReadAllText(p))
        Assert.Equal("flug_en", e.Text)
        ' The name was asked in My.Application.WorkDirectory: My Documents, as no IL-2 is installed here.
        Dim dialog As SaveFileDialog = GetType(frm_editor).GetField("Speichern", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(e)
        Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), dialog.InitialDirectory)

        ' Saved again from the opened file under another language, it opens the same.
        Dim wieder = Geoeffnet(p)
        wieder.radio_deutsch.Checked = True
        ' Save on an opened file asks for no name: with German chosen it writes flug_de.properties
        ' beside the original.
        wieder.mnu_speichern.PerformClick()
        Dim p2 = Path.Combine(Ordner, "flug_de.properties")
        Assert.StartsWith("Name Flug \u00FCber K\u00F6ln" & vbCrLf & "Short ", File.ReadAllText(p2))
        Assert.Equal(Erwartet, Inhalt(Geoeffnet(p2)))

        ' A letter beyond the escaped ones is written in the system code page and read back the same.
        wieder.txt_mission_titel.Text = "Café"
        wieder.mnu_speichern.PerformClick()
        Assert.Equal("Café", Inhalt(Geoeffnet(p2))(0))
    End Sub

    <Fact>
    Public Sub SpeichernUnter_OhneKarteBleibtAuswahlOffen_MitKarteZweimalHintereinander()
        Dim e = Neuer()
        e.txt_mission_titel.Text = "Karte"
        Dim offen, hinweis As Boolean
        ' The first answer names the file; the second meets the map picker, presses OK with no map
        ' chosen, notes that the picker stays open with the hint shown, closes the hint and then
        ' picks a map.
        Using w As New Dialogwaechter(Dialogwaechter.Datei(Path.Combine(Ordner, "a.properties")),
                                      Sub(f)
                                          DirectCast(f, frm_mission).cmd_ok.PerformClick()
                                          ' Read inside the answer, as the picker closes once a
                                          ' map is accepted.
                                          offen = f.Visible AndAlso f.DialogResult = DialogResult.None
                                          hinweis = CalleFen.My.MyProject.Forms.mldg_karte.Visible
                                          CalleFen.My.MyProject.Forms.mldg_karte.Close()
                                          Karte("opt_kyu")(f)
                                      End Sub)
            e.mnu_speichern_unter.PerformClick()
        End Using
        Assert.True(offen)
        Assert.True(hinweis)
        ' misDat is shared on frm_mission; backslashes are turned into slashes before comparing
        ' with the path built from the Tag.
        Assert.Equal(KartenDatei("opt_kyu"), frm_mission.misDat.Replace("\", "/"))
        Assert.True(File.Exists(Path.Combine(Ordner, "a.mis")))

        e.radio_deutsch.Checked = True
        ' A second Save As on the same editor shows the picker again; the German option puts the
        ' suffix on the .properties file but not on b.mis.
        Using w As New Dialogwaechter(Dialogwaechter.Datei(Path.Combine(Ordner, "b.properties")), Karte("opt_hsfx_zapo"))
            e.strip_sp_unter.PerformClick()
        End Using
        Assert.True(File.Exists(Path.Combine(Ordner, "b_de.properties")))
        Assert.Equal(KartenDatei("opt_hsfx_zapo"), frm_mission.misDat.Replace("\", "/"))
        Assert.True(File.Exists(Path.Combine(Ordner, "b.mis")))
        Assert.Equal("b_de", e.Text)
    End Sub

    <Fact>
    Public Sub SpeichernUnter_NachDemOeffnen_SpeichernSchreibtDanachDieNeueDatei()
        Dim alt = Datei("alt.properties")
        Dim e = Geoeffnet(alt)
        ' The cancel is posted with BeginInvoke, so it runs after the tick that answered the
        ' picker has returned; the window it leads to is closed by the third answer.
        Using w As New Dialogwaechter(Dialogwaechter.Datei(Path.Combine(Ordner, "neu.properties")),
                                      Sub(f) f.BeginInvoke(New Action(AddressOf DirectCast(f, frm_mission).cmd_cancel.PerformClick)),
                                      Dialogwaechter.Ergebnis(DialogResult.OK))
            e.mnu_speichern_unter.PerformClick()
        End Using
        e.txt_mission_titel.Text = "Neu"
        e.mnu_speichern.PerformClick()
        Assert.Equal("Neu", Inhalt(Geoeffnet(Path.Combine(Ordner, "neu.properties")))(0))
        ' Save after Save As writes the new file and leaves the opened one as it was.
        Assert.Equal(Beispiel, File.ReadAllText(alt))
    End Sub

    <Fact>
    Public Sub SpeichernUnter_AbbrechenSagtEsUndKopiertKeineKarte()
        Dim e = Neuer()
        ' A word copied before: the save as must not take it for a map file.
        e.txt_mission_titel.Text = "Wort"
        Fokus(e, e.txt_mission_titel)
        e.txt_mission_titel.SelectAll()
        e.mnu_copy.PerformClick()
        ' Waits until the clipboard holds the word, so the Save As runs with it in place.
        Warten(Function() Clipboard.GetText() = "Wort", 5)
        Using w As New Dialogwaechter(Dialogwaechter.Datei(Path.Combine(Ordner, "c.properties")),
                                      Sub(f) f.BeginInvoke(New Action(AddressOf DirectCast(f, frm_mission).cmd_cancel.PerformClick)),
                                      Dialogwaechter.Ergebnis(DialogResult.OK))
            e.mnu_speichern_unter.PerformClick()
            Assert.StartsWith("H I N W E I S !: Es wurde KEINE Missionskarte angelegt!", w.Gesehen.Last())
        End Using
        Assert.True(File.Exists(Path.Combine(Ordner, "c.properties")))
        Assert.False(File.Exists(Path.Combine(Ordner, "c.mis")))
    End Sub

    <Fact>
    Public Sub Tippen_FaerbtRot_SpeichernLoeschtDieMarke_SchliessenFragtUndSpeichert()
        Dim p = Datei("mark.properties")
        Dim e = Geoeffnet(p)
        Dim farbe = e.BackColor
        Assert.False(e.strip_sp.Enabled)
        e.tab_mission.SelectedTab = e.tab_rot
        Fokus(e, e.txt_mission_rot)
        ' The caret at the start makes the key a prefix: "x" & "Rot: Übergang".
        e.txt_mission_rot.Select(0, 0)
        ' SendKeys goes to the focused control, hence Fokus first; the key is handled through the
        ' message queue, so the test waits for Save to become enabled.
        SendKeys.Send("x")
        Warten(Function() e.strip_sp.Enabled, 5)
        Assert.Equal(Color.Red, e.BackColor)
        e.strip_sp.PerformClick()
        Assert.Equal(farbe, e.BackColor)
        Assert.False(e.strip_sp.Enabled)
        ' ToArray copies, so the shared Erwartet stays unchanged for the other tests.
        Dim neu = Erwartet.ToArray()
        neu(5) = "xRot: Übergang"
        Assert.Equal(neu, Inhalt(Geoeffnet(p)))

        Fokus(e, e.txt_mission_rot)
        e.txt_mission_rot.Select(0, 0)
        SendKeys.Send("y")
        Warten(Function() e.strip_sp.Enabled, 5)
        Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(DialogResult.Yes))
            e.mnu_close.PerformClick()
            ' Single means closing asks exactly once; the Yes answer saves before the editor
            ' closes.
            Assert.StartsWith("Datei wurde Geändert!: Die Datei mark wurde noch nicht gespeichert. Jetzt nachholen?", w.Gesehen.Single())
        End Using
        Assert.DoesNotContain(e, Haupt.MdiChildren)
        neu(5) = "yxRot: Übergang"
        Assert.Equal(neu, Inhalt(Geoeffnet(p)))
    End Sub

    <Fact>
    Public Sub BearbeitenMenue_KopierenAusschneidenEinfuegenLoeschen()
        Dim e = Neuer()
        Dim box = e.txt_mission_beschreibung
        e.tab_mission.SelectedTab = e.tab_beschreibung
        box.Text = "eins zwei"
        Fokus(e, box)
        ' Worked through: copying 0 to 4 gives "eins", cutting 5 from 4 leaves "eins", pasting at
        ' 0 gives " zweieins", and deleting the first 5 leaves "eins".
        box.Select(0, 4)
        e.mnu_copy.PerformClick()
        ' Each Warten gives the edit time to show in the clipboard or the box before the
        ' assertion.
        Warten(Function() Clipboard.GetText() = "eins", 5)
        Assert.Equal("eins", Clipboard.GetText())
        box.Select(4, 5)
        e.mnu_cut.PerformClick()
        Warten(Function() box.Text = "eins", 5)
        Assert.Equal(" zwei", Clipboard.GetText())
        box.Select(0, 0)
        ' Mono's RichTextBox pastes a line break after the text; the tests look at the text only.
        e.mnu_paste.PerformClick()
        Warten(Function() box.Text.StartsWith(" zweieins"), 5)
        Assert.StartsWith(" zweieins", box.Text)
        box.Select(0, 5)
        e.mnu_delete.PerformClick()
        Warten(Function() box.Text.StartsWith("eins"), 5)
        Assert.StartsWith("eins", box.Text)
    End Sub

    <Fact>
    Public Sub Fenster_AnordnenBeendenFragtAlleSchliessen()
        For i = 1 To 3
            Haupt.mnu_neu.PerformClick()
        Next
        Dim kinder = Haupt.MdiChildren
        Haupt.mnu_ueberlappend_fenster.PerformClick()
        ' Cascading gives three distinct Lefts and Tops, tiling side by side shares one Top, and
        ' stacking shares one Left.
        Assert.Equal(3, kinder.Select(Function(k) k.Left).Distinct().Count())
        Assert.Equal(3, kinder.Select(Function(k) k.Top).Distinct().Count())
        Haupt.strip_vertikal.PerformClick()
        Assert.Equal(1, kinder.Select(Function(k) k.Top).Distinct().Count())
        Assert.Equal(3, kinder.Select(Function(k) k.Left).Distinct().Count())
        Haupt.mnu_horiontal_fenster.PerformClick()
        Assert.Equal(1, kinder.Select(Function(k) k.Left).Distinct().Count())
        Assert.Equal(3, kinder.Select(Function(k) k.Top).Distinct().Count())

        Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(DialogResult.No))
            Haupt.mnu_exit.PerformClick()
            ' Answered No, the exit stops and all three editors stay open.
            Assert.StartsWith("Anwendung schließen:: Folgende Fenster sind noch geöffnet:", w.Gesehen.Single())
        End Using
        Assert.Equal(3, Haupt.MdiChildren.Length)
        ' The new editors are unchanged, so closing all asks nothing and runs without a waechter.
        Haupt.strip_close_all.PerformClick()
        Assert.Empty(Haupt.MdiChildren)
    End Sub
End Class
