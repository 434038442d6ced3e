Imports System.ComponentModel
Imports System.IO
Imports System.Net
Public Class mldg_update
    Private WithEvents httpclient As WebClient

    Private dir As String

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        ' Zuerst einen EInstallpfad für das Update abfragen
        Dim my_path As String = My.Application.Info.DirectoryPath + "\CalleFen.ini"
        Dim ini_datei As SyrinoINI = New SyrinoINI(my_path)
        Dim folder_dialog As FolderBrowserDialog = New FolderBrowserDialog()
        Dim u_path As String = ini_datei.WertLesen("Directories", "Update-Path", "", 1024)
        If u_path <> "" Then
            dir = u_path + "\PropSyrino_Setup.msi"
        Else
            folder_dialog.Description = "Wählen Sie das Zielverzeichnis für das Update"

            If folder_dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                u_path = folder_dialog.SelectedPath
            Else
                ' Without a chosen folder nothing is stored and nothing is downloaded.
                Exit Sub
            End If

            ini_datei.WertSchreiben("Directories", "Update-Path", u_path)

            dir = u_path + "\PropSyrino_Setup.msi"
        End If

        'Download starten
        DL_Progress.Show()
        lbl_fortschritt.Show()
        lbl_ueberschrift.Show()

        If File.Exists(dir) Then
            File.Delete(dir)
        End If

        Try
            httpclient = New WebClient()
            Dim my_url As String = My.Settings.update_file
            Application.DoEvents()
            httpclient.DownloadFileAsync(New System.Uri(my_url), dir)
            Application.DoEvents()
        Catch ex As Exception
            MsgBox("Es ist ein Fehler aufgetreten:" + vbNewLine + ex.ToString(), vbCritical, "F E H L E R !")
        End Try
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

    Private Sub mldg_update_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        DL_Progress.Hide()
        lbl_fortschritt.Hide()
        lbl_ueberschrift.Hide()
    End Sub
    ''' <summary>
    ''' Wird aufgerufen, wenn der Download des Updates komplett ist.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub httpclient_DownloadFileCompleted(sender As Object, e As AsyncCompletedEventArgs) Handles httpclient.DownloadFileCompleted
        ' Each OK click makes its own client; the finished one is released here.
        DirectCast(sender, WebClient).Dispose()
        ' A failed download is reported as an error, and the dialog stays open.
        If e.Error IsNot Nothing Then
            MsgBox("Es ist ein Fehler aufgetreten:" + vbNewLine + e.Error.Message, vbCritical, "F E H L E R !")
            Exit Sub
        End If
        ' Hier nun die Info ausgeben, dass Downloa erfolgreich war und das Update installiert werden kann.
        Dim my_path As String = My.Application.Info.DirectoryPath + "\CalleFen.ini"
        Dim ini_datei As SyrinoINI = New SyrinoINI(my_path)
        Dim u_path As String = ini_datei.WertLesen("Directories", "Update-Path", "", 1024)
        MsgBox("Das Update wurde im voreingestellten Verzeichnis" + _
               vbCrLf + u_path + vbCrLf + _
               "Beenden Sie das Progremm," + vbCrLf + _
               "deinstallieren Sie es und führen Sie das Update aus!", _
               vbInformation, "Download erfolgreich")

        Me.Close()
    End Sub

    Private Sub httpclient_DownloadProgressChanged(sender As Object, e As DownloadProgressChangedEventArgs) Handles httpclient.DownloadProgressChanged
        Dim max As Double
        Dim akt As Double

        DL_Progress.Value = e.ProgressPercentage

        max = e.TotalBytesToReceive / 1024
        akt = e.BytesReceived / 1024
        lbl_fortschritt.Text = akt & " KB von " & max & " KB erhalten."
    End Sub

End Class
