' Restores backed-up mission files into the configured mission folders. The confirm handler reads
' the mission and backup directories from CalleFen.ini beside the executable. It maps the checked
' radio button to a backup subfolder and a target folder, then hands both to CopyFolderRestore.
' That method copies the files and recurses into subfolders while moving the progress bar.
' Afterwards an error message is shown, or the dialog closes and a success dialog opens.
Imports System.IO

Public Class mldg_restore

    ''' <summary>
    ''' Copies the files of Path first and then each subfolder by recursion, creating target folders
    ''' as needed. An exception from any copy leaves the call at once, and files copied before it
    ''' stay in place.
    ''' </summary>
    Public Sub CopyFolderRestore(ByVal Path As String, ByVal NewPath As String, Optional ByVal OverWrite As Boolean = True)
        'Rekursives Kopieren von Ordnern zwischen verschiedenen Laufwerken "CopyFolder"
        If Not Directory.Exists(NewPath) Then Directory.CreateDirectory(NewPath)
        Dim Files(), Dirs() As String
        Files = Directory.GetFiles(Path)
        Dirs = Directory.GetDirectories(Path)
        Dim FileCounter As Long
        For FileCounter = 0 To Files.Length - 1
            If OverWrite Then
                ' The target name is taken with Path.GetFileName, e.g.
                ' "C:\Bak\Single\m1.mis" gives "m1.mis". It is deleted first because File.Copy
                ' without an overwrite flag throws if the target exists.
                If File.Exists((NewPath & "\" & System.IO.Path.GetFileName(Files(FileCounter)))) Then
                    File.Delete((NewPath & "\" & System.IO.Path.GetFileName(Files(FileCounter))))
                End If
            End If
            File.Copy(Files(FileCounter), (NewPath & "\" & System.IO.Path.GetFileName(Files(FileCounter))))
        Next
        Dim DirCounter, Counter As Long
        For DirCounter = 0 To Dirs.Length - 1
            ' A subfolder that is itself the target is skipped, so a target lying directly inside
            ' the source is not copied into itself again and again.
            If Dirs(DirCounter) = NewPath Then
            Else
                ' The nested call takes the default OverWrite of True, not the value passed to
                ' this call.
                Call CopyFolderRestore(Dirs(DirCounter), (NewPath & "\" & System.IO.Path.GetFileName(Dirs(DirCounter))))
            End If
            Counter += 1
            ' Counter is local to each call, so the bar shows the position among the current
            ' folder's subfolders; Maximum is set to their count first, as a nested call has set
            ' it to its own.
            Me.ProgressBar1.Maximum = Dirs.Length
            Me.ProgressBar1.Value = Counter
        Next
    End Sub

    Private Sub btn_ja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ja.Click
        ' A failing step does not stop the rest; a failed copy is then reported, and the dialog
        ' stays open.
        On Error Resume Next
        Dim BackupPath, Pfad, COOPPath, GangbangPath, CampaignPath, SinglePath As String
        Dim Cur As Cursor = Me.Cursor
        Dim MPath As String = My.Application.Info.DirectoryPath & "\CalleFen.ini"
        Dim Ini As New SyrinoINI(MPath)
        Pfad = Ini.WertLesen("Directories", "Missions-Path", String.Empty, 1024)
        COOPPath = Ini.WertLesen("Directories", "COOP-Path", String.Empty, 1024)
        GangbangPath = Ini.WertLesen("Directories", "Gangbang-Path", String.Empty, 1024)
        CampaignPath = Ini.WertLesen("Directories", "Campaign-Path", String.Empty, 1024)
        SinglePath = Ini.WertLesen("Directories", "Single-Path", String.Empty, 1024)
        BackupPath = Ini.WertLesen("Directories", "Backup-Path", String.Empty, 1024)
        ' Only the mission and backup paths are checked here. If either is empty, the error dialog
        ' opens and nothing is copied.
        If Pfad = "" Or BackupPath = "" Then
            mldg_zipfehler.Show()
            Exit Sub
        End If
        Dim Path As String = BackupPath
        Dim RestorePath As String = Pfad

        ' The checks run in order, so if several options were checked, the last one wins. For
        ' example, with radio_coop and backup path D:\Bak, the source is D:\Bak\Net\COOP and the
        ' target is COOP-Path.
        If radio_alles.Checked = True Then
            Path = BackupPath
            RestorePath = Pfad
        End If
        If radio_coop.Checked = True Then
            Path = BackupPath & "\Net\COOP"
            RestorePath = COOPPath
        End If
        If radio_campaign.Checked = True Then
            Path = BackupPath & "\Campaign"
            RestorePath = CampaignPath
        End If
        If radio_dog.Checked = True Then
            Path = BackupPath & "\Net\Dogfight"
            RestorePath = GangbangPath
        End If
        If radio_single.Checked = True Then
            Path = BackupPath & "\Single"
            RestorePath = SinglePath
        End If


        Me.Cursor = Cursors.WaitCursor
        ' CopyFolderRestore has no handler of its own, so an exception stops the whole copy at the
        ' first failing file or folder. The next line still runs, which puts the cursor back
        ' before the error check.
        CopyFolderRestore(Path, RestorePath, True)
        Me.Cursor = Cur
        If Err.Number <> 0 Then
            MsgBox("Es ist ein Fehler aufgetreten:" & vbNewLine & Err.Description, vbCritical, "F E H L E R !")
            Exit Sub
        End If
        Me.Close()
        mldg_backup_erfolg.Show()



    End Sub

    Private Sub SetProgressBarMax(ByVal n As Integer)
        ' When called from another thread, the call is sent again through Invoke, so the bar is
        ' only changed on the thread that owns it.
        If Me.ProgressBar1.InvokeRequired = True Then
            Me.ProgressBar1.Invoke(New Action(Of Integer)(AddressOf SetProgressBarMax), New Object() {n})
        Else
            Me.ProgressBar1.Value = 0
            Me.ProgressBar1.Maximum = n
            Me.ProgressBar1.Step = 1
        End If
    End Sub

    Private Sub ResetUI()
        Me.ProgressBar1.Maximum = 1
        Me.ProgressBar1.Value = 0
    End Sub

    Private Sub btn_nein_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_nein.Click
        Me.Close()
    End Sub

    Private Sub mldg_restore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lbl_copy.Text = My.Settings.Copyright
        Me.lbl_copy.Text = Me.lbl_copy.Text.Replace("(c)", "©")
        ' A default choice means the restore starts with the whole backup selected, going to the
        ' mission path.
        radio_alles.Checked = True
    End Sub
End Class
