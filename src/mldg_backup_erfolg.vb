Public Class mldg_backup_erfolg

    ''' <summary>
    ''' Shown after a backup or a restore has run; OK only closes it.
    ''' </summary>
    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Me.Close()
    End Sub
End Class
