Imports CalleFen

''' <summary>
''' xUnit builds a new instance for each test, so each test gets its own folder and a freshly
''' written briefing, and Dispose removes both afterwards.
''' </summary>
Public Class ConverterTests
    Implements IDisposable

    ''' <summary>
    ''' The "N" GUID format gives 32 hex digits without dashes, so no two instances share a folder.
    ''' </summary>
    Private ReadOnly Ordner As String = Path.Combine(Path.GetTempPath(), "conv_" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The base name "koeln_raid" comes back in the save tests, with a language suffix and
    ''' ".briefing" in place of ".properties".
    ''' </summary>
    Private ReadOnly Quelle As String = Path.Combine(Ordner, "koeln_raid.properties")

    ' A briefing as the editor saves it: three keyword lines, "\n" escapes, army blocks closed by
    ' </ARMY> with the next tag right behind it, \u00XX umlauts.
    Public Sub New()
        Directory.CreateDirectory(Ordner)
        File.WriteAllText(Quelle,
            "Name Angriff auf K\u00F6ln" & vbCrLf &
            "Short Kurzer \u00DCberblick" & vbCrLf &
            "Description Lage:\n\u00C4rger \u00E4u\u00DFerst gro\u00DF.\tSofort.\n<ARMY NONE>\n\u00D6l f\u00FCr alle.</ARMY>" &
            "<ARMY BLUE>\nBr\u00FCcke sch\u00FCtzen.</ARMY><ARMY RED>\nBr\u00FCcke zerst\u00F6ren.</ARMY>" & vbCrLf)
    End Sub

    ''' <summary>
    ''' The form is the My.Forms default instance, so calls made while it stays open return the same
    ''' window; the second test reads its own variable after calling this.
    ''' </summary>
    Private Function Geladen() As frm_converter
        Dim f = CalleFen.My.MyProject.Forms.frm_converter
        f.Show()
        ' While PerformClick waits in the modal open dialog, the waechter's timer types Quelle
        ' into it and presses Open; leaving the Using stops the timer.
        Using w As New Dialogwaechter(Dialogwaechter.Datei(Quelle))
            f.btn_il2_load.PerformClick()
        End Using
        Return f
    End Function

    ''' <summary>Presses Save on the name the save dialog offers and keeps that name.</summary>
    Private Function Annehmen(angeboten As List(Of String)) As Action(Of Form)
        ' The answer records the text of the dialog's file-name box before pressing Save, so a
        ' test can compare the name the dialog proposed.
        Return Sub(d)
                   Dim alle As New List(Of Control)
                   ' The lambda calls itself through its own captured variable and so collects
                   ' every nested control, depth first.
                   Dim sammeln As Action(Of Control) = Sub(c)
                                                           For Each k As Control In c.Controls
                                                               alle.Add(k)
                                                               sammeln(k)
                                                           Next
                                                       End Sub
                   sammeln(d)
                   angeboten.Add(alle.OfType(Of ComboBox).First(Function(c) c.Visible AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text)
                   ' "&" is stripped because a button text may carry a mnemonic marker, as in
                   ' "&Save".
                   alle.OfType(Of Button).First(Function(b) b.Visible AndAlso b.Text.Replace("&", "") = "Save").PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub LadenUndKonvertieren_GibtDieBriefingBloecke()
        Dim f = Geladen()
        Assert.Equal(File.ReadAllText(Quelle), f.txt_il2.Text)
        f.btn_convert.PerformClick()
        ' StringSplitOptions.None keeps empty entries, so blank lines count too; each army block
        ' becomes its own section named by its tag, in file order, and its description opens on
        ' the empty line left by the "\n" behind the tag.
        Assert.Equal({"[Mission]", "<Name>", "Mission", "<Description>", "Angriff auf Köln",
                      "[Info]", "<Name>", "Angriff auf Köln", "<Description>",
                      "<Slide>", "", "<Caption>", "Angriff auf Köln",
                      "<Slide>", "", "<Caption>", "Angriff auf Köln", "Kurzer Überblick",
                      "<Name>", "Regular", "<Description>", "Lage:", "Ärger äußerst groß.     Sofort.",
                      "[Army None]", "<Name>", "ARMY NONE", "<Description>", "", "Öl für alle.",
                      "[Army Blue]", "<Name>", "ARMY BLUE", "<Description>", "", "Brücke schützen.",
                      "[Army Red]", "<Name>", "ARMY RED", "<Description>", "", "Brücke zerstören."},
                     f.txt_cod.Text.Split({vbCrLf}, StringSplitOptions.None))
        ' Without this, closing would ask about the unsaved text, as the last test shows, and with
        ' no waechter running that question would block.
        f.txt_cod.Modified = False
        f.Close()
    End Sub

    <Fact>
    Public Sub Konvertieren_OhneOderMitLeererDateiGibtNichts_AkzenteDerCodepageBleiben()
        Dim f = CalleFen.My.MyProject.Forms.frm_converter
        f.Show()
        f.btn_convert.PerformClick()
        Assert.Equal("", f.txt_cod.Text)
        File.WriteAllText(Quelle, "")
        ' Geladen returns the same default instance as f, so f.txt_cod shows this conversion.
        Geladen().btn_convert.PerformClick()
        Assert.Equal("", f.txt_cod.Text)

        ' The editor saves in the system code page; the name line and the text are read in it.
        File.WriteAllText(Quelle, "Name Café" & vbCrLf & "Short K" & vbCrLf & "Description Déjà vu" & vbCrLf, Text.Encoding.Default)
        Geladen().btn_convert.PerformClick()
        Assert.Contains("<Caption>" & vbCrLf & "Café" & vbCrLf, f.txt_cod.Text)
        Assert.Contains(vbCrLf & "Déjà vu", f.txt_cod.Text)
        f.txt_cod.Modified = False
        f.Close()
    End Sub

    <Fact>
    Public Sub Speichern_BietetJeSpracheDasKuerzelAnUndSchreibtUtf8()
        Dim f = Geladen()
        f.btn_convert.PerformClick()
        Dim radios = {f.radio_all, f.radio_cs, f.radio_de, f.radio_en, f.radio_es, f.radio_fr, f.radio_it, f.radio_pl, f.radio_ru}
        Dim kuerzel = {"", "_cs", "_de", "_en", "_es", "_fr", "_it", "_pl", "_ru"}
        Dim angeboten As New List(Of String)
        ' One save after the other: each offers the loaded name with the new suffix only.
        For i = 0 To radios.Length - 1
            radios(i).Checked = True
            Using w As New Dialogwaechter(Annehmen(angeboten))
                f.btn_cod_save.PerformClick()
            End Using
            Dim ziel = Path.Combine(Ordner, "koeln_raid" & kuerzel(i) & ".briefing")
            Assert.Equal(Path.GetFileName(ziel), Path.GetFileName(angeboten(i)))
            ' EF BB BF is the UTF-8 byte order mark; the bytes become Integers so the sequence
            ' compares with the literal array.
            Assert.Equal({&HEF, &HBB, &HBF}, File.ReadAllBytes(ziel).Take(3).Select(Function(b) CInt(b)))
            ' ReadAllText with UTF8 drops the mark, so the rest must equal the shown text exactly.
            Assert.Equal(f.txt_cod.Text, File.ReadAllText(ziel, Text.Encoding.UTF8))
        Next
        ' Saved output closes without a question.
        Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(DialogResult.No))
            f.Close()
            ' The No answer is only a guard: an empty Gesehen proves that closing opened no
            ' window.
            Assert.Empty(w.Gesehen)
        End Using
    End Sub

    <Fact>
    Public Sub Schliessen_MitUngespeichertemText_FragtUndSpeichert()
        Dim f = Geladen()
        f.btn_convert.PerformClick()
        Dim text = f.txt_cod.Text
        Dim angeboten As New List(Of String)
        Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(DialogResult.Yes), Annehmen(angeboten))
            f.Close()
            ' Two windows: the question, answered Yes, then the save dialog accepted by Annehmen.
            Assert.Equal(2, w.Gesehen.Count)
            Assert.StartsWith("DATEI GEÄNDERT!!!: Die Datei wurde bisher nicht gespeichert!", w.Gesehen(0))
        End Using
        Assert.True(f.IsDisposed)
        ' The saved file takes the loaded name with no language suffix.
        Assert.Equal(text, File.ReadAllText(Path.Combine(Ordner, "koeln_raid.briefing")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The recursive delete also removes the .briefing files the saves wrote.
        Directory.Delete(Ordner, True)
    End Sub
End Class
