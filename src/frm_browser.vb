Public Class frm_browser

    ''' <summary>
    ''' Runs once when the form loads. Captions are assigned only here, so a caption changed in
    ''' settings later appears only after the form is loaded again. The click handlers below pick up
    ''' changed addresses immediately instead.
    ''' </summary>
    Private Sub frm_browser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_copy.Text = My.Settings.Copyright                               'Copyright
        ' String.Replace is case-sensitive, so only the lowercase "(c)" becomes the © sign. For
        ' example, "(c) Team" turns into "© Team", while a stored "(C) Team" stays as written.
        lbl_copy.Text = lbl_copy.Text.Replace("(c)", "©")                   'Copyright
        btn_wurzel.Text = My.Settings.wurzelsite_btn
        ' Startup uses the same startsite setting as Button28, so that button leads back to the
        ' page opened here, provided the setting has not changed in between.
        IL2Browser.Navigate(My.Settings.startsite)
        ' Buttons 1 to 28 all follow one rule: the caption comes from a setting ending in _btn,
        ' and the matching click handler navigates to the setting of the same name without that
        ' suffix. For example, Button3 shows awar_btn and opens awar. Keep both settings in step
        ' when adding or renaming a button.
        Button1.Text = My.Settings.aaa_btn                                  'Buttonbeschriftung IL2 bearbeiten
        Button2.Text = My.Settings.adlertag_btn                             'Buttonbeschriftung IL2 bearbeiten
        Button3.Text = My.Settings.awar_btn                                 'Buttonbeschriftung IL2 bearbeiten
        Button4.Text = My.Settings.combat_btn                               'Buttonbeschriftung IL2 bearbeiten
        Button5.Text = My.Settings.fmb_btn                                  'Buttonbeschriftung IL2 bearbeiten
        Button6.Text = My.Settings.fmbtut_btn                               'Buttonbeschriftung IL2 bearbeiten
        Button7.Text = My.Settings.jg27_btn                                 'Buttonbeschriftung IL2 bearbeiten
        Button8.Text = My.Settings.jg5_btn                                  'Buttonbeschriftung IL2 bearbeiten
        Button9.Text = My.Settings.jsgme_btn                                'Buttonbeschriftung IL2 bearbeiten
        Button10.Text = My.Settings.kf13_btn                                'Buttonbeschriftung IL2 bearbeiten
        Button11.Text = My.Settings.kg26_btn                                'Buttonbeschriftung IL2 bearbeiten
        Button12.Text = My.Settings.lowengrin_btn                           'Buttonbeschriftung IL2 bearbeiten
        Button13.Text = My.Settings.luft_btn                                'Buttonbeschriftung IL2 bearbeiten
        Button14.Text = My.Settings.m4_btn                                  'Buttonbeschriftung IL2 bearbeiten
        Button15.Text = My.Settings.netwings_btn                            'Buttonbeschriftung IL2 bearbeiten
        Button16.Text = My.Settings.pacghost_btn                            'Buttonbeschriftung IL2 bearbeiten
        Button17.Text = My.Settings.pbunker_btn                             'Buttonbeschriftung IL2 bearbeiten
        Button18.Text = My.Settings.rafiger_btn                             'Buttonbeschriftung IL2 bearbeiten
        Button19.Text = My.Settings.rcaf_btn                                'Buttonbeschriftung IL2 bearbeiten
        Button20.Text = My.Settings.seow_btn                                'Buttonbeschriftung IL2 bearbeiten
        Button21.Text = My.Settings.simhq_btn                               'Buttonbeschriftung IL2 bearbeiten
        Button22.Text = My.Settings.simout_btn                              'Buttonbeschriftung IL2 bearbeiten
        Button23.Text = My.Settings.stumowiki_btn                           'Buttonbeschriftung IL2 bearbeiten
        Button24.Text = My.Settings.sturmo_btn                              'Buttonbeschriftung IL2 bearbeiten
        Button25.Text = My.Settings.maddox_btn                              'Buttonbeschriftung IL2 bearbeiten
        Button26.Text = My.Settings.ubi_btn                                 'Buttonbeschriftung IL2 bearbeiten
        Button27.Text = My.Settings.ubiftp_btn                              'Buttonbeschriftung IL2 bearbeiten
        ' Button28 is labelled from startsite_btn and, like the startup navigation, opens the
        ' startsite setting.
        Button28.Text = My.Settings.startsite_btn
    End Sub

    ''' <summary>
    ''' Each ButtonN_Click reads its address from My.Settings when clicked rather than keeping a
    ''' copy. An address changed in the settings while this form is open therefore takes effect on
    ''' the next click without reloading the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        IL2Browser.Navigate(My.Settings.aaa)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        IL2Browser.Navigate(My.Settings.adlertag)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        IL2Browser.Navigate(My.Settings.awar)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        IL2Browser.Navigate(My.Settings.combat)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        IL2Browser.Navigate(My.Settings.fmb)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        IL2Browser.Navigate(My.Settings.fmbtut)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        IL2Browser.Navigate(My.Settings.jg27)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        IL2Browser.Navigate(My.Settings.jg5)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        IL2Browser.Navigate(My.Settings.jsgme)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        IL2Browser.Navigate(My.Settings.kf13)

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        IL2Browser.Navigate(My.Settings.kg26)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        IL2Browser.Navigate(My.Settings.lowengrin)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        IL2Browser.Navigate(My.Settings.luft)
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        IL2Browser.Navigate(My.Settings.m4)
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        IL2Browser.Navigate(My.Settings.netwings)
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        IL2Browser.Navigate(My.Settings.pacghost)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        IL2Browser.Navigate(My.Settings.pbunker)
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        IL2Browser.Navigate(My.Settings.rafiger)
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        IL2Browser.Navigate(My.Settings.rcaf)
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        IL2Browser.Navigate(My.Settings.seow)
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        IL2Browser.Navigate(My.Settings.simhq)
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        IL2Browser.Navigate(My.Settings.simout)
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        IL2Browser.Navigate(My.Settings.stumowiki)
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        IL2Browser.Navigate(My.Settings.sturmo)
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        IL2Browser.Navigate(My.Settings.maddox)

    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        IL2Browser.Navigate(My.Settings.ubi)
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        IL2Browser.Navigate(My.Settings.ubiftp)
    End Sub

    ''' <summary>
    ''' Navigates to the address loaded when the form opened, giving the user a way back to the
    ''' start page.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        IL2Browser.Navigate(My.Settings.startsite)
    End Sub

    ''' <summary>
    ''' Show is modeless and uses the Visual Basic default instance of frm_il2browser_opt. This form
    ''' stays usable while the options form is open, and repeated clicks show that same instance
    ''' while it is still open rather than creating new ones.
    ''' </summary>
    Private Sub mnu_optionen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_optionen.Click
        frm_il2browser_opt.Show()
    End Sub

    ''' <summary>
    ''' btn_wurzel sits outside the numbered series but uses the same pairing: its caption comes
    ''' from wurzelsite_btn at load, and its target comes from wurzelsite at click time.
    ''' </summary>
    Private Sub btn_wurzel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_wurzel.Click
        IL2Browser.Navigate(My.Settings.wurzelsite)
    End Sub

End Class
