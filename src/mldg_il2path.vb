Public Class mldg_il2path

    ''' <summary>
    ''' OK is this notice's only action and just closes it; the folder itself is set in frm_optionen.
    ''' </summary>
    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Me.Close()
    End Sub
End Class
