Imports CalleFen

''' <summary>
''' xUnit builds a new instance for each test, so each test gets its own Ordner name and main
''' window. Dispose then deletes CalleFen.ini in the program folder, so the next test starts without
''' the values written here.
''' </summary>
Public Class OptionenTests
    Implements IDisposable

    Private ReadOnly IniPfad As String = Path.Combine(Programmordner, "CalleFen.ini")
    ''' <summary>
    ''' This folder is never created. The test only writes it into text boxes and the INI and
    ''' compares it as text.
    ''' </summary>
    Private ReadOnly Ordner As String = Path.Combine(Path.GetTempPath(), "cf_opt_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Haupt As New frm_mdiCalleFen

    ''' <summary>
    ''' Each call opens the INI afresh through a new SyrinoINI. The default "(fehlt)" tells a
    ''' missing key apart from a key whose value is empty.
    ''' </summary>
    Private Function Wert(sektion As String, schluessel As String) As String
        Return New SyrinoINI(IniPfad).WertLesen(sektion, schluessel, "(fehlt)", 1024)
    End Function

    <Fact>
    Public Sub Optionen_ZeigenDieOrdnerUndSchreibenAlleSchluessel()
        Dim ini As New SyrinoINI(IniPfad)
        ini.WertSchreiben("Directories", "Backup-Path", Ordner & "\bak")
        ini.WertSchreiben("Directories", "COOP-Path", Ordner & "\alt\COOP")
        ' Writing Backup-Path and COOP-Path before the form opens lets the asserts below show that
        ' the form fills its text boxes from the INI when it loads.
        Haupt.mnu_optionen.PerformClick()
        Dim opt = CalleFen.My.MyProject.Forms.frm_optionen
        Assert.True(opt.Visible)
        Assert.Equal(Ordner & "\bak", opt.txt_Backup_verzeichnis.Text)
        Assert.Equal(Ordner & "\alt\COOP", opt.txt_coop.Text)

        ' The IL-2 folder button stores the folder and its mission folders at once, even when its
        ' dialog is cancelled.
        opt.txt_il2_missionsverzeichnis.Text = Ordner
        Using w As New Dialogwaechter(Dialogwaechter.Ergebnis(DialogResult.Cancel))
            opt.btn_il2dir_select.PerformClick()
            Assert.Contains("Wählen Sie Ihr Missions-Verzeichnis", w.Gesehen.Single())
        End Using
        Assert.Equal(Ordner, Wert("Directories", "IL2-Path"))
        Assert.Equal(Ordner & "\Missions", Wert("Directories", "Missions-Path"))
        Assert.Equal(Ordner & "\Missions\Net\COOP", Wert("Directories", "COOP-Path"))
        Assert.Equal(Ordner & "\Missions\Single", Wert("Directories", "Single-Path"))
        Assert.Equal(Ordner & "\Missions\Campaign", Wert("Directories", "Campaign-Path"))
        Assert.Equal(Ordner & "\Missions\Net\Dogfight", Wert("Directories", "Gangbang-Path"))
        ' Cache-Path is still missing after the button click. It appears only after closing, so
        ' the close button writes a set of keys that the folder button does not.
        Assert.Equal("(fehlt)", Wert("Directories", "Cache-Path"))

        opt.txt_COD_verzeichnis.Text = Ordner & "\cod"
        opt.btn_window_close.PerformClick()
        Assert.True(opt.IsDisposed)
        Assert.Equal(Ordner & "\Missions\Net\Cache", Wert("Directories", "Cache-Path"))
        Assert.Equal(Ordner & "\cod", Wert("Directories", "COD-Path"))
        Assert.Equal(Ordner & "\bak", Wert("Directories", "Backup-Path"))
        ' Update-Path comes from the program folder, not from Ordner, even though the test never
        ' sets it.
        Assert.Equal(Programmordner & "\Update", Wert("Directories", "Update-Path"))
        ' Confini is built from the IL-2 folder chosen above.
        Assert.Equal(Ordner & "\conf.ini", Wert("Files", "Confini"))
    End Sub

    <Fact>
    Public Sub Optionen_OhneDieDreiHauptordner_SchreibenNichtsUndBleibenOffen()
        ' The toolbar entry opens the same options form as the menu. No folder has been written
        ' before this point.
        Haupt.strip_options.PerformClick()
        Dim opt = CalleFen.My.MyProject.Forms.frm_optionen
        opt.btn_window_close.PerformClick()
        Assert.True(opt.Visible)
        ' The INI must exist but be empty. With the three main folders blank, closing writes no
        ' key at all.
        Assert.Equal("", File.ReadAllText(IniPfad))
        ' The rejected close leaves the form open, so it has to be closed here.
        opt.Close()
    End Sub

    ''' <summary>
    ''' The window is disposed first and the INI deleted afterwards, so no test sees the settings of
    ''' another.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Haupt.Dispose()
        File.Delete(IniPfad)
    End Sub
End Class
