' MDI parent window for an editor of .properties files. It opens frm_editor children for new or
' existing files, arranges or closes those children, and asks for confirmation before exiting
' while any child is still open. Menu and toolbar items open tool windows, and several toolbar
' handlers simply forward to the matching menu handler. State shared across handlers is the
' untitled-document counter, set on Load and advanced for each new document, and the start folder
' for opening files, taken from My.Settings.Startpfad or, failing that, from CalleFen.ini in the
' application folder.
Partial Public Class frm_mdiCalleFen

    Private Sicherheitsabfrage As String = "Datei speichern bevor die nächste Aktion ausgeführt wird?"
    ''' <summary>
    ''' The dialogs are fields, so one instance is reused for every open; OpenFile sets all its
    ''' options again before each ShowDialog.
    ''' </summary>
    Private Speichern As New SaveFileDialog
    Private öffnen As New OpenFileDialog
    Private Const Help As String = "CalleFen.chm"
    Private il2_reg32 As Microsoft.Win32.RegistryKey
    Private il2_reg64 As Microsoft.Win32.RegistryKey
    Dim value As String
    Dim Komplett As String
    Dim Antwort As MsgBoxResult
    Dim temp_prop_s As String
    Dim temp_prop_oe As String
    ''' <summary>
    ''' Numbers untitled documents. Load sets it to 1 and ShowNewForm adds one after each use, so
    ''' the first new document gets 1 and the second gets 2.
    ''' </summary>
    Dim myUnbekanntesDokumentZähler As Integer

