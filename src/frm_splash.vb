''' <summary>
''' Splash screen that My.Application shows while the main window starts.
''' </summary>
Public NotInheritable Class frm_splash

    ''' <summary>
    ''' Fills the title, version and copyright labels; frm_about shows the same three.
    ''' </summary>
    Friend Shared Sub InfoAnzeigen(ByVal lbl_titel As Label, ByVal lbl_version As Label, ByVal lbl_copy As Label)
        lbl_titel.Text = My.Application.Info.Title
        lbl_version.Text = "Version " & My.Application.Info.Version.ToString
        ' Turns "(c)" from the setting into the © sign, as the other forms do.
        lbl_copy.Text = My.Settings.Copyright.Replace("(c)", "©")
    End Sub

    Private Sub frm_splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InfoAnzeigen(lbl_titel, lbl_version, lbl_copy)
    End Sub
End Class
