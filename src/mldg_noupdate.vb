''' <summary>
''' Dialog whose OK button only closes it.
''' </summary>
Public Class mldg_noupdate

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Me.Close()
    End Sub
End Class
