Imports System.ComponentModel

Public Class mldg_siko
    ''' <summary>
    ''' The backup folder of the running backup, with \ as separator and no trailing one.
    ''' CopyFolderSiko skips it at every level, so a backup folder inside the missions tree is not
    ''' copied into itself.
    ''' </summary>
    Private Ziel As String
    ''' <summary>
    ''' Copies Path recursively into NewPath and creates NewPath when it is missing. Each file keeps
    ''' its name, so files from different levels never clash within one target folder.
    ''' </summary>
    Public Sub CopyFolderSiko(ByVal Path As String, ByVal NewPath As String, Optional ByVal OverWrite As Boolean = True)
        If Not System.IO.Directory.Exists(NewPath) Then
            System.IO.Directory.CreateDirectory(NewPath)
        End If
        Dim files() As String = System.IO.Directory.GetFiles(Path)
        Dim folders() As String = System.IO.Directory.GetDirectories(Path)
        Dim FileCount As Long
        Dim CountFolders As Long
        For FileCount = 0 To files.Length - 1
            If OverWrite Then
                ' The file name is taken with Path.GetFileName, e.g. "C:\M\a.mis" gives "a.mis".
                If System.IO.File.Exists(NewPath & "\" & System.IO.Path.GetFileName(files(FileCount))) Then
                    System.IO.File.Delete(NewPath & "\" & System.IO.Path.GetFileName(files(FileCount)))
                End If
            End If
            ' File.Copy is called without its overwrite flag and throws if the target file exists,
            ' so with OverWrite False an existing file raises an error.
            System.IO.File.Copy(files(FileCount), NewPath & "\" & System.IO.Path.GetFileName(files(FileCount)))
        Next
        Dim FolderCount As Long
        For FolderCount = 0 To folders.Length - 1
            ' Each subfolder is compared with Ziel, the backup's own folder, not with this level's
            ' NewPath; both with \ as separator and without case, as Windows names them.
            If Not String.Equals(folders(FolderCount).Replace("/", "\"), Ziel, StringComparison.OrdinalIgnoreCase) Then '1. verhindern, dass unterverzeichnis des neuen pfades ebenfalls in die rekursion gerät und somit ebenfalls kopiert wird 
                CopyFolderSiko(folders(FolderCount), NewPath & "\" & System.IO.Path.GetFileName(folders(FolderCount)), True)
            End If
            CountFolders = CountFolders + 1
            ' Each recursive call has its own CountFolders starting at 0. The bar therefore shows
            ' the subfolder index of the current level; Maximum is set to this level's count
            ' first, as a nested call has set it to its own.
            ProgressBar1.Maximum = folders.Length
            ProgressBar1.Value = CInt(CountFolders)
        Next

    End Sub


    Private Sub btn_ja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ja.Click
        ' Every failing statement is passed over and the handler goes on with the next one; a
        ' failed copy is then reported, and the dialog stays open.
        On Error Resume Next
        Dim sourcepath, BackupLocieren, BackupCoop, BackupCampaign, BackupDog, BackupSingle, targetpath, alteropath As String
        Dim oldCursor As Cursor = Cursor


        ' vorheriger cursor wird gespeichert

        Dim INIFile = My.Application.Info.DirectoryPath & "\CalleFen.ini"
        Dim NewSet As New SyrinoINI(INIFile)

        Dim MissionsPath = NewSet.WertLesen("Directories", "Missions-Path", "", 1024)
        BackupCoop = NewSet.WertLesen("Directories", "COOP-Path", "", 1024)
        BackupDog = NewSet.WertLesen("Directories", "Gangbang-Path", "", 1024)
        BackupCampaign = NewSet.WertLesen("Directories", "Campaign-Path", "", 1024)
        BackupSingle = NewSet.WertLesen("Directories", "Single-Path", "", 1024)
        BackupLocieren = NewSet.WertLesen("Directories", "Backup-Path", "", 1024)

        ' Without a missions or backup root there is nothing to copy from or into.
        If MissionsPath = "" Or BackupLocieren = "" Then
            mldg_zipfehler.Show()
            Exit Sub
        End If
        ' The same goes for a kind whose own folder is not set; this is found before its backup
        ' is emptied.
        If (radio_coop.Checked And BackupCoop = "") Or (radio_campaign.Checked And BackupCampaign = "") Or _
           (radio_dog.Checked And BackupDog = "") Or (radio_single.Checked And BackupSingle = "") Then
            mldg_zipfehler.Show()
            Exit Sub
        End If

        alteropath = MissionsPath ' neuorderner bezeichnung ersetzen, dies hier lassen!!!

        ' The radio buttons share one group box, so only one is checked. This is why each block
        ' below can read BackupLocieren as the root before it appends its own subfolder.
        If radio_alles.Checked = True Then
            ' Only files are deleted, and permanently, without the recycle bin. Subfolders stay
            ' behind empty.
            For Each pleasedie As String In My.Computer.FileSystem.GetFiles(BackupLocieren, FileIO.SearchOption.SearchAllSubDirectories, "*.*")
                My.Computer.FileSystem.DeleteFile(pleasedie, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)

            Next
            ' The folder is created in case it did not exist yet.
            My.Computer.FileSystem.CreateDirectory(BackupLocieren)
            alteropath = MissionsPath
        End If

        If radio_coop.Checked = True Then
            For Each pleasedie As String In My.Computer.FileSystem.GetFiles(BackupLocieren & "\Net\COOP", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
                My.Computer.FileSystem.DeleteFile(pleasedie, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
            Next

            My.Computer.FileSystem.CreateDirectory(BackupLocieren & "\Net\COOP")
            alteropath = BackupCoop
            ' The target is changed only after it has been emptied. The source is the path stored
            ' under its own ini key, not a subfolder of the missions path.
            BackupLocieren = BackupLocieren & "\Net\COOP"

        End If


        If radio_campaign.Checked = True Then
            For Each pleasedie As String In My.Computer.FileSystem.GetFiles(BackupLocieren & "\Campaign", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
                My.Computer.FileSystem.DeleteFile(pleasedie, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
            Next

            My.Computer.FileSystem.CreateDirectory(BackupLocieren & "\Campaign")
            alteropath = BackupCampaign
            BackupLocieren = BackupLocieren & "\Campaign"


        End If


        If radio_dog.Checked = True Then
            For Each pleasedie As String In My.Computer.FileSystem.GetFiles(BackupLocieren & "\Net\Dogfight", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
                My.Computer.FileSystem.DeleteFile(pleasedie, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)

            Next
            My.Computer.FileSystem.CreateDirectory(BackupLocieren & "\Net\Dogfight")
            alteropath = BackupDog
            BackupLocieren = BackupLocieren & "\Net\Dogfight"
        End If


        If radio_single.Checked = True Then
            For Each pleasedie As String In My.Computer.FileSystem.GetFiles(BackupLocieren & "\Single", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
                My.Computer.FileSystem.DeleteFile(pleasedie, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
            Next
            My.Computer.FileSystem.CreateDirectory(BackupLocieren & "\Single")
            alteropath = BackupSingle
            BackupLocieren = BackupLocieren & "\Single"

        End If

        sourcepath = alteropath
        targetpath = BackupLocieren


        Cursor = Cursors.WaitCursor ' Cursor wird geändert

        ' An empty source here would mean the type's ini key was not set, which the check above
        ' has already ruled out. Errors of the deletes above are cleared: a missing folder is
        ' fine there, and a file that could not be deleted fails the copy again.
        If sourcepath <> "" And targetpath <> "" Then

            Ziel = targetpath.Replace("/", "\").TrimEnd("\"c)
            Err.Clear()
            CopyFolderSiko(sourcepath, targetpath, True)
            If Err.Number <> 0 Then
                Cursor = oldCursor
                MsgBox("Es ist ein Fehler aufgetreten:" & vbNewLine & Err.Description, vbCritical, "F E H L E R !")
                Exit Sub
            End If

        Else
            Cursor = oldCursor
            mldg_zipfehler.Show()
            Exit Sub
        End If

        Cursor = oldCursor ' App wird abgearbeitet: Cursor wird auf den ursprünglicher zugriff gesetzt
        Me.Close() ' Meldung wird geschlossen
        mldg_backup_erfolg.Show() ' Meldung wird aufgerufen

    End Sub

    Private Sub SetProgressBarMax(ByVal n As Integer)
        If ProgressBar1.InvokeRequired Then
            ' Invoke runs the same method again on the thread that owns the bar.
            ProgressBar1.Invoke(New Action(Of Integer)(AddressOf SetProgressBarMax), New Object() {n})
        Else
            ProgressBar1.Value = 0
            ProgressBar1.Maximum = n
            ProgressBar1.Step = 1
        End If
    End Sub

    Private Sub ResetUI()
        ProgressBar1.Maximum = 1
        ProgressBar1.Value = 0
    End Sub
    Private Sub btn_nein_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_nein.Click
        Me.Close()
    End Sub

    Private Sub mldg_siko_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lbl_copy.Text = My.Settings.Copyright
        lbl_copy.Text = lbl_copy.Text.Replace("(c)", "©")
        ' A default choice guarantees that one of the branches in btn_ja_Click runs.
        radio_alles.Checked = True

    End Sub

#Region "thread"

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)
        ' Fix truncates toward zero, e.g. 250.9 becomes a 250 ms sleep.
        Dim i As Integer = Fix(e.Argument)
        e.Result = TimeConsumingOperation(worker, i)

        ' If the operation was canceled by the user, 
        ' set the DoWorkEventArgs.Cancel property to true.
        If worker.CancellationPending Then
            e.Cancel = True
        End If

    End Sub

    Private Sub backgroundWorker1_RunWorkerCompleted( _
        ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) _
        Handles BackgroundWorker1.RunWorkerCompleted

        If e.Cancelled Then
            MessageBox.Show("Operation was canceled")
        ElseIf e.Error IsNot Nothing Then
            Dim msg As String = String.Format("An error occurred: {0}", e.Error.Message)
            MessageBox.Show(msg)
        Else
            Dim msg As String = String.Format("Result = {0}", e.Result)
            MessageBox.Show(msg)
        End If

    End Sub

    Private Function TimeConsumingOperation( _
        ByVal bw As BackgroundWorker, _
        ByVal sleepPeriod As Integer) As Integer


        Dim result As Integer = 0

        Dim rand As Random = New Random()

        While (Not BackgroundWorker1.CancellationPending)

            Dim exit_flag As Boolean = False

            ' Next(3) returns 0, 1 or 2, and each case throws or leaves the loop, so it runs at
            ' most once.
            Select Case rand.Next(3)

                Case 0
                    ' Throwing an exception in this background thread
                    ' causes the RunWorkerCompleted event to report
                    ' an error

                    Throw New Exception( _
                        "An error condition occurred.")

                Case 1
                    System.Threading.Thread.Sleep(sleepPeriod)
                    Exit While

                Case 2

                    ' exit the loop
                    result = 23 ' Some arbitrary number
                    exit_flag = True
                    Exit While

                Case Else
                    Exit While
            End Select

        End While

        ' set the result of the operation
        ProgressBar1.Value = 0

        Return result

    End Function

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' ProgressPercentage must lie within the bar's Minimum and Maximum.
        ProgressBar1.Value = e.ProgressPercentage
    End Sub

#End Region

End Class
