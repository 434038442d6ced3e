Imports CalleFen

''' <summary>
''' xUnit makes a new instance for each test, so every test uses its own temporary file name.
''' </summary>
Public Class SyrinoINITests
    Private ReadOnly Pfad As String = Path.Combine(Path.GetTempPath(), "syrino_" & Guid.NewGuid().ToString("N") & ".ini")

    <Fact>
    Public Sub FehlendeDateiSektionOderSchluessel_GebenDenStandard()
        Dim ini As New SyrinoINI(Pfad)
        ' The file does not exist yet, so the default comes back.
        Assert.Equal("std", ini.WertLesen("Directories", "Missions-Path", "std", 1024))
        File.WriteAllText(Pfad, "[Directories]" & vbCrLf & "Cache-Path=C:\c" & vbCrLf)
        ' Here the file exists, but the [Files] section is missing. On the next line the section
        ' is present and the key is missing. Both cases give the default.
        Assert.Equal("std", ini.WertLesen("Files", "Confini", "std", 1024))
        Assert.Equal("std", ini.WertLesen("Directories", "Missions-Path", "std", 1024))
        ' Names ignore case, and the value is cut to size - 1 characters.
        Assert.Equal("C:\c", ini.WertLesen("directories", "CACHE-PATH", "", 1024))
        ' A size of 3 leaves 2 characters, so "C:\c" becomes "C:".
        Assert.Equal("C:", ini.WertLesen("Directories", "Cache-Path", "", 3))
    End Sub

    <Fact>
    Public Sub Schreiben_LegtAnUndBehaeltDieAnderenZeilen()
        Dim ini As New SyrinoINI(Pfad)
        ini.WertSchreiben("Directories", "IL2-Path", "C:\IL2")
        File.AppendAllText(Pfad, ";Kommentar" & vbCrLf & "[Files]" & vbCrLf & "Confini=C:\IL2\conf.ini" & vbCrLf)
        ini.WertSchreiben("Directories", "Backup-Path", "D:\B")
        ' Lower-case names overwrite the existing IL2-Path line in place. Backup-Path was added
        ' inside [Directories], after the comment and before [Files], so other lines keep their
        ' order.
        ini.WertSchreiben("directories", "il2-path", "E:\IL2")
        Assert.Equal({"[Directories]", "IL2-Path=E:\IL2", ";Kommentar", "Backup-Path=D:\B", "[Files]", "Confini=C:\IL2\conf.ini"},
                     File.ReadAllLines(Pfad))
        ' A new instance reads the file again, so the value has reached the disk.
        Assert.Equal("E:\IL2", New SyrinoINI(Pfad).WertLesen("Directories", "IL2-Path", "", 1024))
        File.Delete(Pfad)
    End Sub
End Class
