''' <summary>
''' On load hands its labels lbl_titel, lbl_version and lbl_copy to frm_splash.InfoAnzeigen; btn_ok
''' only closes the form.
''' </summary>
Public Class frm_about

    Private Sub frm_about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frm_splash.InfoAnzeigen(lbl_titel, lbl_version, lbl_copy)
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Me.Close()
    End Sub
End Class
