''' <summary>
''' Options dialog; the folder paths are kept in CalleFen.ini next to the executable and are
''' loaded into the text boxes on Load.
''' </summary>
Public Class frm_optionen
    ''' <summary>
    ''' Writes the chosen IL-2 folder to CalleFen.ini right away and does not wait for the close
    ''' button.
    ''' </summary>
    Private Sub btn_dir_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_il2dir_select.Click
        Dim ini As SyrinoINI

        Dim v_path As String

        ' The INI path is built from the executable's folder, so each handler reads and writes the
        ' same file.
        v_path = My.Application.Info.DirectoryPath & "\CalleFen.ini"

        ini = New SyrinoINI(v_path)

        Dim fd As New FolderBrowserDialog()
        fd.Description = "Wählen Sie Ihr Missions-Verzeichnis"

        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txt_il2_missionsverzeichnis.Text = fd.SelectedPath
        End If

        ' These writes run whether or not the dialog was confirmed, so cancelling rewrites the
        ' keys from whatever the text box holds. The sub-paths are appended to it, e.g. "C:\IL2"
        ' gives Missions-Path "C:\IL2\Missions" and COOP-Path "C:\IL2\Missions\Net\COOP".
        ini.WertSchreiben("Directories", "IL2-Path", txt_il2_missionsverzeichnis.Text)
        ini.WertSchreiben("Directories", "Missions-Path", txt_il2_missionsverzeichnis.Text & "\Missions")
        ini.WertSchreiben("Directories", "COOP-Path", txt_il2_missionsverzeichnis.Text & "\Missions\Net\COOP")
        ini.WertSchreiben("Directories", "Single-Path", txt_il2_missionsverzeichnis.Text & "\Missions\Single")
        ini.WertSchreiben("Directories", "Campaign-Path", txt_il2_missionsverzeichnis.Text & "\Missions\Campaign")
        ini.WertSchreiben("Directories", "Gangbang-Path", txt_il2_missionsverzeichnis.Text & "\Missions\Net\Dogfight")

        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Closes without saving the text boxes, but keys already written by the IL-2 folder button
    ''' stay in the file.
    ''' </summary>
    Private Sub btn_opt_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_opt_cancel.Click
        Me.Close()
    End Sub

    Private Sub frm_optionen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ini As SyrinoINI

        Dim v_path As String

        v_path = My.Application.Info.DirectoryPath & "\CalleFen.ini"

        ini = New SyrinoINI(v_path)

        Me.lbl_copy.Text = My.Settings.Copyright
        Me.lbl_copy.Text = Me.lbl_copy.Text.Replace("(c)", "©")

        ' Each key falls back to "" when it is not in the INI file, so a missing file leaves the
        ' boxes empty.
        Me.txt_il2_missionsverzeichnis.Text = ini.WertLesen("Directories", "IL2-Path", "", 1024)
        Me.txt_Backup_verzeichnis.Text = ini.WertLesen("Directories", "Backup-Path", "", 1024)
        Me.txt_COD_verzeichnis.Text = ini.WertLesen("Directories", "COD-Path", "", 1024)
        Me.txt_coop.Text = ini.WertLesen("Directories", "COOP-Path", "", 1024)
        Me.txt_single.Text = ini.WertLesen("Directories", "Single-Path", "", 1024)
        Me.txt_campaign.Text = ini.WertLesen("Directories", "Campaign-Path", "", 1024)
        Me.txt_gangbang.Text = ini.WertLesen("Directories", "Gangbang-Path", "", 1024)
        Me.txt_update.Text = ini.WertLesen("Directories", "Update-Path", "", 1024)

        ' With no stored update path, the box shows the Update folder beside the executable.
        ' Otherwise the stored value is read again and kept.
        If Me.txt_update.Text = "" Then
            Me.txt_update.Text = My.Application.Info.DirectoryPath & "\Update"
        Else
            Me.txt_update.Text = ini.WertLesen("Directories", "Update-Path", "", 1024)
        End If


    End Sub

    Private Sub btn_Backupdir_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Backupdir_select.Click

        ' Only fills the text box; the backup path reaches the INI file when the window-close
        ' button saves.
        Dim fd As New FolderBrowserDialog()
        fd.Description = "Wählen Sie Ihr Missionsbackup-Verzeichnis"

        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.txt_Backup_verzeichnis.Text = fd.SelectedPath
        End If

    End Sub

    Private Sub btn_window_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_window_close.Click

        Dim ini As SyrinoINI

        Dim v_path As String

        v_path = My.Application.Info.DirectoryPath & "\CalleFen.ini"

        ini = New SyrinoINI(v_path)

        ' An empty INI file is created first when none exists, so the writes below have a file to
        ' go into.
        If IO.File.Exists(v_path) = False Then
            IO.File.Create(v_path).Close()
        End If

        ' If all three main folder boxes are empty, nothing is saved and the form stays open.
        If Me.txt_il2_missionsverzeichnis.Text = "" And Me.txt_Backup_verzeichnis.Text = "" And Me.txt_COD_verzeichnis.Text = "" Then
            Exit Sub
        End If

        ' The game-related paths are derived from the IL-2 folder, with the Cache and Missions
        ' folders below it. COD, Backup and Update are saved exactly as typed.
        ini.WertSchreiben("Directories", "IL2-Path", Me.txt_il2_missionsverzeichnis.Text)
        ini.WertSchreiben("Directories", "Missions-Path", Me.txt_il2_missionsverzeichnis.Text & "\Missions")
        ini.WertSchreiben("Directories", "COOP-Path", Me.txt_il2_missionsverzeichnis.Text & "\Missions\Net\COOP")
        ini.WertSchreiben("Directories", "Single-Path", Me.txt_il2_missionsverzeichnis.Text & "\Missions\Single")
        ini.WertSchreiben("Directories", "Campaign-Path", Me.txt_il2_missionsverzeichnis.Text & "\Missions\Campaign")
        ini.WertSchreiben("Directories", "Gangbang-Path", Me.txt_il2_missionsverzeichnis.Text & "\Missions\Net\Dogfight")
        ini.WertSchreiben("Directories", "COD-Path", Me.txt_COD_verzeichnis.Text)
        ini.WertSchreiben("Directories", "Backup-Path", Me.txt_Backup_verzeichnis.Text)
        ini.WertSchreiben("Directories", "Cache-Path", Me.txt_il2_missionsverzeichnis.Text & "\Missions\Net\Cache")
        ini.WertSchreiben("Directories", "Update-Path", Me.txt_update.Text)

        ' Stored under the "Files" section and not "Directories": the conf.ini file inside the
        ' IL-2 folder.
        ini.WertSchreiben("Files", "Confini", Me.txt_il2_missionsverzeichnis.Text & "\conf.ini")

        ' The form closes only on this path, after every key has been written.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Like the backup button, this only fills the COD text box, and the value is saved on close.
    ''' </summary>
    Private Sub btn_COD_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_COD_select.Click

        Dim fd As New FolderBrowserDialog()
        fd.Description = "Wählen Sie Ihr Missionsbackup-Verzeichnis"

        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.txt_COD_verzeichnis.Text = fd.SelectedPath
        End If

    End Sub

    ''' <summary>
    ''' The chosen update folder replaces the default set on Load and is stored as Update-Path on
    ''' close.
    ''' </summary>
    Private Sub btn_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_update.Click

        Dim fd As New FolderBrowserDialog()
        fd.Description = "Wählen Sie Ihr Missionsbackup-Verzeichnis"

        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.txt_update.Text = fd.SelectedPath
        End If

    End Sub

End Class
