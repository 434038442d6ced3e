''' <summary>
''' Closes this window when btn_ok is clicked; nothing else happens here.
''' </summary>
Public Class mldg_zipfehler

    Private Sub btn_ok_Click(sender As System.Object, e As System.EventArgs) Handles btn_ok.Click
        Me.Close()
    End Sub
End Class
