Imports CalleFen

''' <summary>
''' Each test gets its own instance, so every test has its own temporary folder tree and main
''' window. Dispose removes the window, the program's ini file and the folder tree afterwards.
''' </summary>
Public Class BackupTests
    Implements IDisposable

    ''' <summary>
    ''' The program's own ini file. One test empties the COOP-Path entry under Directories here, and
    ''' Dispose deletes the file so folder settings don't carry over into the next test.
    ''' </summary>
    Private ReadOnly IniPfad As String = Path.Combine(Programmordner, "CalleFen.ini")
    ''' <summary>
    ''' The "N" format gives 32 hex digits with no dashes, so each instance's folder name is unique
    ''' in the temp directory.
    ''' </summary>
    Private ReadOnly Ordner As String = Path.Combine(Path.GetTempPath(), "cf_siko_" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The main window is never shown, but PerformClick on its menu items still runs their
    ''' handlers.
    ''' </summary>
    Private ReadOnly Haupt As New frm_mdiCalleFen

    ''' <summary>Sets the IL-2 folder (Ordner/il2) and the backup folder (Ordner/bak unless given) in the options.</summary>
    Private Sub OrdnerEinstellen(Optional bak As String = "bak")
        ' The tests fill both boxes of the options form and then press its close button, which is
        ' how they apply the folders.
        Dim opt = CalleFen.My.MyProject.Forms.frm_optionen
        opt.Show()
        opt.txt_il2_missionsverzeichnis.Text = Path.Combine(Ordner, "il2")
        opt.txt_Backup_verzeichnis.Text = Path.Combine(Ordner, bak)
        opt.btn_window_close.PerformClick()
    End Sub

    ''' <summary>
    ''' Each file's content is its own relative path, so an assert can tell from the content where a
    ''' copy came from; for example, "bak/top.mis" holds the text "bak/top.mis".
    ''' </summary>
    Private Sub Anlegen(ParamArray dateien() As String)
        For Each d In dateien
            ' The parent folders are created first, because WriteAllText throws when the directory
            ' is missing.
            Directory.CreateDirectory(Path.GetDirectoryName(Datei(d)))
            File.WriteAllText(Datei(d), d)
        Next
    End Sub

    Private Function Datei(relativ As String) As String
        Return Path.Combine(Ordner, relativ)
    End Function

    ''' <summary>Runs mldg_siko or mldg_restore as the menu opens it, with the given kind.</summary>
    Private Sub Ausfuehren(Of T As Form)(knopf As ToolStripItem, art As Func(Of T, RadioButton))
        knopf.PerformClick()
        ' Single throws unless exactly one form of type T is open, so each earlier dialog must be
        ' closed before the next call.
        Dim f As T = Application.OpenForms.OfType(Of T).Single()
        art(f).Checked = True
        ' btn_ja is looked up by name among the form's direct child controls.
        CType(f.Controls("btn_ja"), Button).PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(CalleFen.My.MyProject.Forms.mldg_backup_erfolg.Visible)
        ' The success notice is closed so that a later Visible check can't pass because of a stale
        ' window.
        CalleFen.My.MyProject.Forms.mldg_backup_erfolg.Close()
    End Sub

    <Fact>
    Public Sub Cache_LeertAlleDateienUndLaesstDieOrdner()
        OrdnerEinstellen()
        Anlegen("il2/Missions/Net/Cache/a.tmp", "il2/Missions/Net/Cache/sub/b.tmp", "il2/Missions/Net/COOP/c.mis")
        ' The guard answers the message box with OK and collects the text it saw in Gesehen.
        Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(DialogResult.OK))
            Haupt.mnu_cache.PerformClick()
            Assert.Contains("Cache erfolgreich geleert!", w.Gesehen.Single())
        End Using
        ' Every file under Cache is removed, including those in subfolders, but the folders
        ' themselves stay and COOP is untouched.
        Assert.Empty(Directory.GetFiles(Datei("il2/Missions/Net/Cache"), "*", SearchOption.AllDirectories))
        Assert.True(Directory.Exists(Datei("il2/Missions/Net/Cache/sub")))
        Assert.True(File.Exists(Datei("il2/Missions/Net/COOP/c.mis")))
    End Sub

    <Fact>
    Public Sub Backup_KomplettKopiertAlleMissionenMitUnterordnern()
        OrdnerEinstellen()
        Anlegen("il2/Missions/top.mis", "il2/Missions/Net/COOP/Pack/c.mis", "il2/Missions/Single/s.mis")
        Ausfuehren(Of mldg_siko)(Haupt.mnu_backup, Function(f) f.radio_alles)
        For Each d In {"top.mis", "Net/COOP/Pack/c.mis", "Single/s.mis"}
            ' The whole Missions tree lands at the root of bak; for example,
            ' il2/Missions/Net/COOP/Pack/c.mis becomes bak/Net/COOP/Pack/c.mis, and it still holds
            ' the source path as its text.
            Assert.Equal("il2/Missions/" & d, File.ReadAllText(Datei("bak/" & d)))
        Next
    End Sub

    <Fact>
    Public Sub Backup_EineArt_ErsetztNurIhrenSicherungsordner()
        OrdnerEinstellen()
        ' Existing backups of two kinds are created first, so the asserts can show that only the
        ' Single backup is replaced and the Dogfight backup stays.
        Anlegen("il2/Missions/Single/Sub/s.mis", "il2/Missions/Net/COOP/c.mis", "bak/Single/alt.mis", "bak/Net/Dogfight/d.mis")
        Ausfuehren(Of mldg_siko)(Haupt.strip_backup, Function(f) f.radio_single)
        Assert.True(File.Exists(Datei("bak/Single/Sub/s.mis")))
        Assert.False(File.Exists(Datei("bak/Single/alt.mis")))
        Assert.True(File.Exists(Datei("bak/Net/Dogfight/d.mis")))
        ' Net/COOP is not copied, although its source exists, because only Single was chosen.
        Assert.False(Directory.Exists(Datei("bak/Net/COOP")))
    End Sub

    <Fact>
    Public Sub Restore_KopiertDieSicherungZurueck()
        OrdnerEinstellen()
        Anlegen("bak/top.mis", "bak/Net/COOP/Pack/c.mis", "bak/Single/s.mis")
        Ausfuehren(Of mldg_restore)(Haupt.mnu_restore, Function(f) f.radio_alles)
        For Each d In {"top.mis", "Net/COOP/Pack/c.mis", "Single/s.mis"}
            Assert.Equal("bak/" & d, File.ReadAllText(Datei("il2/Missions/" & d)))
        Next

        ' One kind copies only its own folder back.
        File.Delete(Datei("il2/Missions/Single/s.mis"))
        ' After the full restore, two files are deleted, one inside Single and one at the top, so
        ' the next restore shows which of them a single kind brings back.
        File.Delete(Datei("il2/Missions/top.mis"))
        Ausfuehren(Of mldg_restore)(Haupt.strip_restore, Function(f) f.radio_single)
        Assert.True(File.Exists(Datei("il2/Missions/Single/s.mis")))
        Assert.False(File.Exists(Datei("il2/Missions/top.mis")))
    End Sub

    <Fact>
    Public Sub BackupUndRestore_KopierenAuchMehrAls100Unterordner()
        OrdnerEinstellen()
        ' 105 numbered subfolders under Sammlung plus one sibling folder make 106 files in all.
        Dim dateien = Enumerable.Range(1, 105).Select(Function(i) "Net/COOP/Sammlung/m" & i & "/m.mis").Concat({"Net/COOP/Serie/s.mis"}).ToArray()
        Anlegen(dateien.Select(Function(d) "il2/Missions/" & d).ToArray())
        Ausfuehren(Of mldg_siko)(Haupt.mnu_backup, Function(f) f.radio_coop)
        Assert.All(dateien, Sub(d) Assert.True(File.Exists(Datei("bak/" & d)), d))

        ' The COOP source is removed completely, so the restore has to recreate the whole tree.
        Directory.Delete(Datei("il2/Missions/Net/COOP"), True)
        Ausfuehren(Of mldg_restore)(Haupt.mnu_restore, Function(f) f.radio_coop)
        Assert.All(dateien, Sub(d) Assert.True(File.Exists(Datei("il2/Missions/" & d)), d))
    End Sub

    <Fact>
    Public Sub Backup_OrdnerTiefImMissionsordner_WirdNichtInSichSelbstKopiert()
        ' The backup folder lies inside the Missions tree being copied.
        OrdnerEinstellen("il2/Missions/Sub/Bak")
        Anlegen("il2/Missions/top.mis", "il2/Missions/Sub/s.mis")
        ' OK answers any message box that comes up; its text is not checked here.
        Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(DialogResult.OK))
            Ausfuehren(Of mldg_siko)(Haupt.mnu_backup, Function(f) f.radio_alles)
        End Using
        Assert.True(File.Exists(Datei("il2/Missions/Sub/Bak/top.mis")))
        Assert.True(File.Exists(Datei("il2/Missions/Sub/Bak/Sub/s.mis")))
        ' A copy of the backup folder inside itself would show up as Sub/Bak/Sub/Bak.
        Assert.False(Directory.Exists(Datei("il2/Missions/Sub/Bak/Sub/Bak")))
    End Sub

    <Fact>
    Public Sub BackupUndRestore_FehlschlagMeldetDenFehler_ArtOhneOrdnerLoeschtNichts()
        OrdnerEinstellen()
        ' Neither il2/Missions/Single nor bak/Campaign exists, so each copy fails at its start.
        For Each fall In {(knopf:=Haupt.mnu_backup, art:="radio_single"), (knopf:=Haupt.mnu_restore, art:="radio_campaign")}
            fall.knopf.PerformClick()
            Dim f = Application.OpenForms.OfType(Of Form).Single(Function(x) TypeOf x Is mldg_siko Or TypeOf x Is mldg_restore)
            ' Find with True also searches nested controls, so the radio button is found by name
            ' whichever of the two dialog types matched.
            CType(f.Controls.Find(fall.art, True).Single(), RadioButton).Checked = True
            Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(DialogResult.OK))
                CType(f.Controls("btn_ja"), Button).PerformClick()
                Assert.StartsWith("F E H L E R !: Es ist ein Fehler aufgetreten:", Assert.Single(w.Gesehen))
            End Using
            ' After the error, the dialog stays open and no success notice is shown.
            Assert.True(f.Visible)
            Assert.False(CalleFen.My.MyProject.Forms.mldg_backup_erfolg.Visible)
            f.Close()
        Next

        ' A kind whose folder is not set gets the notice before its old backup is deleted.
        Call New SyrinoINI(IniPfad).WertSchreiben("Directories", "COOP-Path", "")
        Anlegen("bak/Net/COOP/alt.mis")
        Haupt.mnu_backup.PerformClick()
        Dim siko = Application.OpenForms.OfType(Of mldg_siko).Single()
        siko.radio_coop.Checked = True
        siko.btn_ja.PerformClick()
        Assert.True(CalleFen.My.MyProject.Forms.mldg_zipfehler.Visible)
        CalleFen.My.MyProject.Forms.mldg_zipfehler.btn_ok.PerformClick()
        siko.Close()
        ' The old backup survives, so the notice came before anything was deleted.
        Assert.True(File.Exists(Datei("bak/Net/COOP/alt.mis")))
    End Sub

    <Fact>
    Public Sub OhneOrdner_ZeigenCacheBackupUndRestoreDenHinweis()
        ' At this point in the test, no folder has been set in the options.
        Haupt.strip_cachedel.PerformClick()
        Assert.True(CalleFen.My.MyProject.Forms.mldg_il2path.Visible)
        CalleFen.My.MyProject.Forms.mldg_il2path.Close()

        Anlegen("il2/Missions/s.mis")
        Dim opt = CalleFen.My.MyProject.Forms.frm_optionen
        opt.Show()
        ' Only the IL-2 folder is set; the backup folder stays empty, which triggers the notice
        ' for both commands.
        opt.txt_il2_missionsverzeichnis.Text = Path.Combine(Ordner, "il2")
        opt.btn_window_close.PerformClick()
        For Each knopf As ToolStripItem In {Haupt.mnu_backup, Haupt.mnu_restore}
            knopf.PerformClick()
            Dim f = Application.OpenForms.OfType(Of Form).Single(Function(x) TypeOf x Is mldg_siko Or TypeOf x Is mldg_restore)
            CType(f.Controls("btn_ja"), Button).PerformClick()
            Dim hinweis = CalleFen.My.MyProject.Forms.mldg_zipfehler
            Assert.True(hinweis.Visible)
            Assert.StartsWith("Das Missions- oder Backup-Verzeichnis ist nicht festgelegt!", hinweis.Label1.Text)
            Assert.True(f.Visible)
            hinweis.btn_ok.PerformClick()
            f.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Haupt.Dispose()
        ' The ini file is deleted so that the folders set by this test don't reach the next one.
        File.Delete(IniPfad)
        If Directory.Exists(Ordner) Then Directory.Delete(Ordner, True)
    End Sub
End Class