#Region "Dateimenü"
    ''' <summary>
    ''' Each click creates a separate editor child. The current counter is passed before the
    ''' increment, so numbers are not repeated while the application runs.
    ''' </summary>
    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs) Handles mnu_neu.Click, strip_new.Click
        Dim ChildForm As New frm_editor
        ChildForm.MdiParent = Me
        ChildForm.NeuesTextdokument(myUnbekanntesDokumentZähler)
        'Zähler aktualisiert
        myUnbekanntesDokumentZähler += 1
    End Sub

    Private Sub OpenFile(ByVal sender As Object, ByVal e As EventArgs) Handles mnu_open.Click, strip_open.Click
        Dim eddini As New SyrinoINI(My.Application.Info.DirectoryPath & "\" & "CalleFen.ini")
        Dim output1 As String
        Dim DialogResult As System.Windows.Forms.DialogResult
        ' The saved setting wins over the ini entry. Once a file from folder X has been opened,
        ' Startpfad holds X and Missions-Path is no longer read.
        If My.Settings.Startpfad <> "" Then
            output1 = My.Settings.Startpfad
        Else
            output1 = eddini.WertLesen("Directories", "Missions-Path", "", 1024)
        End If

        ' With neither a setting nor an ini value, the path notice is shown and no dialog or child
        ' is created.
        If output1 = "" Then
            mldg_il2path.Show()
            Exit Sub

        Else
            With öffnen
                .CheckFileExists = True
                .CheckPathExists = True
                .DefaultExt = "*.properties"
                .Filter = "Properties-Dateien (*.properties)|*.properties"
                .InitialDirectory = output1
                .RestoreDirectory = True
                DialogResult = .ShowDialog
                ' Cancelling returns before any editor is created. CheckFileExists means a file
                ' name only gets through if that file exists.
                If DialogResult = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
                Dim ChildForm As New frm_editor
                ChildForm.MdiParent = Me
                ChildForm.TextdokumentÖffnen(öffnen.FileName)
                ' Replace removes every occurrence of ".properties", not just the extension:
                ' "a.properties\b.properties" becomes "a\b".
                temp_prop_oe = öffnen.FileName.Replace(".properties", "")
                ' This stores the folder of the chosen file, which the next open passes as
                ' InitialDirectory.
                My.Settings.Startpfad = System.IO.Path.GetDirectoryName(öffnen.FileName)
                Me.Show()
            End With
        End If
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_exit.Click
        Me.Close()
    End Sub

    Protected Overrides Sub OnFormClosing(ByVal e As System.Windows.Forms.FormClosingEventArgs)
        Dim Result As DialogResult
        ' The base call comes first, so FormClosing handlers attached elsewhere run before this
        ' prompt.
        MyBase.OnFormClosing(e)
        ' Find out if any MDI child forms are open and if so, confirm the app exit.
        If Me.MdiChildren IsNot Nothing AndAlso _
            Me.MdiChildren.Length > 0 Then
            Dim openForms As String = ""
            Dim openForm As Form

            ' Build a string that lists all the open MDI child forms.
            For Each openForm In Me.MdiChildren()
                ' Each child's window title goes on its own line of the prompt.
                openForms += openForm.Text & vbCrLf
            Next openForm

            ' Show the list.
            Result = MessageBox.Show("Folgende Fenster sind noch geöffnet:" & vbCrLf & vbCrLf & openForms & _
                    vbCrLf & vbCrLf & "Soll die Anwendung dennoch geschlossen werden?", _
                     "Anwendung schließen:", MessageBoxButtons.YesNo, _
                     MessageBoxIcon.Question, _
                     MessageBoxDefaultButton.Button2)
            ' Button2 (No) is the default, so pressing Enter keeps the application open; only No
            ' sets Cancel.
            If Result = DialogResult.No Then
                ' Cancel the FormClosing event.
                e.Cancel = True
            End If
        End If
    End Sub
#End Region

#Region "Fenstermenü"
    Private Sub Anordnung(ByVal sender As Object, ByVal e As EventArgs) Handles mnu_ueberlappend_fenster.Click, mnu_vertikal_fenster.Click, mnu_horiontal_fenster.Click
        ' One handler serves three menu items, matched by identity of sender. Any sender other
        ' than the first two falls through to TileVertical.
        If sender Is mnu_ueberlappend_fenster Then
            LayoutMdi(MdiLayout.Cascade)
        ElseIf sender Is mnu_horiontal_fenster Then
            LayoutMdi(MdiLayout.TileHorizontal)
        Else
            LayoutMdi(MdiLayout.TileVertical)
        End If
    End Sub
#End Region


    Private Sub mnu_inhalt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_inhalt.Click, strip_help.Click
        ' The help file is resolved against the application folder, not the current directory, and
        ' shown by the help viewer (under Mono the one named by MONO_HELP_VIEWER).
        System.Windows.Forms.Help.ShowHelp(Me, My.Application.Info.DirectoryPath & "\" & Help)
    End Sub

    Private Sub mnu_ueber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_ueber.Click
        ' Uses the default form instance. Show is modeless, so the main window stays usable.
        frm_about.Show()
    End Sub


    Private Sub strip_cascade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_cascade.Click
        LayoutMdi(MdiLayout.Cascade)
    End Sub


    Private Sub strip_vertikal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_vertikal.Click
        LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub strip_horizontal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_horizontal.Click
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub strip_minimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_icons.Click, mnu_icons.Click
        ' ArrangeIcons only lines up minimized children; normal and maximized windows are left as
        ' they are.
        LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub mnu_alle_schliessen_fenster_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_alle_schliessen_fenster.Click, strip_close_all.Click
        Dim ChildForm As Form
        ' MdiChildren returns an array, so closing forms inside the loop does not change the
        ' collection being iterated.
        For Each ChildForm In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    Private Sub frm_mdiCalleFen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The counter is set here rather than at declaration, so numbering starts at 1 once the
        ' form is loaded.
        myUnbekanntesDokumentZähler = 1
        mnu_linie_2.Visible = False
    End Sub

    Private Sub mnu_optionen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_optionen.Click
        frm_optionen.Show()
    End Sub

    Private Sub mnu_spenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_spenden.Click
        frm_spende.Show()
    End Sub


    Private Sub mnu_confini_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_confini.Click
        frm_confini.Show()
    End Sub

    Private Sub mnu_convert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_convert.Click
        frm_converter.Show()
    End Sub

    Private Sub mnu_backup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_backup.Click
        mldg_siko.Show()
    End Sub

    Private Sub mnu_cache_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_cache.Click
        Dim eddini As New SyrinoINI(My.Application.Info.DirectoryPath & "\" & "CalleFen.ini")
        ' Unlike OpenFile, the cache folder comes only from the ini file; My.Settings is not
        ' checked.
        Dim output As String = eddini.WertLesen("Directories", "Cache-Path", "", 1024)
        If output = "" Then
            mldg_il2path.Show()
            Exit Sub
        Else
            Dim strDatei As String
            ' The search is recursive but deletes files only, so subfolders stay.
            ' DeletePermanently skips the recycle bin. With ThrowException, cancelling an error
            ' dialog raises an exception that ends the loop before the success message.
            For Each strDatei In My.Computer.FileSystem.GetFiles(output, FileIO.SearchOption.SearchAllSubDirectories, "*.*")
                My.Computer.FileSystem.DeleteFile(strDatei, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
            Next
            ' Reached only when the loop finishes, which includes an empty cache folder with
            ' nothing deleted.
            MsgBox("Cache erfolgreich geleert!", , "Aktion erfolgreich")
        End If
    End Sub

    Private Sub strip_backup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_backup.Click
        ' The toolbar handlers below forward to the menu handlers, so a change to a mnu_ method
        ' affects both entry points.
        mnu_backup_Click(sender, e)
    End Sub

    Private Sub strip_confini_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_confini.Click
        mnu_confini_Click(sender, e)
    End Sub

    Private Sub strip_codconv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_codconv.Click
        mnu_convert_Click(sender, e)
    End Sub

    Private Sub strip_cachedel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_cachedel.Click
        mnu_cache_Click(sender, e)
    End Sub

    Private Sub mnu_restore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_restore.Click
        mldg_restore.Show()
    End Sub

    Private Sub strip_restore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_restore.Click
        mnu_restore_Click(sender, e)
    End Sub

    Private Sub strip_options_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_options.Click
        mnu_optionen_Click(sender, e)
    End Sub

    Private Sub mnu_browser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_browser.Click
        frm_browser.Show()
    End Sub

    Private Sub strip_browser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strip_browser.Click
        mnu_browser_Click(sender, e)
    End Sub

    Private Sub AufUpdatePrüfenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_update.Click
        ' Shown modeless through its default instance, like the other tool windows.
        frm_update.Show()
    End Sub
End Class
