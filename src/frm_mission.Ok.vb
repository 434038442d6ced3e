Partial Public Class frm_mission
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the user confirms the dialog. It turns the single checked option into a full map
    ''' file path and leaves that path on the clipboard. misDatPfad is shared state outside this
    ''' form. On entry it must hold the base folder without a trailing backslash. misDat must be
    ''' empty on entry, because the empty-selection test below is the only way this handler tells
    ''' that no option matched, and the handler never clears misDat itself. The editor's save as
    ''' sets both before it shows the picker.
    ''' </summary>
    Private Sub cmd_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ok.Click
        ' The maps subfolder is added to the shared path itself, not to a local copy, so every
        ' branch below has to leave misDatPfad in a known state. For example, "C:\Game" becomes
        ' "C:\Game\karten\". A base that already ended in a backslash would give
        ' "C:\Game\\karten\".
        misDatPfad = misDatPfad + "\karten\"
        ' This loop never runs a second pass. Both branches of the closing test leave it, either
        ' with Exit Sub or with Exit Do, so the body executes exactly once per click.
        Do
            ' Every option is tested in turn, and a match overwrites misDat. If more than one
            ' option were checked at once, the one tested last in this list would decide the
            ' result. When adding a map, add one more block of the same shape and give the new
            ' control a Tag.
            If opt_arden_01.Checked = True Then
                ' The file name comes from the control's Tag, not from its name or caption. Each
                ' option's Tag must therefore hold the file name relative to the maps folder. For
                ' example, a Tag of "x.mis" would give "C:\Game\karten\x.mis".
                misDat = misDatPfad + opt_arden_01.Tag
            End If
            ' Each test stands alone, with no ElseIf, so the blocks below are still evaluated
            ' after opt_arden_01 has matched. A later match replaces misDat outright instead of
            ' adding to it, so no trace of the earlier value is left.
            If opt_arden_02.Checked = True Then
                ' misDatPfad already ends in the backslash added at the top of the handler, so the
                ' Tag must not begin with one. A Tag of "\y.mis" would give
                ' "C:\Game\karten\\y.mis".
                misDat = misDatPfad + opt_arden_02.Tag
            End If
            ' Comparing Checked with True gives the same result as testing Checked alone. The
            ' explicit form is kept throughout the list, so a new block can be copied from any
            ' existing one with only the control name changed.
            If opt_balaton01.Checked = True Then
                ' The + here joins a String with Tag, which is typed Object, so the operation is
                ' late-bound. It compiles only with Option Strict Off. Turning that option on for
                ' this file would mean converting the Tag to String in every block.
                misDat = misDatPfad + opt_balaton01.Tag
            End If
            If opt_balaton02.Checked = True Then
                misDat = misDatPfad + opt_balaton02.Tag
            End If
            ' The Tag's text is appended exactly as it stands, whether it is a bare file name or a
            ' relative path with subfolders. This handler never checks that the resulting file
            ' exists before the path goes to the clipboard.
            If opt_berlin.Checked = True Then
                misDat = misDatPfad + opt_berlin.Tag
            End If
            ' Each control name appears twice in its block, once in the test and once in the Tag
            ' read. Renaming a control or copying a block means changing both. Otherwise the path
            ' would be built from a different option's Tag than the one tested.
            If opt_bessara.Checked = True Then
                misDat = misDatPfad + opt_bessara.Tag
            End If
            If opt_burm.Checked = True Then
                misDat = misDatPfad + opt_burm.Tag
            End If
            ' Reading Checked has no side effects, so these tests could run in any number and
            ' order without changing the form. Only the assignments change state, and the only
            ' thing they change is misDat.
            If opt_chichi.Checked = True Then
                misDat = misDatPfad + opt_chichi.Tag
            End If
            If opt_desert.Checked = True Then
                misDat = misDatPfad + opt_desert.Tag
            End If
            ' A length example: with base "C:\Game", misDatPfad is "C:\Game\karten\" at 15
            ' characters, so an 8-character Tag such as "abcd.mis" gives a 23-character misDat.
            ' The cut in the empty-selection branch depends only on misDatPfad, never on misDat.
            If opt_fin01.Checked = True Then
                misDat = misDatPfad + opt_fin01.Tag
            End If
            If opt_fin02.Checked = True Then
                misDat = misDatPfad + opt_fin02.Tag
            End If
            If opt_guada01.Checked = True Then
                misDat = misDatPfad + opt_guada01.Tag
            End If
            If opt_guada02.Checked = True Then
                misDat = misDatPfad + opt_guada02.Tag
            End If
            ' The options are read at the moment OK is pressed, so the result reflects the
            ' controls' current state and not any earlier click. Nothing here records which option
            ' was chosen, apart from the path written to misDat.
            If opt_haw.Checked = True Then
                misDat = misDatPfad + opt_haw.Tag
            End If
            If opt_iasi.Checked = True Then
                misDat = misDatPfad + opt_iasi.Tag
            End If
            If opt_italy.Checked = True Then
                misDat = misDatPfad + opt_italy.Tag
            End If
            If opt_iwo01.Checked = True Then
                misDat = misDatPfad + opt_iwo01.Tag
            End If
            If opt_iwo02.Checked = True Then
                misDat = misDatPfad + opt_iwo02.Tag
            End If
            ' An option whose Tag is an empty string would still make misDat non-empty, equal to
            ' the maps folder "C:\Game\karten\" itself. The empty-selection test below would then
            ' pass and that folder path would reach the clipboard, so every option's Tag must hold
            ' a file name.
            If opt_kalk.Checked = True Then
                misDat = misDatPfad + opt_kalk.Tag
            End If
            If opt_kiev.Checked = True Then
                misDat = misDatPfad + opt_kiev.Tag
            End If
            If opt_koral01.Checked = True Then
                misDat = misDatPfad + opt_koral01.Tag
            End If
            If opt_koral02.Checked = True Then
                misDat = misDatPfad + opt_koral02.Tag
            End If
            If opt_koral03.Checked = True Then
                misDat = misDatPfad + opt_koral03.Tag
            End If
            ' The four kur options differ only in the control they read. Each one's file comes
            ' solely from its own Tag, so two controls given the same Tag would produce identical
            ' paths, with no warning.
            If opt_kur01.Checked = True Then
                misDat = misDatPfad + opt_kur01.Tag
            End If
            If opt_kur02.Checked = True Then
                misDat = misDatPfad + opt_kur02.Tag
            End If
            If opt_kur03.Checked = True Then
                misDat = misDatPfad + opt_kur03.Tag
            End If
            If opt_kur04.Checked = True Then
                misDat = misDatPfad + opt_kur04.Tag
            End If
            ' Only the order of this list, not the on-screen layout, decides the outcome when two
            ' options are checked together. Moving a block changes behaviour only in that case.
            If opt_kursk.Checked = True Then
                misDat = misDatPfad + opt_kursk.Tag
            End If
            If opt_kyu.Checked = True Then
                misDat = misDatPfad + opt_kyu.Tag
            End If
            If opt_lvov.Checked = True Then
                misDat = misDatPfad + opt_lvov.Tag
            End If
            If opt_man.Checked = True Then
                misDat = misDatPfad + opt_man.Tag
            End If
            ' Whenever this block matches, misDat is rebuilt from the folder and the Tag.
            ' Re-running it, or running the identical assignment twice, always gives the same
            ' string, because neither operand changes during the pass.
            If opt_mari01.Checked = True Then
                misDat = misDatPfad + opt_mari01.Tag
            End If
            If opt_mari02.Checked = True Then
                misDat = misDatPfad + opt_mari02.Tag
            End If
            If opt_midw.Checked = True Then
                misDat = misDatPfad + opt_midw.Tag
            End If
            If opt_mos01.Checked = True Then
                misDat = misDatPfad + opt_mos01.Tag
            End If
            If opt_mos02.Checked = True Then
                misDat = misDatPfad + opt_mos02.Tag
            End If
            ' The path is assembled by plain concatenation rather than a path-joining call, so any
            ' separators inside the Tag pass through untouched. Forward slashes, for example,
            ' would be kept exactly as typed.
            If opt_mto01.Checked = True Then
                misDat = misDatPfad + opt_mto01.Tag
            End If
            If opt_mto02.Checked = True Then
                misDat = misDatPfad + opt_mto02.Tag
            End If
            If opt_mur01.Checked = True Then
                misDat = misDatPfad + opt_mur01.Tag
            End If
            If opt_mur02.Checked = True Then
                misDat = misDatPfad + opt_mur02.Tag
            End If
            If opt_neug.Checked = True Then
                misDat = misDatPfad + opt_neug.Tag
            End If
            If opt_norm01.Checked = True Then
                misDat = misDatPfad + opt_norm01.Tag
            End If
            If opt_norm02.Checked = True Then
                misDat = misDatPfad + opt_norm02.Tag
            End If
            If opt_norm03.Checked = True Then
                misDat = misDatPfad + opt_norm03.Tag
            End If
            If opt_northwesteu.Checked = True Then
                misDat = misDatPfad + opt_northwesteu.Tag
            End If
            ' misDatPfad is not changed anywhere between the first statement and the closing test,
            ' so every match in this list joins its Tag onto the same folder string,
            ' "C:\Game\karten\" in the running example.
            If opt_norway.Checked = True Then
                misDat = misDatPfad + opt_norway.Tag
            End If
            If opt_odess.Checked = True Then
                misDat = misDatPfad + opt_odess.Tag
            End If
            If opt_oki01.Checked = True Then
                misDat = misDatPfad + opt_oki01.Tag
            End If
            If opt_oki02.Checked = True Then
                misDat = misDatPfad + opt_oki02.Tag
            End If
            ' The numbered onl blocks run from 01 to 23 and differ only in the control they read.
            ' The compiler reports a missing or misspelled control name, but it would not report a
            ' control that has no block here at all.
            If opt_onl01.Checked = True Then
                misDat = misDatPfad + opt_onl01.Tag
            End If
            If opt_onl02.Checked = True Then
                misDat = misDatPfad + opt_onl02.Tag
            End If
            If opt_onl03.Checked = True Then
                misDat = misDatPfad + opt_onl03.Tag
            End If
            If opt_onl04.Checked = True Then
                misDat = misDatPfad + opt_onl04.Tag
            End If
            If opt_onl05.Checked = True Then
                misDat = misDatPfad + opt_onl05.Tag
            End If
            If opt_onl06.Checked = True Then
                misDat = misDatPfad + opt_onl06.Tag
            End If
            If opt_onl07.Checked = True Then
                misDat = misDatPfad + opt_onl07.Tag
            End If
            If opt_onl08.Checked = True Then
                misDat = misDatPfad + opt_onl08.Tag
            End If
            If opt_onl09.Checked = True Then
                misDat = misDatPfad + opt_onl09.Tag
            End If
            ' All blocks run on every click, whatever was picked, so each OK reads the Checked
            ' state of every listed option before the closing test decides between the notice and
            ' the clipboard.
            If opt_onl10.Checked = True Then
                misDat = misDatPfad + opt_onl10.Tag
            End If
            If opt_onl11.Checked = True Then
                misDat = misDatPfad + opt_onl11.Tag
            End If
            If opt_onl12.Checked = True Then
                misDat = misDatPfad + opt_onl12.Tag
            End If
            If opt_onl13.Checked = True Then
                misDat = misDatPfad + opt_onl13.Tag
            End If
            If opt_onl14.Checked = True Then
                misDat = misDatPfad + opt_onl14.Tag
            End If
            If opt_onl15.Checked = True Then
                misDat = misDatPfad + opt_onl15.Tag
            End If
            If opt_onl16.Checked = True Then
                misDat = misDatPfad + opt_onl16.Tag
            End If
            If opt_onl17.Checked = True Then
                misDat = misDatPfad + opt_onl17.Tag
            End If
            If opt_onl18.Checked = True Then
                misDat = misDatPfad + opt_onl18.Tag
            End If
            ' The Tag is read at the moment of the match. A Tag changed at run time before OK is
            ' pressed would be used as it stands then, and the designer value would be ignored.
            If opt_onl19.Checked = True Then
                misDat = misDatPfad + opt_onl19.Tag
            End If
            If opt_onl20.Checked = True Then
                misDat = misDatPfad + opt_onl20.Tag
            End If
            If opt_onl21.Checked = True Then
                misDat = misDatPfad + opt_onl21.Tag
            End If
            If opt_onl22.Checked = True Then
                misDat = misDatPfad + opt_onl22.Tag
            End If
            If opt_onl23.Checked = True Then
                misDat = misDatPfad + opt_onl23.Tag
            End If
            If opt_pal01.Checked = True Then
                misDat = misDatPfad + opt_pal01.Tag
            End If
            If opt_pal02.Checked = True Then
                misDat = misDatPfad + opt_pal02.Tag
            End If
            If opt_prok.Checked = True Then
                misDat = misDatPfad + opt_prok.Tag
            End If
            ' The salo options follow the same shape. Whichever of them is checked last in list
            ' order sets misDat, and the closing test only asks whether misDat is empty, not which
            ' block filled it.
            If opt_salo01.Checked = True Then
                misDat = misDatPfad + opt_salo01.Tag
            End If
            If opt_salo02.Checked = True Then
                misDat = misDatPfad + opt_salo02.Tag
            End If
            If opt_salo03.Checked = True Then
                misDat = misDatPfad + opt_salo03.Tag
            End If
            If opt_salo04.Checked = True Then
                misDat = misDatPfad + opt_salo04.Tag
            End If
            If opt_salo05.Checked = True Then
                misDat = misDatPfad + opt_salo05.Tag
            End If
            If opt_salo05.Checked = True Then
                misDat = misDatPfad + opt_salo05.Tag
            End If
            If opt_salo06.Checked = True Then
                misDat = misDatPfad + opt_salo06.Tag
            End If
            ' If opt_singa01 is checked and no option further down the list is, misDat ends as
            ' "C:\Game\karten\" followed by that control's Tag. The closing test then sends this
            ' string to the clipboard before the form closes.
            If opt_singa01.Checked = True Then
                misDat = misDatPfad + opt_singa01.Tag
            End If
            If opt_singa02.Checked = True Then
                misDat = misDatPfad + opt_singa02.Tag
            End If
            If opt_slov01.Checked = True Then
                misDat = misDatPfad + opt_slov01.Tag
            End If
            If opt_slov02.Checked = True Then
                misDat = misDatPfad + opt_slov02.Tag
            End If
            If opt_slov03.Checked = True Then
                misDat = misDatPfad + opt_slov03.Tag
            End If
            If opt_slov04.Checked = True Then
                misDat = misDatPfad + opt_slov04.Tag
            End If
            ' Because the assignment replaces misDat, the value built here is thrown away if any
            ' block further down also finds its option checked. Only the final assignment of the
            ' pass reaches the clipboard.
            If opt_smol.Checked = True Then
                misDat = misDatPfad + opt_smol.Tag
            End If
            If opt_stal01.Checked = True Then
                misDat = misDatPfad + opt_stal01.Tag
            End If
            If opt_stal02.Checked = True Then
                misDat = misDatPfad + opt_stal02.Tag
            End If
            If opt_tara.Checked = True Then
                misDat = misDatPfad + opt_tara.Tag
            End If
            ' This is the last option of the first group. The hsfx-prefixed options follow
            ' directly, inside the same pass and with no break between them, so a check in either
            ' group can override the other.
            If opt_wake.Checked = True Then
                misDat = misDatPfad + opt_wake.Tag
            End If
            ' The hsfx options resolve against the same maps folder as the first group, so the
            ' built path does not separate the two groups. Any subfolder that keeps their files
            ' apart has to be part of the Tag text.
            If opt_hsfx_crime04.Checked = True Then
                misDat = misDatPfad + opt_hsfx_crime04.Tag
            End If
            ' Within this group opt_hsfx_crime04 is tested before the alphabetical run that starts
            ' here. That position only matters when crime04 and another option are checked at the
            ' same time.
            If opt_hsfx_af_i_gr.Checked = True Then
                misDat = misDatPfad + opt_hsfx_af_i_gr.Tag
            End If
            If opt_hsfx_aleut.Checked = True Then
                misDat = misDatPfad + opt_hsfx_aleut.Tag
            End If
            If opt_hsfx_alg_tu_siz.Checked = True Then
                misDat = misDatPfad + opt_hsfx_alg_tu_siz.Tag
            End If
            If opt_hsfx_ard01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_ard01.Tag
            End If
            If opt_hsfx_ard02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_ard02.Tag
            End If
            If opt_hsfx_atl01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_atl01.Tag
            End If
            If opt_hsfx_atl02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_atl02.Tag
            End If
            If opt_hsfx_bala01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_bala01.Tag
            End If
            If opt_hsfx_bala02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_bala02.Tag
            End If
            If opt_hsfx_berl01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_berl01.Tag
            End If
            If opt_hsfx_berl02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_berl02.Tag
            End If
            If opt_hsfx_biscay.Checked = True Then
                misDat = misDatPfad + opt_hsfx_biscay.Tag
            End If
            If opt_hsfx_born01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_born01.Tag
            End If
            If opt_hsfx_born02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_born02.Tag
            End If
            If opt_hsfx_burma.Checked = True Then
                misDat = misDatPfad + opt_hsfx_burma.Tag
            End If
            If opt_hsfx_carol01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_carol01.Tag
            End If
            If opt_hsfx_carol02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_carol02.Tag
            End If
            If opt_hsfx_cart.Checked = True Then
                misDat = misDatPfad + opt_hsfx_cart.Tag
            End If
            If opt_hsfx_chichi.Checked = True Then
                misDat = misDatPfad + opt_hsfx_chichi.Tag
            End If
            ' opt_hsfx_crime01 to 03 are tested here, after crime04, which opened the group. If
            ' crime04 and one of these were checked together, the path from the block here would
            ' be the one kept.
            If opt_hsfx_crime01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_crime01.Tag
            End If
            If opt_hsfx_crime02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_crime02.Tag
            End If
            If opt_hsfx_crime03.Checked = True Then
                misDat = misDatPfad + opt_hsfx_crime03.Tag
            End If
            If opt_hsfx_dak.Checked = True Then
                misDat = misDatPfad + opt_hsfx_dak.Tag
            End If
            If opt_hsfx_darwin.Checked = True Then
                misDat = misDatPfad + opt_hsfx_darwin.Tag
            End If
            If opt_hsfx_don01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_don01.Tag
            End If
            If opt_hsfx_don02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_don02.Tag
            End If
            If opt_hsfx_el_al.Checked = True Then
                misDat = misDatPfad + opt_hsfx_el_al.Tag
            End If
            If opt_hsfx_fin01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_fin01.Tag
            End If
            If opt_hsfx_fin02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_fin02.Tag
            End If
            If opt_hsfx_got01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_got01.Tag
            End If
            If opt_hsfx_got02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_got02.Tag
            End If
            If opt_hsfx_guine.Checked = True Then
                misDat = misDatPfad + opt_hsfx_guine.Tag
            End If
            If opt_hsfx_it.Checked = True Then
                misDat = misDatPfad + opt_hsfx_it.Tag
            End If
            If opt_hsfx_iwo.Checked = True Then
                misDat = misDatPfad + opt_hsfx_iwo.Tag
            End If
            If opt_hsfx_kalkh.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kalkh.Tag
            End If
            ' Eight kanal options follow in sequence. Adding a ninth takes a new block anywhere in
            ' the list plus a Tag on the new control. Its position only matters if selections can
            ' overlap.
            If opt_hsfx_kanal01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kanal01.Tag
            End If
            If opt_hsfx_kanal02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kanal02.Tag
            End If
            If opt_hsfx_kanal03.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kanal03.Tag
            End If
            If opt_hsfx_kanal04.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kanal04.Tag
            End If
            If opt_hsfx_kanal05.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kanal05.Tag
            End If
            If opt_hsfx_kanal06.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kanal06.Tag
            End If
            If opt_hsfx_kanal07.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kanal07.Tag
            End If
            If opt_hsfx_kanal08.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kanal08.Tag
            End If
            If opt_hsfx_kiev01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kiev01.Tag
            End If
            If opt_hsfx_kiev02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kiev02.Tag
            End If
            If opt_hsfx_koko.Checked = True Then
                misDat = misDatPfad + opt_hsfx_koko.Tag
            End If
            If opt_hsfx_kret_rho.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kret_rho.Tag
            End If
            If opt_hsfx_kto01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kto01.Tag
            End If
            If opt_hsfx_kto02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kto02.Tag
            End If
            If opt_hsfx_kwaja.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kwaja.Tag
            End If
            If opt_hsfx_kyu.Checked = True Then
                misDat = misDatPfad + opt_hsfx_kyu.Tag
            End If
            ' Numbered pairs such as lvov01 and lvov02 are separate controls with separate Tags.
            ' The numbers play no part in the path, so swapping two Tags in the designer swaps the
            ' files the options produce.
            If opt_hsfx_lvov01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_lvov01.Tag
            End If
            If opt_hsfx_lvov02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_lvov02.Tag
            End If
            If opt_hsfx_mada.Checked = True Then
                misDat = misDatPfad + opt_hsfx_mada.Tag
            End If
            If opt_hsfx_maki.Checked = True Then
                misDat = misDatPfad + opt_hsfx_maki.Tag
            End If
            If opt_hsfx_malt01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_malt01.Tag
            End If
            If opt_hsfx_malt02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_malt02.Tag
            End If
            If opt_hsfx_malt03.Checked = True Then
                misDat = misDatPfad + opt_hsfx_malt03.Tag
            End If
            If opt_hsfx_marc.Checked = True Then
                misDat = misDatPfad + opt_hsfx_marc.Tag
            End If
            If opt_hsfx_mari.Checked = True Then
                misDat = misDatPfad + opt_hsfx_mari.Tag
            End If
            If opt_hsfx_midw01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_midw01.Tag
            End If
            If opt_hsfx_midw02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_midw02.Tag
            End If
            ' The mos blocks run from 01 to 05. Like every other block, each one needs its control
            ' to be declared on this form for the handler to compile, since the name is used
            ' directly.
            If opt_hsfx_mos01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_mos01.Tag
            End If
            If opt_hsfx_mos02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_mos02.Tag
            End If
            If opt_hsfx_mos03.Checked = True Then
                misDat = misDatPfad + opt_hsfx_mos03.Tag
            End If
            If opt_hsfx_mos04.Checked = True Then
                misDat = misDatPfad + opt_hsfx_mos04.Tag
            End If
            If opt_hsfx_mos05.Checked = True Then
                misDat = misDatPfad + opt_hsfx_mos05.Tag
            End If
            If opt_hsfx_mto.Checked = True Then
                misDat = misDatPfad + opt_hsfx_mto.Tag
            End If
            If opt_hsfx_noaf.Checked = True Then
                misDat = misDatPfad + opt_hsfx_noaf.Tag
            End If
            If opt_hsfx_noli.Checked = True Then
                misDat = misDatPfad + opt_hsfx_noli.Tag
            End If
            If opt_hsfx_norm01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_norm01.Tag
            End If
            If opt_hsfx_norm02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_norm02.Tag
            End If
            If opt_hsfx_norm03.Checked = True Then
                misDat = misDatPfad + opt_hsfx_norm03.Tag
            End If
            If opt_hsfx_norm04.Checked = True Then
                misDat = misDatPfad + opt_hsfx_norm04.Tag
            End If
            If opt_hsfx_norw01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_norw01.Tag
            End If
            If opt_hsfx_norw02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_norw02.Tag
            End If
            ' opt_hsfx_nospa01 to 04 and opt_hsfx_nspa01 to 04 are distinct controls. The code
            ' treats them the same way, and the file each one gives depends only on what its own
            ' Tag holds.
            If opt_hsfx_nospa01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_nospa01.Tag
            End If
            If opt_hsfx_nospa02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_nospa02.Tag
            End If
            If opt_hsfx_nospa03.Checked = True Then
                misDat = misDatPfad + opt_hsfx_nospa03.Tag
            End If
            If opt_hsfx_nospa04.Checked = True Then
                misDat = misDatPfad + opt_hsfx_nospa04.Tag
            End If
            If opt_hsfx_nspa01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_nspa01.Tag
            End If
            If opt_hsfx_nspa02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_nspa02.Tag
            End If
            If opt_hsfx_nspa03.Checked = True Then
                misDat = misDatPfad + opt_hsfx_nspa03.Tag
            End If
            If opt_hsfx_nspa04.Checked = True Then
                misDat = misDatPfad + opt_hsfx_nspa04.Tag
            End If
            ' Three hsfx online options are tested here, separately from the 23 onl options of the
            ' first group. Identical Tags in both groups would give identical paths, because both
            ' groups share one folder.
            If opt_hsfx_onl01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_onl01.Tag
            End If
            If opt_hsfx_onl02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_onl02.Tag
            End If
            If opt_hsfx_onl03.Checked = True Then
                misDat = misDatPfad + opt_hsfx_onl03.Tag
            End If
            If opt_hsfx_ostal.Checked = True Then
                misDat = misDatPfad + opt_hsfx_ostal.Tag
            End If
            If opt_hsfx_pal01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_pal01.Tag
            End If
            If opt_hsfx_pal02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_pal02.Tag
            End If
            If opt_hsfx_palem01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_palem01.Tag
            End If
            If opt_hsfx_palem02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_palem02.Tag
            End If
            If opt_hsfx_philip.Checked = True Then
                misDat = misDatPfad + opt_hsfx_philip.Tag
            End If
            If opt_hsfx_proka.Checked = True Then
                misDat = misDatPfad + opt_hsfx_proka.Tag
            End If
            If opt_hsfx_ren01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_ren01.Tag
            End If
            If opt_hsfx_ren02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_ren02.Tag
            End If
            If opt_hsfx_saki.Checked = True Then
                misDat = misDatPfad + opt_hsfx_saki.Tag
            End If
            If opt_hsfx_santa01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_santa01.Tag
            End If
            If opt_hsfx_santa02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_santa02.Tag
            End If
            If opt_hsfx_sard.Checked = True Then
                misDat = misDatPfad + opt_hsfx_sard.Tag
            End If
            If opt_hsfx_sin.Checked = True Then
                misDat = misDatPfad + opt_hsfx_sin.Tag
            End If
            ' opt_hsfx_slova has no number, while its siblings run from 02 to 06. Names are never
            ' used to build the path, so the naming only affects finding the control in the
            ' designer.
            If opt_hsfx_slova.Checked = True Then
                misDat = misDatPfad + opt_hsfx_slova.Tag
            End If
            If opt_hsfx_slova02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_slova02.Tag
            End If
            If opt_hsfx_slova03.Checked = True Then
                misDat = misDatPfad + opt_hsfx_slova03.Tag
            End If
            If opt_hsfx_slova04.Checked = True Then
                misDat = misDatPfad + opt_hsfx_slova04.Tag
            End If
            If opt_hsfx_slova05.Checked = True Then
                misDat = misDatPfad + opt_hsfx_slova05.Tag
            End If
            If opt_hsfx_slova06.Checked = True Then
                misDat = misDatPfad + opt_hsfx_slova06.Tag
            End If
            If opt_hsfx_slove01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_slove01.Tag
            End If
            If opt_hsfx_stalin01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_stalin01.Tag
            End If
            If opt_hsfx_stalin02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_stalin02.Tag
            End If
            ' Each suedspa block, like all the others, only assigns misDat. None of them exits
            ' early, so control always goes on to the next test until the list ends.
            If opt_hsfx_suedspa01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_suedspa01.Tag
            End If
            If opt_hsfx_suedspa02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_suedspa02.Tag
            End If
            If opt_hsfx_suedspa03.Checked = True Then
                misDat = misDatPfad + opt_hsfx_suedspa03.Tag
            End If
            If opt_hsfx_suedspa04.Checked = True Then
                misDat = misDatPfad + opt_hsfx_suedspa04.Tag
            End If
            If opt_hsfx_sval.Checked = True Then
                misDat = misDatPfad + opt_hsfx_sval.Tag
            End If
            If opt_hsfx_tar.Checked = True Then
                misDat = misDatPfad + opt_hsfx_tar.Tag
            End If
            If opt_hsfx_thai.Checked = True Then
                misDat = misDatPfad + opt_hsfx_thai.Tag
            End If
            If opt_hsfx_truk.Checked = True Then
                misDat = misDatPfad + opt_hsfx_truk.Tag
            End If
            If opt_hsfx_westal.Checked = True Then
                misDat = misDatPfad + opt_hsfx_westal.Tag
            End If
            ' The westfr options run from 01 to 08. If several were checked, the highest-numbered
            ' one in this run would win, because the blocks appear in ascending order and each
            ' later match overwrites misDat.
            If opt_hsfx_westfr01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_westfr01.Tag
            End If
            If opt_hsfx_westfr02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_westfr02.Tag
            End If
            If opt_hsfx_westfr03.Checked = True Then
                misDat = misDatPfad + opt_hsfx_westfr03.Tag
            End If
            If opt_hsfx_westfr04.Checked = True Then
                misDat = misDatPfad + opt_hsfx_westfr04.Tag
            End If
            If opt_hsfx_westfr05.Checked = True Then
                misDat = misDatPfad + opt_hsfx_westfr05.Tag
            End If
            If opt_hsfx_westfr06.Checked = True Then
                misDat = misDatPfad + opt_hsfx_westfr06.Tag
            End If
            If opt_hsfx_westfr07.Checked = True Then
                misDat = misDatPfad + opt_hsfx_westfr07.Tag
            End If
            If opt_hsfx_westfr08.Checked = True Then
                misDat = misDatPfad + opt_hsfx_westfr08.Tag
            End If
            ' Tag text containing spaces or dots is kept as typed, since no trimming or validation
            ' takes place. A Tag ending in a space would give a path ending in that space.
            If opt_hsfx_zapo.Checked = True Then
                misDat = misDatPfad + opt_hsfx_zapo.Tag
            End If
            If opt_hsfx_zentmi01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_zentmi01.Tag
            End If
            If opt_hsfx_zentmi02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_zentmi02.Tag
            End If
            If opt_hsfx_zentralal.Checked = True Then
                misDat = misDatPfad + opt_hsfx_zentralal.Tag
            End If
            If opt_hsfx_zentspa01.Checked = True Then
                misDat = misDatPfad + opt_hsfx_zentspa01.Tag
            End If
            If opt_hsfx_zentspa02.Checked = True Then
                misDat = misDatPfad + opt_hsfx_zentspa02.Tag
            End If
            If opt_hsfx_zentspa03.Checked = True Then
                misDat = misDatPfad + opt_hsfx_zentspa03.Tag
            End If
            ' This is the last option tested, so when it is checked its path wins over any other
            ' checked option. After this block control reaches the closing test, where misDat
            ' holds either a built path or its value from entry.
            If opt_hsfx_zentspa04.Checked = True Then
                misDat = misDatPfad + opt_hsfx_zentspa04.Tag
            End If
            ' misDat is still empty only when none of the tested options was checked, provided it
            ' was empty on entry as required above.
            If misDat = "" Then
                ' The notice is shown, and the dialog is not closed (cmd_ok sets no DialogResult),
                ' so the user can still pick a map and press OK again.
                mldg_karte.Show()
                ' This undoes the suffix added at the start, so the next click does not append it
                ' a second time. Len("\karten\") is 8, so "C:\Game\karten\" (15 characters) is cut
                ' to its first 7 characters, "C:\Game". This only works while the literal here
                ' matches the one appended at the start.
                misDatPfad = misDatPfad.Substring(0, misDatPfad.Length - Len("\karten\"))
                ' Leaving here skips the clipboard and the Close call, so nothing is copied and
                ' the form stays open.
                Exit Sub
            Else
                ' On this path misDatPfad keeps the added "\karten\" suffix. Only the
                ' empty-selection branch removes it; the next save as sets it back.
                Exit Do
            End If
        Loop
        ' At this point misDat is known to be non-empty, which Clipboard.SetText requires, since
        ' it rejects an empty or null string. Clipboard access also needs the calling thread to be
        ' in single-threaded apartment mode, which is the normal state for a Windows Forms UI
        ' thread.
        Clipboard.Clear()
        ' The full path, folder plus the Tag's file name, becomes the clipboard text. This is the
        ' only output of the dialog, besides the changed shared variables misDat and misDatPfad.
        Clipboard.SetText(misDat)

        ' The form closes only after a path has been placed on the clipboard. The empty-selection
        ' branch returns earlier and never reaches this line.
        Me.Close()
    End Sub

End Class
