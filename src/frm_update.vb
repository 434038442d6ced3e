Imports System.Net

''' <summary>
''' Compares the version text at My.Settings.update with My.Settings.VersionNR as soon as the window
''' shows, hands on to mldg_update or mldg_noupdate, and closes.
''' </summary>
Public Class frm_update

    Private Sub frm_update_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Refresh()
        Try
            Dim Neu As String = New WebClient().DownloadString(My.Settings.update)
            If New Version(Neu.Trim()) > New Version(My.Settings.VersionNR) Then
                mldg_update.Show()
            Else
                mldg_noupdate.Show()
            End If
        Catch ex As Exception
            MsgBox("Die Update-Prüfung ist fehlgeschlagen:" + vbNewLine + ex.Message, vbCritical, "F E H L E R !")
        End Try
        Me.Close()
    End Sub
End Class
