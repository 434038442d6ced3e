''' <summary>
''' Options dialog for editing the application's stored link settings: on load it copies each
''' My.Settings value into a text box, and OK copies back only the boxes the user edited, then
''' closes. The boxes form two parallel columns in the same alphabetical order. TextBox1 to
''' TextBox29 hold the settings ending in _btn, and TextBox30 to TextBox58 hold the settings with
''' the same stem and no suffix, so a box and the box 29 places later belong to the same entry.
''' Cancel or Escape closes the dialog without writing anything.
''' </summary>
Public Class frm_il2browser_opt

    ''' <summary>
    ''' Fills every box from My.Settings each time the form loads, so the dialog starts from the
    ''' currently stored values rather than from designer text.
    ''' </summary>
    Private Sub frm_il2browser_opt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lbl_copy.Text = My.Settings.Copyright
        ' Setting btn_cancel as the form's CancelButton makes the Escape key run btn_cancel_Click,
        ' which closes the form without touching the settings.
        Me.CancelButton = Me.btn_cancel

        ' In the first column the setting name is the stem plus _btn. For example, TextBox7 gets
        ' jg27_btn and its partner TextBox36 (7 + 29) gets jg27.
        TextBox1.Text = My.Settings.aaa_btn
        TextBox2.Text = My.Settings.adlertag_btn
        TextBox3.Text = My.Settings.awar_btn
        TextBox4.Text = My.Settings.combat_btn
        TextBox5.Text = My.Settings.fmb_btn
        TextBox6.Text = My.Settings.fmbtut_btn
        TextBox7.Text = My.Settings.jg27_btn
        TextBox8.Text = My.Settings.jg5_btn
        TextBox9.Text = My.Settings.jsgme_btn
        TextBox10.Text = My.Settings.kf13_btn
        TextBox11.Text = My.Settings.kg26_btn
        TextBox12.Text = My.Settings.lowengrin_btn
        TextBox13.Text = My.Settings.luft_btn
        TextBox14.Text = My.Settings.m4_btn
        TextBox15.Text = My.Settings.maddox_btn
        TextBox16.Text = My.Settings.netwings_btn
        TextBox17.Text = My.Settings.pacghost_btn
        TextBox18.Text = My.Settings.pbunker_btn
        TextBox19.Text = My.Settings.rafiger_btn
        TextBox20.Text = My.Settings.rcaf_btn
        TextBox21.Text = My.Settings.seow_btn
        TextBox22.Text = My.Settings.simhq_btn
        TextBox23.Text = My.Settings.simout_btn
        ' This slot gets a fixed German label instead of a setting. The value of the startsite row
        ' is in TextBox53 in the second column.
        TextBox24.Text = "Startseite ändern:"
        TextBox25.Text = My.Settings.stumowiki_btn
        TextBox26.Text = My.Settings.sturmo_btn
        TextBox27.Text = My.Settings.ubi_btn
        TextBox28.Text = My.Settings.ubiftp_btn
        TextBox29.Text = My.Settings.wurzelsite_btn

        ' This is the second column, in the same order as the first. Its 24th box, TextBox53, is
        ' loaded from startsite.
        TextBox30.Text = My.Settings.aaa
        TextBox31.Text = My.Settings.adlertag
        TextBox32.Text = My.Settings.awar
        TextBox33.Text = My.Settings.combat
        TextBox34.Text = My.Settings.fmb
        TextBox35.Text = My.Settings.fmbtut
        TextBox36.Text = My.Settings.jg27
        TextBox37.Text = My.Settings.jg5
        TextBox38.Text = My.Settings.jsgme
        TextBox39.Text = My.Settings.kf13
        TextBox40.Text = My.Settings.kg26
        TextBox41.Text = My.Settings.lowengrin
        TextBox42.Text = My.Settings.luft
        TextBox43.Text = My.Settings.m4
        TextBox44.Text = My.Settings.maddox
        TextBox45.Text = My.Settings.netwings
        TextBox46.Text = My.Settings.pacghost
        TextBox47.Text = My.Settings.pbunker
        TextBox48.Text = My.Settings.rafiger
        TextBox49.Text = My.Settings.rcaf
        TextBox50.Text = My.Settings.seow
        TextBox51.Text = My.Settings.simhq
        TextBox52.Text = My.Settings.simout
        TextBox53.Text = My.Settings.startsite
        TextBox54.Text = My.Settings.stumowiki
        TextBox55.Text = My.Settings.sturmo
        TextBox56.Text = My.Settings.ubi
        TextBox57.Text = My.Settings.ubiftp
        TextBox58.Text = My.Settings.wurzelsite

    End Sub

    ''' <summary>
    ''' Writes back only the boxes whose Modified flag is set. Typing by the user sets the flag,
    ''' while the Text assignments in Load leave it clear. Untouched entries keep their stored value
    ''' exactly, and a box the user emptied is saved as an empty string.
    ''' </summary>
    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click

        ' TextBox53 is the only second-column box handled outside its run, which is why it is
        ' skipped between TextBox52 and TextBox54 below.
        If TextBox53.Modified Then My.Settings.startsite = TextBox53.Text

        If TextBox1.Modified Then My.Settings.aaa_btn = TextBox1.Text
        If TextBox2.Modified Then My.Settings.adlertag_btn = TextBox2.Text
        If TextBox3.Modified Then My.Settings.awar_btn = TextBox3.Text
        If TextBox4.Modified Then My.Settings.combat_btn = TextBox4.Text
        If TextBox5.Modified Then My.Settings.fmb_btn = TextBox5.Text
        If TextBox6.Modified Then My.Settings.fmbtut_btn = TextBox6.Text
        If TextBox7.Modified Then My.Settings.jg27_btn = TextBox7.Text
        If TextBox8.Modified Then My.Settings.jg5_btn = TextBox8.Text
        If TextBox9.Modified Then My.Settings.jsgme_btn = TextBox9.Text
        If TextBox10.Modified Then My.Settings.kf13_btn = TextBox10.Text
        If TextBox11.Modified Then My.Settings.kg26_btn = TextBox11.Text
        If TextBox12.Modified Then My.Settings.lowengrin_btn = TextBox12.Text
        If TextBox13.Modified Then My.Settings.luft_btn = TextBox13.Text
        If TextBox14.Modified Then My.Settings.m4_btn = TextBox14.Text
        If TextBox15.Modified Then My.Settings.maddox_btn = TextBox15.Text
        If TextBox16.Modified Then My.Settings.netwings_btn = TextBox16.Text
        If TextBox17.Modified Then My.Settings.pacghost_btn = TextBox17.Text
        If TextBox18.Modified Then My.Settings.pbunker_btn = TextBox18.Text
        If TextBox19.Modified Then My.Settings.rafiger_btn = TextBox19.Text
        If TextBox20.Modified Then My.Settings.rcaf_btn = TextBox20.Text
        If TextBox21.Modified Then My.Settings.seow_btn = TextBox21.Text
        If TextBox22.Modified Then My.Settings.simhq_btn = TextBox22.Text
        If TextBox23.Modified Then My.Settings.simout_btn = TextBox23.Text
        If TextBox24.Modified Then My.Settings.startsite = TextBox24.Text
        If TextBox25.Modified Then My.Settings.stumowiki_btn = TextBox25.Text
        If TextBox26.Modified Then My.Settings.sturmo_btn = TextBox26.Text
        If TextBox27.Modified Then My.Settings.ubi_btn = TextBox27.Text
        If TextBox28.Modified Then My.Settings.ubiftp_btn = TextBox28.Text
        If TextBox29.Modified Then My.Settings.wurzelsite_btn = TextBox29.Text

        ' This is the second column, matched to the first-column order above. Unedited entries are
        ' left as they were.
        If TextBox30.Modified Then My.Settings.aaa = TextBox30.Text
        If TextBox31.Modified Then My.Settings.adlertag = TextBox31.Text
        If TextBox32.Modified Then My.Settings.awar = TextBox32.Text
        If TextBox33.Modified Then My.Settings.combat = TextBox33.Text
        If TextBox34.Modified Then My.Settings.fmb = TextBox34.Text
        If TextBox35.Modified Then My.Settings.fmbtut = TextBox35.Text
        If TextBox36.Modified Then My.Settings.jg27 = TextBox36.Text
        If TextBox37.Modified Then My.Settings.jg5 = TextBox37.Text
        If TextBox38.Modified Then My.Settings.jsgme = TextBox38.Text
        If TextBox39.Modified Then My.Settings.kf13 = TextBox39.Text
        If TextBox40.Modified Then My.Settings.kg26 = TextBox40.Text
        If TextBox41.Modified Then My.Settings.lowengrin = TextBox41.Text
        If TextBox42.Modified Then My.Settings.luft = TextBox42.Text
        If TextBox43.Modified Then My.Settings.m4 = TextBox43.Text
        If TextBox44.Modified Then My.Settings.maddox = TextBox44.Text
        If TextBox45.Modified Then My.Settings.netwings = TextBox45.Text
        If TextBox46.Modified Then My.Settings.pacghost = TextBox46.Text
        If TextBox47.Modified Then My.Settings.pbunker = TextBox47.Text
        If TextBox48.Modified Then My.Settings.rafiger = TextBox48.Text
        If TextBox49.Modified Then My.Settings.rcaf = TextBox49.Text
        If TextBox50.Modified Then My.Settings.seow = TextBox50.Text
        If TextBox51.Modified Then My.Settings.simhq = TextBox51.Text
        If TextBox52.Modified Then My.Settings.simout = TextBox52.Text
        If TextBox54.Modified Then My.Settings.stumowiki = TextBox54.Text
        If TextBox55.Modified Then My.Settings.sturmo = TextBox55.Text
        If TextBox56.Modified Then My.Settings.ubi = TextBox56.Text
        If TextBox57.Modified Then My.Settings.ubiftp = TextBox57.Text
        If TextBox58.Modified Then My.Settings.wurzelsite = TextBox58.Text

        ' The form closes only after every edited value has been assigned. This form makes no
        ' explicit Save call, so the values are only placed in My.Settings here.
        Me.Close()
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        ' Closing without reading any box discards all edits, because nothing is written to
        ' My.Settings while the user types.
        Me.Close()
    End Sub
End Class
