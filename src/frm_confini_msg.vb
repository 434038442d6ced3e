''' <summary>
''' Closes the message form when its OK button is clicked.
''' </summary>
Public Class frm_confini_msg

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Close()
    End Sub
End Class
