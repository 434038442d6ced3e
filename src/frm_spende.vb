Public Class frm_spende

    ''' <summary>
    ''' Only asks for a donation; nothing is paid from here, and OK just closes it.
    ''' </summary>
    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Me.Close()
    End Sub
End Class
