Public Class mldg_karte

    ''' <summary>
    ''' Shown by frm_mission when OK is pressed with no map chosen; the picker stays open behind it.
    ''' </summary>
    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Me.Close()
    End Sub
End Class
