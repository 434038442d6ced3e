Partial Class frm_mission
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_mission))
        Me.tab_standart = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.opt_onl23 = New System.Windows.Forms.RadioButton
        Me.opt_onl22 = New System.Windows.Forms.RadioButton
        Me.opt_onl21 = New System.Windows.Forms.RadioButton
        Me.opt_onl20 = New System.Windows.Forms.RadioButton
        Me.opt_onl19 = New System.Windows.Forms.RadioButton
        Me.opt_onl18 = New System.Windows.Forms.RadioButton
        Me.opt_onl17 = New System.Windows.Forms.RadioButton
        Me.opt_onl16 = New System.Windows.Forms.RadioButton
        Me.opt_onl15 = New System.Windows.Forms.RadioButton
        Me.opt_onl14 = New System.Windows.Forms.RadioButton
        Me.opt_onl13 = New System.Windows.Forms.RadioButton
        Me.opt_onl12 = New System.Windows.Forms.RadioButton
        Me.opt_onl11 = New System.Windows.Forms.RadioButton
        Me.opt_onl10 = New System.Windows.Forms.RadioButton
        Me.opt_onl09 = New System.Windows.Forms.RadioButton
        Me.opt_onl08 = New System.Windows.Forms.RadioButton
        Me.opt_onl07 = New System.Windows.Forms.RadioButton
        Me.opt_onl06 = New System.Windows.Forms.RadioButton
        Me.opt_onl05 = New System.Windows.Forms.RadioButton
        Me.opt_onl04 = New System.Windows.Forms.RadioButton
        Me.opt_onl03 = New System.Windows.Forms.RadioButton
        Me.opt_onl02 = New System.Windows.Forms.RadioButton
        Me.opt_onl01 = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.opt_wake = New System.Windows.Forms.RadioButton
        Me.opt_tara = New System.Windows.Forms.RadioButton
        Me.opt_singa02 = New System.Windows.Forms.RadioButton
        Me.opt_singa01 = New System.Windows.Forms.RadioButton
        Me.opt_salo06 = New System.Windows.Forms.RadioButton
        Me.opt_salo05 = New System.Windows.Forms.RadioButton
        Me.opt_salo04 = New System.Windows.Forms.RadioButton
        Me.opt_salo03 = New System.Windows.Forms.RadioButton
        Me.opt_salo02 = New System.Windows.Forms.RadioButton
        Me.opt_salo01 = New System.Windows.Forms.RadioButton
        Me.opt_pal02 = New System.Windows.Forms.RadioButton
        Me.opt_pal01 = New System.Windows.Forms.RadioButton
        Me.opt_oki02 = New System.Windows.Forms.RadioButton
        Me.opt_oki01 = New System.Windows.Forms.RadioButton
        Me.opt_neug = New System.Windows.Forms.RadioButton
        Me.opt_midw = New System.Windows.Forms.RadioButton
        Me.opt_mari02 = New System.Windows.Forms.RadioButton
        Me.opt_mari01 = New System.Windows.Forms.RadioButton
        Me.opt_kyu = New System.Windows.Forms.RadioButton
        Me.opt_koral03 = New System.Windows.Forms.RadioButton
        Me.opt_koral02 = New System.Windows.Forms.RadioButton
        Me.opt_koral01 = New System.Windows.Forms.RadioButton
        Me.opt_iwo02 = New System.Windows.Forms.RadioButton
        Me.opt_iwo01 = New System.Windows.Forms.RadioButton
        Me.opt_haw = New System.Windows.Forms.RadioButton
        Me.opt_guada02 = New System.Windows.Forms.RadioButton
        Me.opt_guada01 = New System.Windows.Forms.RadioButton
        Me.opt_chichi = New System.Windows.Forms.RadioButton
        Me.opt_burm = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.opt_stal02 = New System.Windows.Forms.RadioButton
        Me.opt_stal01 = New System.Windows.Forms.RadioButton
        Me.opt_smol = New System.Windows.Forms.RadioButton
        Me.opt_slov04 = New System.Windows.Forms.RadioButton
        Me.opt_slov03 = New System.Windows.Forms.RadioButton
        Me.opt_slov02 = New System.Windows.Forms.RadioButton
        Me.opt_slov01 = New System.Windows.Forms.RadioButton
        Me.opt_prok = New System.Windows.Forms.RadioButton
        Me.opt_odess = New System.Windows.Forms.RadioButton
        Me.opt_mur02 = New System.Windows.Forms.RadioButton
        Me.opt_mur01 = New System.Windows.Forms.RadioButton
        Me.opt_mto02 = New System.Windows.Forms.RadioButton
        Me.opt_mto01 = New System.Windows.Forms.RadioButton
        Me.opt_mos02 = New System.Windows.Forms.RadioButton
        Me.opt_mos01 = New System.Windows.Forms.RadioButton
        Me.opt_man = New System.Windows.Forms.RadioButton
        Me.opt_lvov = New System.Windows.Forms.RadioButton
        Me.opt_kursk = New System.Windows.Forms.RadioButton
        Me.opt_kur04 = New System.Windows.Forms.RadioButton
        Me.opt_kur03 = New System.Windows.Forms.RadioButton
        Me.opt_kur02 = New System.Windows.Forms.RadioButton
        Me.opt_kur01 = New System.Windows.Forms.RadioButton
        Me.opt_kiev = New System.Windows.Forms.RadioButton
        Me.opt_kalk = New System.Windows.Forms.RadioButton
        Me.opt_iasi = New System.Windows.Forms.RadioButton
        Me.opt_fin02 = New System.Windows.Forms.RadioButton
        Me.opt_fin01 = New System.Windows.Forms.RadioButton
        Me.opt_bessara = New System.Windows.Forms.RadioButton
        Me.opt_balaton02 = New System.Windows.Forms.RadioButton
        Me.opt_balaton01 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.opt_norway = New System.Windows.Forms.RadioButton
        Me.opt_norm03 = New System.Windows.Forms.RadioButton
        Me.opt_norm02 = New System.Windows.Forms.RadioButton
        Me.opt_norm01 = New System.Windows.Forms.RadioButton
        Me.opt_northwesteu = New System.Windows.Forms.RadioButton
        Me.opt_italy = New System.Windows.Forms.RadioButton
        Me.opt_desert = New System.Windows.Forms.RadioButton
        Me.opt_berlin = New System.Windows.Forms.RadioButton
        Me.opt_arden_02 = New System.Windows.Forms.RadioButton
        Me.opt_arden_01 = New System.Windows.Forms.RadioButton
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.opt_hsfx_onl03 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_onl02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_onl01 = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.opt_hsfx_iwo = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_carol02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_carol01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_truk = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_thai = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_santa02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_santa01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_saki = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_ren02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_ren01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_philip = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_palem02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_palem01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_pal02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_pal01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_born02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_born01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_guine = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_midw02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_midw01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_mari = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_marc = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_maki = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kyu = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kwaja = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kto02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kto01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_koko = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kalkh = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_darwin = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_chichi = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_burma = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_aleut = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.opt_hsfx_stalin02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_stalin01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_slova06 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_mos03 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_slova05 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_slova04 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_slova03 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_slova02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_slove01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_slova = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_mos05 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_mos04 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_proka = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_mos02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_mos01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_lvov02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_lvov01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kiev02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kiev01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_don02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_don01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_crime04 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_crime03 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_crime02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_crime01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_bala02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_bala01 = New System.Windows.Forms.RadioButton
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label9 = New System.Windows.Forms.Label
        Me.opt_hsfx_dak = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_zentspa04 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_zentspa03 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_zentspa02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_zentspa01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_zentmi02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_zentmi01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_tar = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_suedspa04 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_suedspa03 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_suedspa02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_suedspa01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_sin = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_sard = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_nspa04 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_nspa03 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_nspa02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_nspa01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_nospa04 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_nospa03 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_nospa02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_nospa01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_noli = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_noaf = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_mto = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_malt03 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_malt02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_malt01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_mada = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kret_rho = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_it = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_el_al = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_cart = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_alg_tu_siz = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_af_i_gr = New System.Windows.Forms.RadioButton
        Me.Label8 = New System.Windows.Forms.Label
        Me.opt_hsfx_zentralal = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_zapo = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_westfr08 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_westfr07 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_westfr06 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_westfr05 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_westfr04 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_westfr03 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_westfr02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_westfr01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_westal = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_sval = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_ostal = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_norw02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_norw01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_norm04 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_norm03 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_norm02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_norm01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kanal08 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kanal07 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kanal06 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kanal05 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kanal04 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kanal03 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kanal02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_kanal01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_got02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_got01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_fin02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_fin01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_biscay = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_berl02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_berl01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_atl02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_atl01 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_ard02 = New System.Windows.Forms.RadioButton
        Me.opt_hsfx_ard01 = New System.Windows.Forms.RadioButton
        Me.lbl_hinweis = New System.Windows.Forms.Label
        Me.cmd_ok = New System.Windows.Forms.Button
        Me.cmd_cancel = New System.Windows.Forms.Button
        Me.lbl_copy = New System.Windows.Forms.Label
        Me.tab_standart.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'tab_standart
        '
        Me.tab_standart.Controls.Add(Me.TabPage1)
        Me.tab_standart.Controls.Add(Me.TabPage2)
        Me.tab_standart.Controls.Add(Me.TabPage3)
        resources.ApplyResources(Me.tab_standart, "tab_standart")
        Me.tab_standart.Name = "tab_standart"
        Me.tab_standart.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.opt_onl23)
        Me.TabPage1.Controls.Add(Me.opt_onl22)
        Me.TabPage1.Controls.Add(Me.opt_onl21)
        Me.TabPage1.Controls.Add(Me.opt_onl20)
        Me.TabPage1.Controls.Add(Me.opt_onl19)
        Me.TabPage1.Controls.Add(Me.opt_onl18)
        Me.TabPage1.Controls.Add(Me.opt_onl17)
        Me.TabPage1.Controls.Add(Me.opt_onl16)
        Me.TabPage1.Controls.Add(Me.opt_onl15)
        Me.TabPage1.Controls.Add(Me.opt_onl14)
        Me.TabPage1.Controls.Add(Me.opt_onl13)
        Me.TabPage1.Controls.Add(Me.opt_onl12)
        Me.TabPage1.Controls.Add(Me.opt_onl11)
        Me.TabPage1.Controls.Add(Me.opt_onl10)
        Me.TabPage1.Controls.Add(Me.opt_onl09)
        Me.TabPage1.Controls.Add(Me.opt_onl08)
        Me.TabPage1.Controls.Add(Me.opt_onl07)
        Me.TabPage1.Controls.Add(Me.opt_onl06)
        Me.TabPage1.Controls.Add(Me.opt_onl05)
        Me.TabPage1.Controls.Add(Me.opt_onl04)
        Me.TabPage1.Controls.Add(Me.opt_onl03)
        Me.TabPage1.Controls.Add(Me.opt_onl02)
        Me.TabPage1.Controls.Add(Me.opt_onl01)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.opt_wake)
        Me.TabPage1.Controls.Add(Me.opt_tara)
        Me.TabPage1.Controls.Add(Me.opt_singa02)
        Me.TabPage1.Controls.Add(Me.opt_singa01)
        Me.TabPage1.Controls.Add(Me.opt_salo06)
        Me.TabPage1.Controls.Add(Me.opt_salo05)
        Me.TabPage1.Controls.Add(Me.opt_salo04)
        Me.TabPage1.Controls.Add(Me.opt_salo03)
        Me.TabPage1.Controls.Add(Me.opt_salo02)
        Me.TabPage1.Controls.Add(Me.opt_salo01)
        Me.TabPage1.Controls.Add(Me.opt_pal02)
        Me.TabPage1.Controls.Add(Me.opt_pal01)
        Me.TabPage1.Controls.Add(Me.opt_oki02)
        Me.TabPage1.Controls.Add(Me.opt_oki01)
        Me.TabPage1.Controls.Add(Me.opt_neug)
        Me.TabPage1.Controls.Add(Me.opt_midw)
        Me.TabPage1.Controls.Add(Me.opt_mari02)
        Me.TabPage1.Controls.Add(Me.opt_mari01)
        Me.TabPage1.Controls.Add(Me.opt_kyu)
        Me.TabPage1.Controls.Add(Me.opt_koral03)
        Me.TabPage1.Controls.Add(Me.opt_koral02)
        Me.TabPage1.Controls.Add(Me.opt_koral01)
        Me.TabPage1.Controls.Add(Me.opt_iwo02)
        Me.TabPage1.Controls.Add(Me.opt_iwo01)
        Me.TabPage1.Controls.Add(Me.opt_haw)
        Me.TabPage1.Controls.Add(Me.opt_guada02)
        Me.TabPage1.Controls.Add(Me.opt_guada01)
        Me.TabPage1.Controls.Add(Me.opt_chichi)
        Me.TabPage1.Controls.Add(Me.opt_burm)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.opt_stal02)
        Me.TabPage1.Controls.Add(Me.opt_stal01)
        Me.TabPage1.Controls.Add(Me.opt_smol)
        Me.TabPage1.Controls.Add(Me.opt_slov04)
        Me.TabPage1.Controls.Add(Me.opt_slov03)
        Me.TabPage1.Controls.Add(Me.opt_slov02)
        Me.TabPage1.Controls.Add(Me.opt_slov01)
        Me.TabPage1.Controls.Add(Me.opt_prok)
        Me.TabPage1.Controls.Add(Me.opt_odess)
        Me.TabPage1.Controls.Add(Me.opt_mur02)
        Me.TabPage1.Controls.Add(Me.opt_mur01)
        Me.TabPage1.Controls.Add(Me.opt_mto02)
        Me.TabPage1.Controls.Add(Me.opt_mto01)
        Me.TabPage1.Controls.Add(Me.opt_mos02)
        Me.TabPage1.Controls.Add(Me.opt_mos01)
        Me.TabPage1.Controls.Add(Me.opt_man)
        Me.TabPage1.Controls.Add(Me.opt_lvov)
        Me.TabPage1.Controls.Add(Me.opt_kursk)
        Me.TabPage1.Controls.Add(Me.opt_kur04)
        Me.TabPage1.Controls.Add(Me.opt_kur03)
        Me.TabPage1.Controls.Add(Me.opt_kur02)
        Me.TabPage1.Controls.Add(Me.opt_kur01)
        Me.TabPage1.Controls.Add(Me.opt_kiev)
        Me.TabPage1.Controls.Add(Me.opt_kalk)
        Me.TabPage1.Controls.Add(Me.opt_iasi)
        Me.TabPage1.Controls.Add(Me.opt_fin02)
        Me.TabPage1.Controls.Add(Me.opt_fin01)
        Me.TabPage1.Controls.Add(Me.opt_bessara)
        Me.TabPage1.Controls.Add(Me.opt_balaton02)
        Me.TabPage1.Controls.Add(Me.opt_balaton01)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.opt_norway)
        Me.TabPage1.Controls.Add(Me.opt_norm03)
        Me.TabPage1.Controls.Add(Me.opt_norm02)
        Me.TabPage1.Controls.Add(Me.opt_norm01)
        Me.TabPage1.Controls.Add(Me.opt_northwesteu)
        Me.TabPage1.Controls.Add(Me.opt_italy)
        Me.TabPage1.Controls.Add(Me.opt_desert)
        Me.TabPage1.Controls.Add(Me.opt_berlin)
        Me.TabPage1.Controls.Add(Me.opt_arden_02)
        Me.TabPage1.Controls.Add(Me.opt_arden_01)
        Me.TabPage1.Controls.Add(Me.ShapeContainer2)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'opt_onl23
        '
        resources.ApplyResources(Me.opt_onl23, "opt_onl23")
        Me.opt_onl23.Name = "opt_onl23"
        Me.opt_onl23.Tag = "pazifik_inseln.mis"
        Me.opt_onl23.UseVisualStyleBackColor = True
        '
        'opt_onl22
        '
        resources.ApplyResources(Me.opt_onl22, "opt_onl22")
        Me.opt_onl22.Name = "opt_onl22"
        Me.opt_onl22.Tag = "online_mt.mis"
        Me.opt_onl22.UseVisualStyleBackColor = True
        '
        'opt_onl21
        '
        resources.ApplyResources(Me.opt_onl21, "opt_onl21")
        Me.opt_onl21.Name = "opt_onl21"
        Me.opt_onl21.Tag = "online_11b.mis"
        Me.opt_onl21.UseVisualStyleBackColor = True
        '
        'opt_onl20
        '
        resources.ApplyResources(Me.opt_onl20, "opt_onl20")
        Me.opt_onl20.Name = "opt_onl20"
        Me.opt_onl20.Tag = "online_11a.mis"
        Me.opt_onl20.UseVisualStyleBackColor = True
        '
        'opt_onl19
        '
        resources.ApplyResources(Me.opt_onl19, "opt_onl19")
        Me.opt_onl19.Name = "opt_onl19"
        Me.opt_onl19.Tag = "online_10b_winter.mis"
        Me.opt_onl19.UseVisualStyleBackColor = True
        '
        'opt_onl18
        '
        resources.ApplyResources(Me.opt_onl18, "opt_onl18")
        Me.opt_onl18.Name = "opt_onl18"
        Me.opt_onl18.Tag = "online_10b.mis"
        Me.opt_onl18.UseVisualStyleBackColor = True
        '
        'opt_onl17
        '
        resources.ApplyResources(Me.opt_onl17, "opt_onl17")
        Me.opt_onl17.Name = "opt_onl17"
        Me.opt_onl17.Tag = "online_10a_winter.mis"
        Me.opt_onl17.UseVisualStyleBackColor = True
        '
        'opt_onl16
        '
        resources.ApplyResources(Me.opt_onl16, "opt_onl16")
        Me.opt_onl16.Name = "opt_onl16"
        Me.opt_onl16.Tag = "online_10a.mis"
        Me.opt_onl16.UseVisualStyleBackColor = True
        '
        'opt_onl15
        '
        resources.ApplyResources(Me.opt_onl15, "opt_onl15")
        Me.opt_onl15.Name = "opt_onl15"
        Me.opt_onl15.Tag = "online_9b_winter.mis"
        Me.opt_onl15.UseVisualStyleBackColor = True
        '
        'opt_onl14
        '
        resources.ApplyResources(Me.opt_onl14, "opt_onl14")
        Me.opt_onl14.Name = "opt_onl14"
        Me.opt_onl14.Tag = "online_9b.mis"
        Me.opt_onl14.UseVisualStyleBackColor = True
        '
        'opt_onl13
        '
        resources.ApplyResources(Me.opt_onl13, "opt_onl13")
        Me.opt_onl13.Name = "opt_onl13"
        Me.opt_onl13.Tag = "online_9a_winter.mis"
        Me.opt_onl13.UseVisualStyleBackColor = True
        '
        'opt_onl12
        '
        resources.ApplyResources(Me.opt_onl12, "opt_onl12")
        Me.opt_onl12.Name = "opt_onl12"
        Me.opt_onl12.Tag = "online_9a.mis"
        Me.opt_onl12.UseVisualStyleBackColor = True
        '
        'opt_onl11
        '
        resources.ApplyResources(Me.opt_onl11, "opt_onl11")
        Me.opt_onl11.Name = "opt_onl11"
        Me.opt_onl11.Tag = "online_8a_inseln.mis"
        Me.opt_onl11.UseVisualStyleBackColor = True
        '
        'opt_onl10
        '
        resources.ApplyResources(Me.opt_onl10, "opt_onl10")
        Me.opt_onl10.Name = "opt_onl10"
        Me.opt_onl10.Tag = "online_7_inseln.mis"
        Me.opt_onl10.UseVisualStyleBackColor = True
        '
        'opt_onl09
        '
        resources.ApplyResources(Me.opt_onl09, "opt_onl09")
        Me.opt_onl09.Name = "opt_onl09"
        Me.opt_onl09.Tag = "online_6_insel.mis"
        Me.opt_onl09.UseVisualStyleBackColor = True
        '
        'opt_onl08
        '
        resources.ApplyResources(Me.opt_onl08, "opt_onl08")
        Me.opt_onl08.Name = "opt_onl08"
        Me.opt_onl08.Tag = "online_5_sommer.mis"
        Me.opt_onl08.UseVisualStyleBackColor = True
        '
        'opt_onl07
        '
        resources.ApplyResources(Me.opt_onl07, "opt_onl07")
        Me.opt_onl07.Name = "opt_onl07"
        Me.opt_onl07.Tag = "online_4_sommer.mis"
        Me.opt_onl07.UseVisualStyleBackColor = True
        '
        'opt_onl06
        '
        resources.ApplyResources(Me.opt_onl06, "opt_onl06")
        Me.opt_onl06.Name = "opt_onl06"
        Me.opt_onl06.Tag = "online_3_sommer.mis"
        Me.opt_onl06.UseVisualStyleBackColor = True
        '
        'opt_onl05
        '
        resources.ApplyResources(Me.opt_onl05, "opt_onl05")
        Me.opt_onl05.Name = "opt_onl05"
        Me.opt_onl05.Tag = "online_2_winter.mis"
        Me.opt_onl05.UseVisualStyleBackColor = True
        '
        'opt_onl04
        '
        resources.ApplyResources(Me.opt_onl04, "opt_onl04")
        Me.opt_onl04.Name = "opt_onl04"
        Me.opt_onl04.Tag = "online_2_sommer.mis"
        Me.opt_onl04.UseVisualStyleBackColor = True
        '
        'opt_onl03
        '
        resources.ApplyResources(Me.opt_onl03, "opt_onl03")
        Me.opt_onl03.Name = "opt_onl03"
        Me.opt_onl03.Tag = "online_1_winter.mis"
        Me.opt_onl03.UseVisualStyleBackColor = True
        '
        'opt_onl02
        '
        resources.ApplyResources(Me.opt_onl02, "opt_onl02")
        Me.opt_onl02.Name = "opt_onl02"
        Me.opt_onl02.Tag = "online_1_sommer.mis"
        Me.opt_onl02.UseVisualStyleBackColor = True
        '
        'opt_onl01
        '
        resources.ApplyResources(Me.opt_onl01, "opt_onl01")
        Me.opt_onl01.Name = "opt_onl01"
        Me.opt_onl01.Tag = "online_1_inseln.mis"
        Me.opt_onl01.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'opt_wake
        '
        resources.ApplyResources(Me.opt_wake, "opt_wake")
        Me.opt_wake.Name = "opt_wake"
        Me.opt_wake.Tag = "wake_island.mis"
        Me.opt_wake.UseVisualStyleBackColor = True
        '
        'opt_tara
        '
        resources.ApplyResources(Me.opt_tara, "opt_tara")
        Me.opt_tara.Name = "opt_tara"
        Me.opt_tara.Tag = "tarawa.mis"
        Me.opt_tara.UseVisualStyleBackColor = True
        '
        'opt_singa02
        '
        resources.ApplyResources(Me.opt_singa02, "opt_singa02")
        Me.opt_singa02.Name = "opt_singa02"
        Me.opt_singa02.Tag = "singapur_2.mis"
        Me.opt_singa02.UseVisualStyleBackColor = True
        '
        'opt_singa01
        '
        resources.ApplyResources(Me.opt_singa01, "opt_singa01")
        Me.opt_singa01.Name = "opt_singa01"
        Me.opt_singa01.Tag = "singapur_1.mis"
        Me.opt_singa01.UseVisualStyleBackColor = True
        '
        'opt_salo06
        '
        resources.ApplyResources(Me.opt_salo06, "opt_salo06")
        Me.opt_salo06.Name = "opt_salo06"
        Me.opt_salo06.Tag = "salomonen_jan44.mis"
        Me.opt_salo06.UseVisualStyleBackColor = True
        '
        'opt_salo05
        '
        resources.ApplyResources(Me.opt_salo05, "opt_salo05")
        Me.opt_salo05.Name = "opt_salo05"
        Me.opt_salo05.Tag = "salomonen_okt43.mis"
        Me.opt_salo05.UseVisualStyleBackColor = True
        '
        'opt_salo04
        '
        resources.ApplyResources(Me.opt_salo04, "opt_salo04")
        Me.opt_salo04.Name = "opt_salo04"
        Me.opt_salo04.Tag = "salomonen_jul43.mis"
        Me.opt_salo04.UseVisualStyleBackColor = True
        '
        'opt_salo03
        '
        resources.ApplyResources(Me.opt_salo03, "opt_salo03")
        Me.opt_salo03.Name = "opt_salo03"
        Me.opt_salo03.Tag = "salomonen_dez42.mis"
        Me.opt_salo03.UseVisualStyleBackColor = True
        '
        'opt_salo02
        '
        resources.ApplyResources(Me.opt_salo02, "opt_salo02")
        Me.opt_salo02.Name = "opt_salo02"
        Me.opt_salo02.Tag = "salomonen_okt42.mis"
        Me.opt_salo02.UseVisualStyleBackColor = True
        '
        'opt_salo01
        '
        resources.ApplyResources(Me.opt_salo01, "opt_salo01")
        Me.opt_salo01.Name = "opt_salo01"
        Me.opt_salo01.Tag = "salomonen_aug42.mis"
        Me.opt_salo01.UseVisualStyleBackColor = True
        '
        'opt_pal02
        '
        resources.ApplyResources(Me.opt_pal02, "opt_pal02")
        Me.opt_pal02.Name = "opt_pal02"
        Me.opt_pal02.Tag = "palau.mis"
        Me.opt_pal02.UseVisualStyleBackColor = True
        '
        'opt_pal01
        '
        resources.ApplyResources(Me.opt_pal01, "opt_pal01")
        Me.opt_pal01.Name = "opt_pal01"
        Me.opt_pal01.Tag = "palau_online.mis"
        Me.opt_pal01.UseVisualStyleBackColor = True
        '
        'opt_oki02
        '
        resources.ApplyResources(Me.opt_oki02, "opt_oki02")
        Me.opt_oki02.Name = "opt_oki02"
        Me.opt_oki02.Tag = "okinawa.mis"
        Me.opt_oki02.UseVisualStyleBackColor = True
        '
        'opt_oki01
        '
        resources.ApplyResources(Me.opt_oki01, "opt_oki01")
        Me.opt_oki01.Name = "opt_oki01"
        Me.opt_oki01.Tag = "okinawa_online.mis"
        Me.opt_oki01.UseVisualStyleBackColor = True
        '
        'opt_neug
        '
        resources.ApplyResources(Me.opt_neug, "opt_neug")
        Me.opt_neug.Name = "opt_neug"
        Me.opt_neug.Tag = "neu_guinea.mis"
        Me.opt_neug.UseVisualStyleBackColor = True
        '
        'opt_midw
        '
        resources.ApplyResources(Me.opt_midw, "opt_midw")
        Me.opt_midw.Name = "opt_midw"
        Me.opt_midw.Tag = "midway.mis"
        Me.opt_midw.UseVisualStyleBackColor = True
        '
        'opt_mari02
        '
        resources.ApplyResources(Me.opt_mari02, "opt_mari02")
        Me.opt_mari02.Name = "opt_mari02"
        Me.opt_mari02.Tag = "marianas.mis"
        Me.opt_mari02.UseVisualStyleBackColor = True
        '
        'opt_mari01
        '
        resources.ApplyResources(Me.opt_mari01, "opt_mari01")
        Me.opt_mari01.Name = "opt_mari01"
        Me.opt_mari01.Tag = "marianas_online.mis"
        Me.opt_mari01.UseVisualStyleBackColor = True
        '
        'opt_kyu
        '
        resources.ApplyResources(Me.opt_kyu, "opt_kyu")
        Me.opt_kyu.Name = "opt_kyu"
        Me.opt_kyu.Tag = "kyushu_(sue" & Global.Microsoft.VisualBasic.ChrW(129) & "djapan).mis"
        Me.opt_kyu.UseVisualStyleBackColor = True
        '
        'opt_koral03
        '
        resources.ApplyResources(Me.opt_koral03, "opt_koral03")
        Me.opt_koral03.Name = "opt_koral03"
        Me.opt_koral03.Tag = "korallensee.mis"
        Me.opt_koral03.UseVisualStyleBackColor = True
        '
        'opt_koral02
        '
        resources.ApplyResources(Me.opt_koral02, "opt_koral02")
        Me.opt_koral02.Name = "opt_koral02"
        Me.opt_koral02.Tag = "korallensee_online_2.mis"
        Me.opt_koral02.UseVisualStyleBackColor = True
        '
        'opt_koral01
        '
        resources.ApplyResources(Me.opt_koral01, "opt_koral01")
        Me.opt_koral01.Name = "opt_koral01"
        Me.opt_koral01.Tag = "korallensee_online_1.mis"
        Me.opt_koral01.UseVisualStyleBackColor = True
        '
        'opt_iwo02
        '
        resources.ApplyResources(Me.opt_iwo02, "opt_iwo02")
        Me.opt_iwo02.Name = "opt_iwo02"
        Me.opt_iwo02.Tag = "iwo_jima.mis"
        Me.opt_iwo02.UseVisualStyleBackColor = True
        '
        'opt_iwo01
        '
        resources.ApplyResources(Me.opt_iwo01, "opt_iwo01")
        Me.opt_iwo01.Name = "opt_iwo01"
        Me.opt_iwo01.Tag = "iwo_jima_online.mis"
        Me.opt_iwo01.UseVisualStyleBackColor = True
        '
        'opt_haw
        '
        resources.ApplyResources(Me.opt_haw, "opt_haw")
        Me.opt_haw.Name = "opt_haw"
        Me.opt_haw.Tag = "hawaii.mis"
        Me.opt_haw.UseVisualStyleBackColor = True
        '
        'opt_guada02
        '
        resources.ApplyResources(Me.opt_guada02, "opt_guada02")
        Me.opt_guada02.Name = "opt_guada02"
        Me.opt_guada02.Tag = "guadalcanal.mis"
        Me.opt_guada02.UseVisualStyleBackColor = True
        '
        'opt_guada01
        '
        resources.ApplyResources(Me.opt_guada01, "opt_guada01")
        Me.opt_guada01.Name = "opt_guada01"
        Me.opt_guada01.Tag = "guadalcanal_(frue" & Global.Microsoft.VisualBasic.ChrW(129) & "h).mis"
        Me.opt_guada01.UseVisualStyleBackColor = True
        '
        'opt_chichi
        '
        resources.ApplyResources(Me.opt_chichi, "opt_chichi")
        Me.opt_chichi.Name = "opt_chichi"
        Me.opt_chichi.Tag = "chichi_jima.mis"
        Me.opt_chichi.UseVisualStyleBackColor = True
        '
        'opt_burm
        '
        resources.ApplyResources(Me.opt_burm, "opt_burm")
        Me.opt_burm.Name = "opt_burm"
        Me.opt_burm.Tag = "burma.mis"
        Me.opt_burm.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'opt_stal02
        '
        resources.ApplyResources(Me.opt_stal02, "opt_stal02")
        Me.opt_stal02.Name = "opt_stal02"
        Me.opt_stal02.Tag = "stalingrad_2.mis"
        Me.opt_stal02.UseVisualStyleBackColor = True
        '
        'opt_stal01
        '
        resources.ApplyResources(Me.opt_stal01, "opt_stal01")
        Me.opt_stal01.Name = "opt_stal01"
        Me.opt_stal01.Tag = "stalingrad_1.mis"
        Me.opt_stal01.UseVisualStyleBackColor = True
        '
        'opt_smol
        '
        resources.ApplyResources(Me.opt_smol, "opt_smol")
        Me.opt_smol.Name = "opt_smol"
        Me.opt_smol.Tag = "smolensk.mis"
        Me.opt_smol.UseVisualStyleBackColor = True
        '
        'opt_slov04
        '
        resources.ApplyResources(Me.opt_slov04, "opt_slov04")
        Me.opt_slov04.Name = "opt_slov04"
        Me.opt_slov04.Tag = "slovakia_winter.mis"
        Me.opt_slov04.UseVisualStyleBackColor = True
        '
        'opt_slov03
        '
        resources.ApplyResources(Me.opt_slov03, "opt_slov03")
        Me.opt_slov03.Name = "opt_slov03"
        Me.opt_slov03.Tag = "slovakia_winter_light.mis"
        Me.opt_slov03.UseVisualStyleBackColor = True
        '
        'opt_slov02
        '
        resources.ApplyResources(Me.opt_slov02, "opt_slov02")
        Me.opt_slov02.Name = "opt_slov02"
        Me.opt_slov02.Tag = "slovakia_sommer.mis"
        Me.opt_slov02.UseVisualStyleBackColor = True
        '
        'opt_slov01
        '
        resources.ApplyResources(Me.opt_slov01, "opt_slov01")
        Me.opt_slov01.Name = "opt_slov01"
        Me.opt_slov01.Tag = "slovakia_sommer_light.mis"
        Me.opt_slov01.UseVisualStyleBackColor = True
        '
        'opt_prok
        '
        resources.ApplyResources(Me.opt_prok, "opt_prok")
        Me.opt_prok.Name = "opt_prok"
        Me.opt_prok.Tag = "prokhorovka.mis"
        Me.opt_prok.UseVisualStyleBackColor = True
        '
        'opt_odess
        '
        resources.ApplyResources(Me.opt_odess, "opt_odess")
        Me.opt_odess.Name = "opt_odess"
        Me.opt_odess.Tag = "odessa.mis"
        Me.opt_odess.UseVisualStyleBackColor = True
        '
        'opt_mur02
        '
        resources.ApplyResources(Me.opt_mur02, "opt_mur02")
        Me.opt_mur02.Name = "opt_mur02"
        Me.opt_mur02.Tag = "murmansk.mis"
        Me.opt_mur02.UseVisualStyleBackColor = True
        '
        'opt_mur01
        '
        resources.ApplyResources(Me.opt_mur01, "opt_mur01")
        Me.opt_mur01.Name = "opt_mur01"
        Me.opt_mur01.Tag = "murmansk_sommer.mis"
        Me.opt_mur01.UseVisualStyleBackColor = True
        '
        'opt_mto02
        '
        resources.ApplyResources(Me.opt_mto02, "opt_mto02")
        Me.opt_mto02.Name = "opt_mto02"
        Me.opt_mto02.Tag = "mto.mis"
        Me.opt_mto02.UseVisualStyleBackColor = True
        '
        'opt_mto01
        '
        resources.ApplyResources(Me.opt_mto01, "opt_mto01")
        Me.opt_mto01.Name = "opt_mto01"
        Me.opt_mto01.Tag = "mto_light.mis"
        Me.opt_mto01.UseVisualStyleBackColor = True
        '
        'opt_mos02
        '
        resources.ApplyResources(Me.opt_mos02, "opt_mos02")
        Me.opt_mos02.Name = "opt_mos02"
        Me.opt_mos02.Tag = "moskau_2.mis"
        Me.opt_mos02.UseVisualStyleBackColor = True
        '
        'opt_mos01
        '
        resources.ApplyResources(Me.opt_mos01, "opt_mos01")
        Me.opt_mos01.Name = "opt_mos01"
        Me.opt_mos01.Tag = "moskau_1.mis"
        Me.opt_mos01.UseVisualStyleBackColor = True
        '
        'opt_man
        '
        resources.ApplyResources(Me.opt_man, "opt_man")
        Me.opt_man.Name = "opt_man"
        Me.opt_man.Tag = "manchurei.mis"
        Me.opt_man.UseVisualStyleBackColor = True
        '
        'opt_lvov
        '
        resources.ApplyResources(Me.opt_lvov, "opt_lvov")
        Me.opt_lvov.Name = "opt_lvov"
        Me.opt_lvov.Tag = "lvov.mis"
        Me.opt_lvov.UseVisualStyleBackColor = True
        '
        'opt_kursk
        '
        resources.ApplyResources(Me.opt_kursk, "opt_kursk")
        Me.opt_kursk.Name = "opt_kursk"
        Me.opt_kursk.Tag = "kursk.mis"
        Me.opt_kursk.UseVisualStyleBackColor = True
        '
        'opt_kur04
        '
        resources.ApplyResources(Me.opt_kur04, "opt_kur04")
        Me.opt_kur04.Name = "opt_kur04"
        Me.opt_kur04.Tag = "kurland_winter-online.mis"
        Me.opt_kur04.UseVisualStyleBackColor = True
        '
        'opt_kur03
        '
        resources.ApplyResources(Me.opt_kur03, "opt_kur03")
        Me.opt_kur03.Name = "opt_kur03"
        Me.opt_kur03.Tag = "kurland_winter.mis"
        Me.opt_kur03.UseVisualStyleBackColor = True
        '
        'opt_kur02
        '
        resources.ApplyResources(Me.opt_kur02, "opt_kur02")
        Me.opt_kur02.Name = "opt_kur02"
        Me.opt_kur02.Tag = "kurland_herbst-online.mis"
        Me.opt_kur02.UseVisualStyleBackColor = True
        '
        'opt_kur01
        '
        resources.ApplyResources(Me.opt_kur01, "opt_kur01")
        Me.opt_kur01.Name = "opt_kur01"
        Me.opt_kur01.Tag = "kurland_herbst.mis"
        Me.opt_kur01.UseVisualStyleBackColor = True
        '
        'opt_kiev
        '
        resources.ApplyResources(Me.opt_kiev, "opt_kiev")
        Me.opt_kiev.Name = "opt_kiev"
        Me.opt_kiev.Tag = "kiev.mis"
        Me.opt_kiev.UseVisualStyleBackColor = True
        '
        'opt_kalk
        '
        resources.ApplyResources(Me.opt_kalk, "opt_kalk")
        Me.opt_kalk.Name = "opt_kalk"
        Me.opt_kalk.Tag = "kalkhin_gol.mis"
        Me.opt_kalk.UseVisualStyleBackColor = True
        '
        'opt_iasi
        '
        resources.ApplyResources(Me.opt_iasi, "opt_iasi")
        Me.opt_iasi.Name = "opt_iasi"
        Me.opt_iasi.Tag = "iasi.mis"
        Me.opt_iasi.UseVisualStyleBackColor = True
        '
        'opt_fin02
        '
        resources.ApplyResources(Me.opt_fin02, "opt_fin02")
        Me.opt_fin02.Name = "opt_fin02"
        Me.opt_fin02.Tag = "golf_von_finland_2.mis"
        Me.opt_fin02.UseVisualStyleBackColor = True
        '
        'opt_fin01
        '
        resources.ApplyResources(Me.opt_fin01, "opt_fin01")
        Me.opt_fin01.Name = "opt_fin01"
        Me.opt_fin01.Tag = "golf_von_finland_1.mis"
        Me.opt_fin01.UseVisualStyleBackColor = True
        '
        'opt_bessara
        '
        resources.ApplyResources(Me.opt_bessara, "opt_bessara")
        Me.opt_bessara.Name = "opt_bessara"
        Me.opt_bessara.Tag = "bessarabien.mis"
        Me.opt_bessara.UseVisualStyleBackColor = True
        '
        'opt_balaton02
        '
        resources.ApplyResources(Me.opt_balaton02, "opt_balaton02")
        Me.opt_balaton02.Name = "opt_balaton02"
        Me.opt_balaton02.Tag = "balaton_2.mis"
        Me.opt_balaton02.UseVisualStyleBackColor = True
        '
        'opt_balaton01
        '
        resources.ApplyResources(Me.opt_balaton01, "opt_balaton01")
        Me.opt_balaton01.Name = "opt_balaton01"
        Me.opt_balaton01.Tag = "balaton_1.mis"
        Me.opt_balaton01.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'opt_norway
        '
        resources.ApplyResources(Me.opt_norway, "opt_norway")
        Me.opt_norway.Name = "opt_norway"
        Me.opt_norway.Tag = "norwegen.mis"
        Me.opt_norway.UseVisualStyleBackColor = True
        '
        'opt_norm03
        '
        resources.ApplyResources(Me.opt_norm03, "opt_norm03")
        Me.opt_norm03.Name = "opt_norm03"
        Me.opt_norm03.Tag = "normandie_3.mis"
        Me.opt_norm03.UseVisualStyleBackColor = True
        '
        'opt_norm02
        '
        resources.ApplyResources(Me.opt_norm02, "opt_norm02")
        Me.opt_norm02.Name = "opt_norm02"
        Me.opt_norm02.Tag = "normandie_2.mis"
        Me.opt_norm02.UseVisualStyleBackColor = True
        '
        'opt_norm01
        '
        resources.ApplyResources(Me.opt_norm01, "opt_norm01")
        Me.opt_norm01.Name = "opt_norm01"
        Me.opt_norm01.Tag = "normandie_1.mis"
        Me.opt_norm01.UseVisualStyleBackColor = True
        '
        'opt_northwesteu
        '
        resources.ApplyResources(Me.opt_northwesteu, "opt_northwesteu")
        Me.opt_northwesteu.Name = "opt_northwesteu"
        Me.opt_northwesteu.Tag = "nordwesteuropa.mis"
        Me.opt_northwesteu.UseVisualStyleBackColor = True
        '
        'opt_italy
        '
        resources.ApplyResources(Me.opt_italy, "opt_italy")
        Me.opt_italy.Name = "opt_italy"
        Me.opt_italy.Tag = "italien_online.mis"
        Me.opt_italy.UseVisualStyleBackColor = True
        '
        'opt_desert
        '
        resources.ApplyResources(Me.opt_desert, "opt_desert")
        Me.opt_desert.Name = "opt_desert"
        Me.opt_desert.Tag = "desert online.mis"
        Me.opt_desert.UseVisualStyleBackColor = True
        '
        'opt_berlin
        '
        resources.ApplyResources(Me.opt_berlin, "opt_berlin")
        Me.opt_berlin.Name = "opt_berlin"
        Me.opt_berlin.Tag = "berlin.mis"
        Me.opt_berlin.UseVisualStyleBackColor = True
        '
        'opt_arden_02
        '
        resources.ApplyResources(Me.opt_arden_02, "opt_arden_02")
        Me.opt_arden_02.Name = "opt_arden_02"
        Me.opt_arden_02.Tag = "ardennen-winter.mis"
        Me.opt_arden_02.UseVisualStyleBackColor = True
        '
        'opt_arden_01
        '
        resources.ApplyResources(Me.opt_arden_01, "opt_arden_01")
        Me.opt_arden_01.Name = "opt_arden_01"
        Me.opt_arden_01.Tag = "ardennen-sommer.mis"
        Me.opt_arden_01.UseVisualStyleBackColor = True
        '
        'ShapeContainer2
        '
        resources.ApplyResources(Me.ShapeContainer2, "ShapeContainer2")
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2})
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape3
        '
        resources.ApplyResources(Me.LineShape3, "LineShape3")
        Me.LineShape3.Name = "LineShape3"
        '
        'LineShape2
        '
        resources.ApplyResources(Me.LineShape2, "LineShape2")
        Me.LineShape2.Name = "LineShape2"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_onl03)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_onl02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_onl01)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_iwo)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_carol02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_carol01)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_truk)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_thai)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_santa02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_santa01)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_saki)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_ren02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_ren01)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_philip)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_palem02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_palem01)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_pal02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_pal01)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_born02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_born01)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_guine)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_midw02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_midw01)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_mari)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_marc)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_maki)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_kyu)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_kwaja)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_kto02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_kto01)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_koko)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_kalkh)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_darwin)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_chichi)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_burma)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_aleut)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_stalin02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_stalin01)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_slova06)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_mos03)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_slova05)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_slova04)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_slova03)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_slova02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_slove01)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_slova)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_mos05)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_mos04)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_proka)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_mos02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_mos01)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_lvov02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_lvov01)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_kiev02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_kiev01)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_don02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_don01)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_crime04)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_crime03)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_crime02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_crime01)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_bala02)
        Me.TabPage2.Controls.Add(Me.opt_hsfx_bala01)
        Me.TabPage2.Controls.Add(Me.ShapeContainer1)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'opt_hsfx_onl03
        '
        resources.ApplyResources(Me.opt_hsfx_onl03, "opt_hsfx_onl03")
        Me.opt_hsfx_onl03.Name = "opt_hsfx_onl03"
        Me.opt_hsfx_onl03.TabStop = True
        Me.opt_hsfx_onl03.Tag = "hsfx_mountains_online.mis"
        Me.opt_hsfx_onl03.UseVisualStyleBackColor = True
        '
        'opt_hsfx_onl02
        '
        resources.ApplyResources(Me.opt_hsfx_onl02, "opt_hsfx_onl02")
        Me.opt_hsfx_onl02.Name = "opt_hsfx_onl02"
        Me.opt_hsfx_onl02.TabStop = True
        Me.opt_hsfx_onl02.Tag = "hsfx_flight_test_map_(BBury).mis"
        Me.opt_hsfx_onl02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_onl01
        '
        resources.ApplyResources(Me.opt_hsfx_onl01, "opt_hsfx_onl01")
        Me.opt_hsfx_onl01.Name = "opt_hsfx_onl01"
        Me.opt_hsfx_onl01.TabStop = True
        Me.opt_hsfx_onl01.Tag = "hsfx_ferte_alias_virtual_2.0_(PA).mis"
        Me.opt_hsfx_onl01.UseVisualStyleBackColor = True
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'opt_hsfx_iwo
        '
        resources.ApplyResources(Me.opt_hsfx_iwo, "opt_hsfx_iwo")
        Me.opt_hsfx_iwo.Name = "opt_hsfx_iwo"
        Me.opt_hsfx_iwo.TabStop = True
        Me.opt_hsfx_iwo.Tag = "hsfx_iwo_jima_(redko).mis"
        Me.opt_hsfx_iwo.UseVisualStyleBackColor = True
        '
        'opt_hsfx_carol02
        '
        resources.ApplyResources(Me.opt_hsfx_carol02, "opt_hsfx_carol02")
        Me.opt_hsfx_carol02.Name = "opt_hsfx_carol02"
        Me.opt_hsfx_carol02.TabStop = True
        Me.opt_hsfx_carol02.Tag = "hsfx_western_carolines_mid_1944_(DaveOD06).mis"
        Me.opt_hsfx_carol02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_carol01
        '
        resources.ApplyResources(Me.opt_hsfx_carol01, "opt_hsfx_carol01")
        Me.opt_hsfx_carol01.Name = "opt_hsfx_carol01"
        Me.opt_hsfx_carol01.TabStop = True
        Me.opt_hsfx_carol01.Tag = "hsfx_western_carolines_late_1944_(DaveOD06).mis"
        Me.opt_hsfx_carol01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_truk
        '
        resources.ApplyResources(Me.opt_hsfx_truk, "opt_hsfx_truk")
        Me.opt_hsfx_truk.Name = "opt_hsfx_truk"
        Me.opt_hsfx_truk.TabStop = True
        Me.opt_hsfx_truk.Tag = "hsfx_truk_(LS).mis"
        Me.opt_hsfx_truk.UseVisualStyleBackColor = True
        '
        'opt_hsfx_thai
        '
        resources.ApplyResources(Me.opt_hsfx_thai, "opt_hsfx_thai")
        Me.opt_hsfx_thai.Name = "opt_hsfx_thai"
        Me.opt_hsfx_thai.TabStop = True
        Me.opt_hsfx_thai.Tag = "hsfx_thailand_(ffb).mis"
        Me.opt_hsfx_thai.UseVisualStyleBackColor = True
        '
        'opt_hsfx_santa02
        '
        resources.ApplyResources(Me.opt_hsfx_santa02, "opt_hsfx_santa02")
        Me.opt_hsfx_santa02.Name = "opt_hsfx_santa02"
        Me.opt_hsfx_santa02.TabStop = True
        Me.opt_hsfx_santa02.Tag = "hsfx_santa_cruz_42_(LS).mis"
        Me.opt_hsfx_santa02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_santa01
        '
        resources.ApplyResources(Me.opt_hsfx_santa01, "opt_hsfx_santa01")
        Me.opt_hsfx_santa01.Name = "opt_hsfx_santa01"
        Me.opt_hsfx_santa01.TabStop = True
        Me.opt_hsfx_santa01.Tag = "hsfx_santa_cruz_(LS).mis"
        Me.opt_hsfx_santa01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_saki
        '
        resources.ApplyResources(Me.opt_hsfx_saki, "opt_hsfx_saki")
        Me.opt_hsfx_saki.Name = "opt_hsfx_saki"
        Me.opt_hsfx_saki.TabStop = True
        Me.opt_hsfx_saki.Tag = "hsfx_sakishima_(IJ).mis"
        Me.opt_hsfx_saki.UseVisualStyleBackColor = True
        '
        'opt_hsfx_ren02
        '
        resources.ApplyResources(Me.opt_hsfx_ren02, "opt_hsfx_ren02")
        Me.opt_hsfx_ren02.Name = "opt_hsfx_ren02"
        Me.opt_hsfx_ren02.TabStop = True
        Me.opt_hsfx_ren02.Tag = "hsfx_rennell_islands_43_(LS).mis"
        Me.opt_hsfx_ren02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_ren01
        '
        resources.ApplyResources(Me.opt_hsfx_ren01, "opt_hsfx_ren01")
        Me.opt_hsfx_ren01.Name = "opt_hsfx_ren01"
        Me.opt_hsfx_ren01.TabStop = True
        Me.opt_hsfx_ren01.Tag = "hsfx_rennell_islands_(LS).mis"
        Me.opt_hsfx_ren01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_philip
        '
        resources.ApplyResources(Me.opt_hsfx_philip, "opt_hsfx_philip")
        Me.opt_hsfx_philip.Name = "opt_hsfx_philip"
        Me.opt_hsfx_philip.TabStop = True
        Me.opt_hsfx_philip.Tag = "hsfx_philippinen_v.2_(dlv).mis"
        Me.opt_hsfx_philip.UseVisualStyleBackColor = True
        '
        'opt_hsfx_palem02
        '
        resources.ApplyResources(Me.opt_hsfx_palem02, "opt_hsfx_palem02")
        Me.opt_hsfx_palem02.Name = "opt_hsfx_palem02"
        Me.opt_hsfx_palem02.TabStop = True
        Me.opt_hsfx_palem02.Tag = "hsfx_palembang_45_(IJ).mis"
        Me.opt_hsfx_palem02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_palem01
        '
        resources.ApplyResources(Me.opt_hsfx_palem01, "opt_hsfx_palem01")
        Me.opt_hsfx_palem01.Name = "opt_hsfx_palem01"
        Me.opt_hsfx_palem01.TabStop = True
        Me.opt_hsfx_palem01.Tag = "hsfx_palembang_42_(IJ).mis"
        Me.opt_hsfx_palem01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_pal02
        '
        resources.ApplyResources(Me.opt_hsfx_pal02, "opt_hsfx_pal02")
        Me.opt_hsfx_pal02.Name = "opt_hsfx_pal02"
        Me.opt_hsfx_pal02.TabStop = True
        Me.opt_hsfx_pal02.Tag = "hsfx_palau_online_(redko).mis"
        Me.opt_hsfx_pal02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_pal01
        '
        resources.ApplyResources(Me.opt_hsfx_pal01, "opt_hsfx_pal01")
        Me.opt_hsfx_pal01.Name = "opt_hsfx_pal01"
        Me.opt_hsfx_pal01.TabStop = True
        Me.opt_hsfx_pal01.Tag = "hsfx_palau_(redko).mis"
        Me.opt_hsfx_pal01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_born02
        '
        resources.ApplyResources(Me.opt_hsfx_born02, "opt_hsfx_born02")
        Me.opt_hsfx_born02.Name = "opt_hsfx_born02"
        Me.opt_hsfx_born02.TabStop = True
        Me.opt_hsfx_born02.Tag = "hsfx_nord_borneo_1943-45_(Farang).mis"
        Me.opt_hsfx_born02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_born01
        '
        resources.ApplyResources(Me.opt_hsfx_born01, "opt_hsfx_born01")
        Me.opt_hsfx_born01.Name = "opt_hsfx_born01"
        Me.opt_hsfx_born01.TabStop = True
        Me.opt_hsfx_born01.Tag = "hsfx_nord_borneo_1942_(Farang).mis"
        Me.opt_hsfx_born01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_guine
        '
        resources.ApplyResources(Me.opt_hsfx_guine, "opt_hsfx_guine")
        Me.opt_hsfx_guine.Name = "opt_hsfx_guine"
        Me.opt_hsfx_guine.TabStop = True
        Me.opt_hsfx_guine.Tag = "hsfx_neu_guinea_expanded_(Hawk5).mis"
        Me.opt_hsfx_guine.UseVisualStyleBackColor = True
        '
        'opt_hsfx_midw02
        '
        resources.ApplyResources(Me.opt_hsfx_midw02, "opt_hsfx_midw02")
        Me.opt_hsfx_midw02.Name = "opt_hsfx_midw02"
        Me.opt_hsfx_midw02.TabStop = True
        Me.opt_hsfx_midw02.Tag = "hsfx_midway_late_war_(Cat)(BA).mis"
        Me.opt_hsfx_midw02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_midw01
        '
        resources.ApplyResources(Me.opt_hsfx_midw01, "opt_hsfx_midw01")
        Me.opt_hsfx_midw01.Name = "opt_hsfx_midw01"
        Me.opt_hsfx_midw01.TabStop = True
        Me.opt_hsfx_midw01.Tag = "hsfx_midway_expanded_(Cat).mis"
        Me.opt_hsfx_midw01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_mari
        '
        resources.ApplyResources(Me.opt_hsfx_mari, "opt_hsfx_mari")
        Me.opt_hsfx_mari.Name = "opt_hsfx_mari"
        Me.opt_hsfx_mari.TabStop = True
        Me.opt_hsfx_mari.Tag = "hsfx_marianas_expanded_(DaveOD06).mis"
        Me.opt_hsfx_mari.UseVisualStyleBackColor = True
        '
        'opt_hsfx_marc
        '
        resources.ApplyResources(Me.opt_hsfx_marc, "opt_hsfx_marc")
        Me.opt_hsfx_marc.Name = "opt_hsfx_marc"
        Me.opt_hsfx_marc.TabStop = True
        Me.opt_hsfx_marc.Tag = "hsfx_marcus_islands_(LS).mis"
        Me.opt_hsfx_marc.UseVisualStyleBackColor = True
        '
        'opt_hsfx_maki
        '
        resources.ApplyResources(Me.opt_hsfx_maki, "opt_hsfx_maki")
        Me.opt_hsfx_maki.Name = "opt_hsfx_maki"
        Me.opt_hsfx_maki.TabStop = True
        Me.opt_hsfx_maki.Tag = "hsfx_makin_atoll.mis"
        Me.opt_hsfx_maki.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kyu
        '
        resources.ApplyResources(Me.opt_hsfx_kyu, "opt_hsfx_kyu")
        Me.opt_hsfx_kyu.Name = "opt_hsfx_kyu"
        Me.opt_hsfx_kyu.TabStop = True
        Me.opt_hsfx_kyu.Tag = "hsfx_kyushu_(redko).mis"
        Me.opt_hsfx_kyu.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kwaja
        '
        resources.ApplyResources(Me.opt_hsfx_kwaja, "opt_hsfx_kwaja")
        Me.opt_hsfx_kwaja.Name = "opt_hsfx_kwaja"
        Me.opt_hsfx_kwaja.TabStop = True
        Me.opt_hsfx_kwaja.Tag = "hsfx_kwajalein.mis"
        Me.opt_hsfx_kwaja.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kto02
        '
        resources.ApplyResources(Me.opt_hsfx_kto02, "opt_hsfx_kto02")
        Me.opt_hsfx_kto02.Name = "opt_hsfx_kto02"
        Me.opt_hsfx_kto02.TabStop = True
        Me.opt_hsfx_kto02.Tag = "hsfx_kto_winter_(3BG).mis"
        Me.opt_hsfx_kto02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kto01
        '
        resources.ApplyResources(Me.opt_hsfx_kto01, "opt_hsfx_kto01")
        Me.opt_hsfx_kto01.Name = "opt_hsfx_kto01"
        Me.opt_hsfx_kto01.TabStop = True
        Me.opt_hsfx_kto01.Tag = "hsfx_kto_(3BG).mis"
        Me.opt_hsfx_kto01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_koko
        '
        resources.ApplyResources(Me.opt_hsfx_koko, "opt_hsfx_koko")
        Me.opt_hsfx_koko.Name = "opt_hsfx_koko"
        Me.opt_hsfx_koko.TabStop = True
        Me.opt_hsfx_koko.Tag = "hsfx_kokoda_trail_(MrO).mis"
        Me.opt_hsfx_koko.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kalkh
        '
        resources.ApplyResources(Me.opt_hsfx_kalkh, "opt_hsfx_kalkh")
        Me.opt_hsfx_kalkh.Name = "opt_hsfx_kalkh"
        Me.opt_hsfx_kalkh.TabStop = True
        Me.opt_hsfx_kalkh.Tag = "hsfx_kalkhin_gol_expanded_(MIXX).mis"
        Me.opt_hsfx_kalkh.UseVisualStyleBackColor = True
        '
        'opt_hsfx_darwin
        '
        resources.ApplyResources(Me.opt_hsfx_darwin, "opt_hsfx_darwin")
        Me.opt_hsfx_darwin.Name = "opt_hsfx_darwin"
        Me.opt_hsfx_darwin.TabStop = True
        Me.opt_hsfx_darwin.Tag = "hsfx_darwin_1942-43_(NTL).mis"
        Me.opt_hsfx_darwin.UseVisualStyleBackColor = True
        '
        'opt_hsfx_chichi
        '
        resources.ApplyResources(Me.opt_hsfx_chichi, "opt_hsfx_chichi")
        Me.opt_hsfx_chichi.Name = "opt_hsfx_chichi"
        Me.opt_hsfx_chichi.TabStop = True
        Me.opt_hsfx_chichi.Tag = "hsfx_chichi_jima_(BA).mis"
        Me.opt_hsfx_chichi.UseVisualStyleBackColor = True
        '
        'opt_hsfx_burma
        '
        resources.ApplyResources(Me.opt_hsfx_burma, "opt_hsfx_burma")
        Me.opt_hsfx_burma.Name = "opt_hsfx_burma"
        Me.opt_hsfx_burma.TabStop = True
        Me.opt_hsfx_burma.Tag = "hsfx_burma_lower_(cztx).mis"
        Me.opt_hsfx_burma.UseVisualStyleBackColor = True
        '
        'opt_hsfx_aleut
        '
        resources.ApplyResources(Me.opt_hsfx_aleut, "opt_hsfx_aleut")
        Me.opt_hsfx_aleut.Name = "opt_hsfx_aleut"
        Me.opt_hsfx_aleut.TabStop = True
        Me.opt_hsfx_aleut.Tag = "hsfx_aleuten_(ag)(Cat).mis"
        Me.opt_hsfx_aleut.UseVisualStyleBackColor = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'opt_hsfx_stalin02
        '
        resources.ApplyResources(Me.opt_hsfx_stalin02, "opt_hsfx_stalin02")
        Me.opt_hsfx_stalin02.Name = "opt_hsfx_stalin02"
        Me.opt_hsfx_stalin02.TabStop = True
        Me.opt_hsfx_stalin02.Tag = "hsfx_stalingrad_winter.mis"
        Me.opt_hsfx_stalin02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_stalin01
        '
        resources.ApplyResources(Me.opt_hsfx_stalin01, "opt_hsfx_stalin01")
        Me.opt_hsfx_stalin01.Name = "opt_hsfx_stalin01"
        Me.opt_hsfx_stalin01.TabStop = True
        Me.opt_hsfx_stalin01.Tag = "hsfx_stalingrad_sommer.mis"
        Me.opt_hsfx_stalin01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_slova06
        '
        resources.ApplyResources(Me.opt_hsfx_slova06, "opt_hsfx_slova06")
        Me.opt_hsfx_slova06.Name = "opt_hsfx_slova06"
        Me.opt_hsfx_slova06.TabStop = True
        Me.opt_hsfx_slova06.Tag = "hsfx_slovenia_winter_online_lite_(Zuti).mis"
        Me.opt_hsfx_slova06.UseVisualStyleBackColor = True
        '
        'opt_hsfx_mos03
        '
        resources.ApplyResources(Me.opt_hsfx_mos03, "opt_hsfx_mos03")
        Me.opt_hsfx_mos03.Name = "opt_hsfx_mos03"
        Me.opt_hsfx_mos03.TabStop = True
        Me.opt_hsfx_mos03.Tag = "hsfx_schlacht_von_moskau_herbst_(OKS).mis"
        Me.opt_hsfx_mos03.UseVisualStyleBackColor = True
        '
        'opt_hsfx_slova05
        '
        resources.ApplyResources(Me.opt_hsfx_slova05, "opt_hsfx_slova05")
        Me.opt_hsfx_slova05.Name = "opt_hsfx_slova05"
        Me.opt_hsfx_slova05.TabStop = True
        Me.opt_hsfx_slova05.Tag = "hsfx_slovenia_winter_online_(Zuti).mis"
        Me.opt_hsfx_slova05.UseVisualStyleBackColor = True
        '
        'opt_hsfx_slova04
        '
        resources.ApplyResources(Me.opt_hsfx_slova04, "opt_hsfx_slova04")
        Me.opt_hsfx_slova04.Name = "opt_hsfx_slova04"
        Me.opt_hsfx_slova04.TabStop = True
        Me.opt_hsfx_slova04.Tag = "hsfx_slovenia_winter_(Zuti).mis"
        Me.opt_hsfx_slova04.UseVisualStyleBackColor = True
        '
        'opt_hsfx_slova03
        '
        resources.ApplyResources(Me.opt_hsfx_slova03, "opt_hsfx_slova03")
        Me.opt_hsfx_slova03.Name = "opt_hsfx_slova03"
        Me.opt_hsfx_slova03.TabStop = True
        Me.opt_hsfx_slova03.Tag = "hsfx_slovenia_sommer_online_lite_(Zuti).mis"
        Me.opt_hsfx_slova03.UseVisualStyleBackColor = True
        '
        'opt_hsfx_slova02
        '
        resources.ApplyResources(Me.opt_hsfx_slova02, "opt_hsfx_slova02")
        Me.opt_hsfx_slova02.Name = "opt_hsfx_slova02"
        Me.opt_hsfx_slova02.TabStop = True
        Me.opt_hsfx_slova02.Tag = "hsfx_slovenia_sommer_online_(Zuti).mis"
        Me.opt_hsfx_slova02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_slove01
        '
        resources.ApplyResources(Me.opt_hsfx_slove01, "opt_hsfx_slove01")
        Me.opt_hsfx_slove01.Name = "opt_hsfx_slove01"
        Me.opt_hsfx_slove01.TabStop = True
        Me.opt_hsfx_slove01.Tag = "hsfx_slovenia_sommer_(Zuti).mis"
        Me.opt_hsfx_slove01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_slova
        '
        resources.ApplyResources(Me.opt_hsfx_slova, "opt_hsfx_slova")
        Me.opt_hsfx_slova.Name = "opt_hsfx_slova"
        Me.opt_hsfx_slova.TabStop = True
        Me.opt_hsfx_slova.Tag = "hsfx_slovakia_winter_(MBUG).mis"
        Me.opt_hsfx_slova.UseVisualStyleBackColor = True
        '
        'opt_hsfx_mos05
        '
        resources.ApplyResources(Me.opt_hsfx_mos05, "opt_hsfx_mos05")
        Me.opt_hsfx_mos05.Name = "opt_hsfx_mos05"
        Me.opt_hsfx_mos05.TabStop = True
        Me.opt_hsfx_mos05.Tag = "hsfx_schlacht_von_moskau_winter_(OKS).mis"
        Me.opt_hsfx_mos05.UseVisualStyleBackColor = True
        '
        'opt_hsfx_mos04
        '
        resources.ApplyResources(Me.opt_hsfx_mos04, "opt_hsfx_mos04")
        Me.opt_hsfx_mos04.Name = "opt_hsfx_mos04"
        Me.opt_hsfx_mos04.TabStop = True
        Me.opt_hsfx_mos04.Tag = "hsfx_schlacht_von_moskau_sommer_(OKS).mis"
        Me.opt_hsfx_mos04.UseVisualStyleBackColor = True
        '
        'opt_hsfx_proka
        '
        resources.ApplyResources(Me.opt_hsfx_proka, "opt_hsfx_proka")
        Me.opt_hsfx_proka.Name = "opt_hsfx_proka"
        Me.opt_hsfx_proka.TabStop = True
        Me.opt_hsfx_proka.Tag = "hsfx_prokharovka_(LAL).mis"
        Me.opt_hsfx_proka.UseVisualStyleBackColor = True
        '
        'opt_hsfx_mos02
        '
        resources.ApplyResources(Me.opt_hsfx_mos02, "opt_hsfx_mos02")
        Me.opt_hsfx_mos02.Name = "opt_hsfx_mos02"
        Me.opt_hsfx_mos02.TabStop = True
        Me.opt_hsfx_mos02.Tag = "hsfx_moskau_winter.mis"
        Me.opt_hsfx_mos02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_mos01
        '
        resources.ApplyResources(Me.opt_hsfx_mos01, "opt_hsfx_mos01")
        Me.opt_hsfx_mos01.Name = "opt_hsfx_mos01"
        Me.opt_hsfx_mos01.TabStop = True
        Me.opt_hsfx_mos01.Tag = "hsfx_moskau_sommer.mis"
        Me.opt_hsfx_mos01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_lvov02
        '
        resources.ApplyResources(Me.opt_hsfx_lvov02, "opt_hsfx_lvov02")
        Me.opt_hsfx_lvov02.Name = "opt_hsfx_lvov02"
        Me.opt_hsfx_lvov02.TabStop = True
        Me.opt_hsfx_lvov02.Tag = "hsfx_lvov_winter.mis"
        Me.opt_hsfx_lvov02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_lvov01
        '
        resources.ApplyResources(Me.opt_hsfx_lvov01, "opt_hsfx_lvov01")
        Me.opt_hsfx_lvov01.Name = "opt_hsfx_lvov01"
        Me.opt_hsfx_lvov01.TabStop = True
        Me.opt_hsfx_lvov01.Tag = "hsfx_lvov_herbst.mis"
        Me.opt_hsfx_lvov01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kiev02
        '
        resources.ApplyResources(Me.opt_hsfx_kiev02, "opt_hsfx_kiev02")
        Me.opt_hsfx_kiev02.Name = "opt_hsfx_kiev02"
        Me.opt_hsfx_kiev02.TabStop = True
        Me.opt_hsfx_kiev02.Tag = "hsfx_kiev_ukraine_winter_(AP).mis"
        Me.opt_hsfx_kiev02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kiev01
        '
        resources.ApplyResources(Me.opt_hsfx_kiev01, "opt_hsfx_kiev01")
        Me.opt_hsfx_kiev01.Name = "opt_hsfx_kiev01"
        Me.opt_hsfx_kiev01.TabStop = True
        Me.opt_hsfx_kiev01.Tag = "hsfx_kiev_ukraine_(AP).mis"
        Me.opt_hsfx_kiev01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_don02
        '
        resources.ApplyResources(Me.opt_hsfx_don02, "opt_hsfx_don02")
        Me.opt_hsfx_don02.Name = "opt_hsfx_don02"
        Me.opt_hsfx_don02.TabStop = True
        Me.opt_hsfx_don02.Tag = "hsfx_donbas_winter_(oks).mis"
        Me.opt_hsfx_don02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_don01
        '
        resources.ApplyResources(Me.opt_hsfx_don01, "opt_hsfx_don01")
        Me.opt_hsfx_don01.Name = "opt_hsfx_don01"
        Me.opt_hsfx_don01.TabStop = True
        Me.opt_hsfx_don01.Tag = "hsfx_donbas_sommer_(oks).mis"
        Me.opt_hsfx_don01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_crime04
        '
        resources.ApplyResources(Me.opt_hsfx_crime04, "opt_hsfx_crime04")
        Me.opt_hsfx_crime04.Name = "opt_hsfx_crime04"
        Me.opt_hsfx_crime04.TabStop = True
        Me.opt_hsfx_crime04.Tag = "hsfx_crimea.mis"
        Me.opt_hsfx_crime04.UseVisualStyleBackColor = True
        '
        'opt_hsfx_crime03
        '
        resources.ApplyResources(Me.opt_hsfx_crime03, "opt_hsfx_crime03")
        Me.opt_hsfx_crime03.Name = "opt_hsfx_crime03"
        Me.opt_hsfx_crime03.TabStop = True
        Me.opt_hsfx_crime03.Tag = "hsfx_crimea_winter_(lal).mis"
        Me.opt_hsfx_crime03.UseVisualStyleBackColor = True
        '
        'opt_hsfx_crime02
        '
        resources.ApplyResources(Me.opt_hsfx_crime02, "opt_hsfx_crime02")
        Me.opt_hsfx_crime02.Name = "opt_hsfx_crime02"
        Me.opt_hsfx_crime02.TabStop = True
        Me.opt_hsfx_crime02.Tag = "hsfx_crimea_sommer_(lal).mis"
        Me.opt_hsfx_crime02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_crime01
        '
        resources.ApplyResources(Me.opt_hsfx_crime01, "opt_hsfx_crime01")
        Me.opt_hsfx_crime01.Name = "opt_hsfx_crime01"
        Me.opt_hsfx_crime01.TabStop = True
        Me.opt_hsfx_crime01.Tag = "hsfx_crimea_herbst_(lal).mis"
        Me.opt_hsfx_crime01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_bala02
        '
        resources.ApplyResources(Me.opt_hsfx_bala02, "opt_hsfx_bala02")
        Me.opt_hsfx_bala02.Name = "opt_hsfx_bala02"
        Me.opt_hsfx_bala02.TabStop = True
        Me.opt_hsfx_bala02.Tag = "hsfx_balaton_winter_(hawk5).mis"
        Me.opt_hsfx_bala02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_bala01
        '
        resources.ApplyResources(Me.opt_hsfx_bala01, "opt_hsfx_bala01")
        Me.opt_hsfx_bala01.Name = "opt_hsfx_bala01"
        Me.opt_hsfx_bala01.TabStop = True
        Me.opt_hsfx_bala01.Tag = "hsfx_balaton_sommer_(hawk5).mis"
        Me.opt_hsfx_bala01.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        resources.ApplyResources(Me.LineShape1, "LineShape1")
        Me.LineShape1.Name = "LineShape1"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_dak)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_zentspa04)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_zentspa03)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_zentspa02)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_zentspa01)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_zentmi02)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_zentmi01)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_tar)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_suedspa04)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_suedspa03)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_suedspa02)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_suedspa01)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_sin)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_sard)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_nspa04)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_nspa03)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_nspa02)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_nspa01)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_nospa04)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_nospa03)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_nospa02)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_nospa01)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_noli)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_noaf)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_mto)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_malt03)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_malt02)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_malt01)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_mada)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_kret_rho)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_it)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_el_al)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_cart)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_alg_tu_siz)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_af_i_gr)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_zentralal)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_zapo)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_westfr08)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_westfr07)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_westfr06)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_westfr05)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_westfr04)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_westfr03)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_westfr02)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_westfr01)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_westal)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_sval)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_ostal)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_norw02)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_norw01)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_norm04)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_norm03)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_norm02)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_norm01)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_kanal08)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_kanal07)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_kanal06)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_kanal05)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_kanal04)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_kanal03)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_kanal02)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_kanal01)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_got02)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_got01)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_fin02)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_fin01)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_biscay)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_berl02)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_berl01)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_atl02)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_atl01)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_ard02)
        Me.TabPage3.Controls.Add(Me.opt_hsfx_ard01)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'opt_hsfx_dak
        '
        resources.ApplyResources(Me.opt_hsfx_dak, "opt_hsfx_dak")
        Me.opt_hsfx_dak.Name = "opt_hsfx_dak"
        Me.opt_hsfx_dak.TabStop = True
        Me.opt_hsfx_dak.Tag = "hsfx_dakar_(ag).mis"
        Me.opt_hsfx_dak.UseVisualStyleBackColor = True
        '
        'opt_hsfx_zentspa04
        '
        resources.ApplyResources(Me.opt_hsfx_zentspa04, "opt_hsfx_zentspa04")
        Me.opt_hsfx_zentspa04.Name = "opt_hsfx_zentspa04"
        Me.opt_hsfx_zentspa04.TabStop = True
        Me.opt_hsfx_zentspa04.Tag = "hsfx_zentralspanien-winter_(Jir).mis"
        Me.opt_hsfx_zentspa04.UseVisualStyleBackColor = True
        '
        'opt_hsfx_zentspa03
        '
        resources.ApplyResources(Me.opt_hsfx_zentspa03, "opt_hsfx_zentspa03")
        Me.opt_hsfx_zentspa03.Name = "opt_hsfx_zentspa03"
        Me.opt_hsfx_zentspa03.TabStop = True
        Me.opt_hsfx_zentspa03.Tag = "hsfx_zentralspanien-herbst_(Jir).mis"
        Me.opt_hsfx_zentspa03.UseVisualStyleBackColor = True
        '
        'opt_hsfx_zentspa02
        '
        resources.ApplyResources(Me.opt_hsfx_zentspa02, "opt_hsfx_zentspa02")
        Me.opt_hsfx_zentspa02.Name = "opt_hsfx_zentspa02"
        Me.opt_hsfx_zentspa02.TabStop = True
        Me.opt_hsfx_zentspa02.Tag = "hsfx_zentralspanien-sommer_(Jir).mis"
        Me.opt_hsfx_zentspa02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_zentspa01
        '
        resources.ApplyResources(Me.opt_hsfx_zentspa01, "opt_hsfx_zentspa01")
        Me.opt_hsfx_zentspa01.Name = "opt_hsfx_zentspa01"
        Me.opt_hsfx_zentspa01.TabStop = True
        Me.opt_hsfx_zentspa01.Tag = "hsfx_zentralspanien-fruehling_(Jir).mis"
        Me.opt_hsfx_zentspa01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_zentmi02
        '
        resources.ApplyResources(Me.opt_hsfx_zentmi02, "opt_hsfx_zentmi02")
        Me.opt_hsfx_zentmi02.Name = "opt_hsfx_zentmi02"
        Me.opt_hsfx_zentmi02.TabStop = True
        Me.opt_hsfx_zentmi02.Tag = "hsfx_zentralmittelmeer_(mrz).mis"
        Me.opt_hsfx_zentmi02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_zentmi01
        '
        resources.ApplyResources(Me.opt_hsfx_zentmi01, "opt_hsfx_zentmi01")
        Me.opt_hsfx_zentmi01.Name = "opt_hsfx_zentmi01"
        Me.opt_hsfx_zentmi01.TabStop = True
        Me.opt_hsfx_zentmi01.Tag = "hsfx_zentralmittelmeer_(mrz)(GilB7).mis"
        Me.opt_hsfx_zentmi01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_tar
        '
        resources.ApplyResources(Me.opt_hsfx_tar, "opt_hsfx_tar")
        Me.opt_hsfx_tar.Name = "opt_hsfx_tar"
        Me.opt_hsfx_tar.TabStop = True
        Me.opt_hsfx_tar.Tag = "hsfx_tarent_(mrz)(Cat).mis"
        Me.opt_hsfx_tar.UseVisualStyleBackColor = True
        '
        'opt_hsfx_suedspa04
        '
        resources.ApplyResources(Me.opt_hsfx_suedspa04, "opt_hsfx_suedspa04")
        Me.opt_hsfx_suedspa04.Name = "opt_hsfx_suedspa04"
        Me.opt_hsfx_suedspa04.TabStop = True
        Me.opt_hsfx_suedspa04.Tag = "hsfx_suedspanien-winter_(Jir).mis"
        Me.opt_hsfx_suedspa04.UseVisualStyleBackColor = True
        '
        'opt_hsfx_suedspa03
        '
        resources.ApplyResources(Me.opt_hsfx_suedspa03, "opt_hsfx_suedspa03")
        Me.opt_hsfx_suedspa03.Name = "opt_hsfx_suedspa03"
        Me.opt_hsfx_suedspa03.TabStop = True
        Me.opt_hsfx_suedspa03.Tag = "hsfx_suedspanien-sommer_(Jir).mis"
        Me.opt_hsfx_suedspa03.UseVisualStyleBackColor = True
        '
        'opt_hsfx_suedspa02
        '
        resources.ApplyResources(Me.opt_hsfx_suedspa02, "opt_hsfx_suedspa02")
        Me.opt_hsfx_suedspa02.Name = "opt_hsfx_suedspa02"
        Me.opt_hsfx_suedspa02.TabStop = True
        Me.opt_hsfx_suedspa02.Tag = "hsfx_suedspanien-herbst_(Jir).mis"
        Me.opt_hsfx_suedspa02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_suedspa01
        '
        resources.ApplyResources(Me.opt_hsfx_suedspa01, "opt_hsfx_suedspa01")
        Me.opt_hsfx_suedspa01.Name = "opt_hsfx_suedspa01"
        Me.opt_hsfx_suedspa01.TabStop = True
        Me.opt_hsfx_suedspa01.Tag = "hsfx_suedspanien-fruehling_(Jir).mis"
        Me.opt_hsfx_suedspa01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_sin
        '
        resources.ApplyResources(Me.opt_hsfx_sin, "opt_hsfx_sin")
        Me.opt_hsfx_sin.Name = "opt_hsfx_sin"
        Me.opt_hsfx_sin.TabStop = True
        Me.opt_hsfx_sin.Tag = "hsfx_sinai_(dlv).mis"
        Me.opt_hsfx_sin.UseVisualStyleBackColor = True
        '
        'opt_hsfx_sard
        '
        resources.ApplyResources(Me.opt_hsfx_sard, "opt_hsfx_sard")
        Me.opt_hsfx_sard.Name = "opt_hsfx_sard"
        Me.opt_hsfx_sard.TabStop = True
        Me.opt_hsfx_sard.Tag = "hsfx_sardinien_(vol).mis"
        Me.opt_hsfx_sard.UseVisualStyleBackColor = True
        '
        'opt_hsfx_nspa04
        '
        resources.ApplyResources(Me.opt_hsfx_nspa04, "opt_hsfx_nspa04")
        Me.opt_hsfx_nspa04.Name = "opt_hsfx_nspa04"
        Me.opt_hsfx_nspa04.TabStop = True
        Me.opt_hsfx_nspa04.Tag = "hsfx_nordspanien-winter_(Jir).mis"
        Me.opt_hsfx_nspa04.UseVisualStyleBackColor = True
        '
        'opt_hsfx_nspa03
        '
        resources.ApplyResources(Me.opt_hsfx_nspa03, "opt_hsfx_nspa03")
        Me.opt_hsfx_nspa03.Name = "opt_hsfx_nspa03"
        Me.opt_hsfx_nspa03.TabStop = True
        Me.opt_hsfx_nspa03.Tag = "hsfx_nordspanien-sommer_(Jir).mis"
        Me.opt_hsfx_nspa03.UseVisualStyleBackColor = True
        '
        'opt_hsfx_nspa02
        '
        resources.ApplyResources(Me.opt_hsfx_nspa02, "opt_hsfx_nspa02")
        Me.opt_hsfx_nspa02.Name = "opt_hsfx_nspa02"
        Me.opt_hsfx_nspa02.TabStop = True
        Me.opt_hsfx_nspa02.Tag = "hsfx_nordspanien-herbst_(Jir).mis"
        Me.opt_hsfx_nspa02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_nspa01
        '
        resources.ApplyResources(Me.opt_hsfx_nspa01, "opt_hsfx_nspa01")
        Me.opt_hsfx_nspa01.Name = "opt_hsfx_nspa01"
        Me.opt_hsfx_nspa01.TabStop = True
        Me.opt_hsfx_nspa01.Tag = "hsfx_nordspanien-fruehling_(Jir).mis"
        Me.opt_hsfx_nspa01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_nospa04
        '
        resources.ApplyResources(Me.opt_hsfx_nospa04, "opt_hsfx_nospa04")
        Me.opt_hsfx_nospa04.Name = "opt_hsfx_nospa04"
        Me.opt_hsfx_nospa04.TabStop = True
        Me.opt_hsfx_nospa04.Tag = "hsfx_nordostspanien-winter_(Jir).mis"
        Me.opt_hsfx_nospa04.UseVisualStyleBackColor = True
        '
        'opt_hsfx_nospa03
        '
        resources.ApplyResources(Me.opt_hsfx_nospa03, "opt_hsfx_nospa03")
        Me.opt_hsfx_nospa03.Name = "opt_hsfx_nospa03"
        Me.opt_hsfx_nospa03.TabStop = True
        Me.opt_hsfx_nospa03.Tag = "hsfx_nordostspanien-sommer_(Jir).mis"
        Me.opt_hsfx_nospa03.UseVisualStyleBackColor = True
        '
        'opt_hsfx_nospa02
        '
        resources.ApplyResources(Me.opt_hsfx_nospa02, "opt_hsfx_nospa02")
        Me.opt_hsfx_nospa02.Name = "opt_hsfx_nospa02"
        Me.opt_hsfx_nospa02.TabStop = True
        Me.opt_hsfx_nospa02.Tag = "hsfx_nordostspanien-herbst_(Jir).mis"
        Me.opt_hsfx_nospa02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_nospa01
        '
        resources.ApplyResources(Me.opt_hsfx_nospa01, "opt_hsfx_nospa01")
        Me.opt_hsfx_nospa01.Name = "opt_hsfx_nospa01"
        Me.opt_hsfx_nospa01.TabStop = True
        Me.opt_hsfx_nospa01.Tag = "hsfx_nordostspanien-fruehling_(Jir).mis"
        Me.opt_hsfx_nospa01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_noli
        '
        resources.ApplyResources(Me.opt_hsfx_noli, "opt_hsfx_noli")
        Me.opt_hsfx_noli.Name = "opt_hsfx_noli"
        Me.opt_hsfx_noli.TabStop = True
        Me.opt_hsfx_noli.Tag = "hsfx_nordlibyen_(JV69).mis"
        Me.opt_hsfx_noli.UseVisualStyleBackColor = True
        '
        'opt_hsfx_noaf
        '
        resources.ApplyResources(Me.opt_hsfx_noaf, "opt_hsfx_noaf")
        Me.opt_hsfx_noaf.Name = "opt_hsfx_noaf"
        Me.opt_hsfx_noaf.TabStop = True
        Me.opt_hsfx_noaf.Tag = "hsfx_nordafrika_(Jir).mis"
        Me.opt_hsfx_noaf.UseVisualStyleBackColor = True
        '
        'opt_hsfx_mto
        '
        resources.ApplyResources(Me.opt_hsfx_mto, "opt_hsfx_mto")
        Me.opt_hsfx_mto.Name = "opt_hsfx_mto"
        Me.opt_hsfx_mto.TabStop = True
        Me.opt_hsfx_mto.Tag = "hsfx_mto_(redko).mis"
        Me.opt_hsfx_mto.UseVisualStyleBackColor = True
        '
        'opt_hsfx_malt03
        '
        resources.ApplyResources(Me.opt_hsfx_malt03, "opt_hsfx_malt03")
        Me.opt_hsfx_malt03.Name = "opt_hsfx_malt03"
        Me.opt_hsfx_malt03.TabStop = True
        Me.opt_hsfx_malt03.Tag = "hsfx_malta_(mrz).mis"
        Me.opt_hsfx_malt03.UseVisualStyleBackColor = True
        '
        'opt_hsfx_malt02
        '
        resources.ApplyResources(Me.opt_hsfx_malt02, "opt_hsfx_malt02")
        Me.opt_hsfx_malt02.Name = "opt_hsfx_malt02"
        Me.opt_hsfx_malt02.TabStop = True
        Me.opt_hsfx_malt02.Tag = "hsfx_malta_(medium)(mrz).mis"
        Me.opt_hsfx_malt02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_malt01
        '
        resources.ApplyResources(Me.opt_hsfx_malt01, "opt_hsfx_malt01")
        Me.opt_hsfx_malt01.Name = "opt_hsfx_malt01"
        Me.opt_hsfx_malt01.TabStop = True
        Me.opt_hsfx_malt01.Tag = "hsfx_malta_(high)(mrz).mis"
        Me.opt_hsfx_malt01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_mada
        '
        resources.ApplyResources(Me.opt_hsfx_mada, "opt_hsfx_mada")
        Me.opt_hsfx_mada.Name = "opt_hsfx_mada"
        Me.opt_hsfx_mada.TabStop = True
        Me.opt_hsfx_mada.Tag = "hsfx_madagaskar_(ag).mis"
        Me.opt_hsfx_mada.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kret_rho
        '
        resources.ApplyResources(Me.opt_hsfx_kret_rho, "opt_hsfx_kret_rho")
        Me.opt_hsfx_kret_rho.Name = "opt_hsfx_kret_rho"
        Me.opt_hsfx_kret_rho.TabStop = True
        Me.opt_hsfx_kret_rho.Tag = "hsfx_kreta-rhodos_(Vkg).mis"
        Me.opt_hsfx_kret_rho.UseVisualStyleBackColor = True
        '
        'opt_hsfx_it
        '
        resources.ApplyResources(Me.opt_hsfx_it, "opt_hsfx_it")
        Me.opt_hsfx_it.Name = "opt_hsfx_it"
        Me.opt_hsfx_it.TabStop = True
        Me.opt_hsfx_it.Tag = "hsfx_italien_online_2_(lt).mis"
        Me.opt_hsfx_it.UseVisualStyleBackColor = True
        '
        'opt_hsfx_el_al
        '
        resources.ApplyResources(Me.opt_hsfx_el_al, "opt_hsfx_el_al")
        Me.opt_hsfx_el_al.Name = "opt_hsfx_el_al"
        Me.opt_hsfx_el_al.TabStop = True
        Me.opt_hsfx_el_al.Tag = "hsfx_el_alamain_(Vkg).mis"
        Me.opt_hsfx_el_al.UseVisualStyleBackColor = True
        '
        'opt_hsfx_cart
        '
        resources.ApplyResources(Me.opt_hsfx_cart, "opt_hsfx_cart")
        Me.opt_hsfx_cart.Name = "opt_hsfx_cart"
        Me.opt_hsfx_cart.TabStop = True
        Me.opt_hsfx_cart.Tag = "hsfx_cartagena_(ag).mis"
        Me.opt_hsfx_cart.UseVisualStyleBackColor = True
        '
        'opt_hsfx_alg_tu_siz
        '
        resources.ApplyResources(Me.opt_hsfx_alg_tu_siz, "opt_hsfx_alg_tu_siz")
        Me.opt_hsfx_alg_tu_siz.Name = "opt_hsfx_alg_tu_siz"
        Me.opt_hsfx_alg_tu_siz.TabStop = True
        Me.opt_hsfx_alg_tu_siz.Tag = "hsfx_algerien-tunesien-sizilien_(Jir).mis"
        Me.opt_hsfx_alg_tu_siz.UseVisualStyleBackColor = True
        '
        'opt_hsfx_af_i_gr
        '
        resources.ApplyResources(Me.opt_hsfx_af_i_gr, "opt_hsfx_af_i_gr")
        Me.opt_hsfx_af_i_gr.Name = "opt_hsfx_af_i_gr"
        Me.opt_hsfx_af_i_gr.TabStop = True
        Me.opt_hsfx_af_i_gr.Tag = "hsfx_afrika-italien-griechenland_(vol).mis"
        Me.opt_hsfx_af_i_gr.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'opt_hsfx_zentralal
        '
        resources.ApplyResources(Me.opt_hsfx_zentralal, "opt_hsfx_zentralal")
        Me.opt_hsfx_zentralal.Name = "opt_hsfx_zentralal"
        Me.opt_hsfx_zentralal.TabStop = True
        Me.opt_hsfx_zentralal.Tag = "hsfx_zentralalpen_(zip).mis"
        Me.opt_hsfx_zentralal.UseVisualStyleBackColor = True
        '
        'opt_hsfx_zapo
        '
        resources.ApplyResources(Me.opt_hsfx_zapo, "opt_hsfx_zapo")
        Me.opt_hsfx_zapo.Name = "opt_hsfx_zapo"
        Me.opt_hsfx_zapo.TabStop = True
        Me.opt_hsfx_zapo.Tag = "hsfx_zapolar'e-murmansk_sommer_(Mixx).mis"
        Me.opt_hsfx_zapo.UseVisualStyleBackColor = True
        '
        'opt_hsfx_westfr08
        '
        resources.ApplyResources(Me.opt_hsfx_westfr08, "opt_hsfx_westfr08")
        Me.opt_hsfx_westfr08.Name = "opt_hsfx_westfr08"
        Me.opt_hsfx_westfr08.TabStop = True
        Me.opt_hsfx_westfr08.Tag = "hsfx_westfront_winter_1944_(Ash)(GilB57).mis"
        Me.opt_hsfx_westfr08.UseVisualStyleBackColor = True
        '
        'opt_hsfx_westfr07
        '
        resources.ApplyResources(Me.opt_hsfx_westfr07, "opt_hsfx_westfr07")
        Me.opt_hsfx_westfr07.Name = "opt_hsfx_westfr07"
        Me.opt_hsfx_westfr07.TabStop = True
        Me.opt_hsfx_westfr07.Tag = "hsfx_westfront_winter_1940_(Ash)(GilB57).mis"
        Me.opt_hsfx_westfr07.UseVisualStyleBackColor = True
        '
        'opt_hsfx_westfr06
        '
        resources.ApplyResources(Me.opt_hsfx_westfr06, "opt_hsfx_westfr06")
        Me.opt_hsfx_westfr06.Name = "opt_hsfx_westfr06"
        Me.opt_hsfx_westfr06.TabStop = True
        Me.opt_hsfx_westfr06.Tag = "hsfx_westfront_generic-winter_(Ash)(GilB57).mis"
        Me.opt_hsfx_westfr06.UseVisualStyleBackColor = True
        '
        'opt_hsfx_westfr05
        '
        resources.ApplyResources(Me.opt_hsfx_westfr05, "opt_hsfx_westfr05")
        Me.opt_hsfx_westfr05.Name = "opt_hsfx_westfr05"
        Me.opt_hsfx_westfr05.TabStop = True
        Me.opt_hsfx_westfr05.Tag = "hsfx_westfront_generic-herbst_(Ash)(GilB57).mis"
        Me.opt_hsfx_westfr05.UseVisualStyleBackColor = True
        '
        'opt_hsfx_westfr04
        '
        resources.ApplyResources(Me.opt_hsfx_westfr04, "opt_hsfx_westfr04")
        Me.opt_hsfx_westfr04.Name = "opt_hsfx_westfr04"
        Me.opt_hsfx_westfr04.TabStop = True
        Me.opt_hsfx_westfr04.Tag = "hsfx_westfront_generic-sommer_(Ash)(GilB57).mis"
        Me.opt_hsfx_westfr04.UseVisualStyleBackColor = True
        '
        'opt_hsfx_westfr03
        '
        resources.ApplyResources(Me.opt_hsfx_westfr03, "opt_hsfx_westfr03")
        Me.opt_hsfx_westfr03.Name = "opt_hsfx_westfr03"
        Me.opt_hsfx_westfr03.TabStop = True
        Me.opt_hsfx_westfr03.Tag = "hsfx_westfront_generic-fruehling_(Ash)(GilB57).mis"
        Me.opt_hsfx_westfr03.UseVisualStyleBackColor = True
        '
        'opt_hsfx_westfr02
        '
        resources.ApplyResources(Me.opt_hsfx_westfr02, "opt_hsfx_westfr02")
        Me.opt_hsfx_westfr02.Name = "opt_hsfx_westfr02"
        Me.opt_hsfx_westfr02.TabStop = True
        Me.opt_hsfx_westfr02.Tag = "hsfx_westfront_1944_(Ash)(GilB57).mis"
        Me.opt_hsfx_westfr02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_westfr01
        '
        resources.ApplyResources(Me.opt_hsfx_westfr01, "opt_hsfx_westfr01")
        Me.opt_hsfx_westfr01.Name = "opt_hsfx_westfr01"
        Me.opt_hsfx_westfr01.TabStop = True
        Me.opt_hsfx_westfr01.Tag = "hsfx_westfront_1940_(Ash)(GilB57).mis"
        Me.opt_hsfx_westfr01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_westal
        '
        resources.ApplyResources(Me.opt_hsfx_westal, "opt_hsfx_westal")
        Me.opt_hsfx_westal.Name = "opt_hsfx_westal"
        Me.opt_hsfx_westal.TabStop = True
        Me.opt_hsfx_westal.Tag = "hsfx_westalpen_(zip).mis"
        Me.opt_hsfx_westal.UseVisualStyleBackColor = True
        '
        'opt_hsfx_sval
        '
        resources.ApplyResources(Me.opt_hsfx_sval, "opt_hsfx_sval")
        Me.opt_hsfx_sval.Name = "opt_hsfx_sval"
        Me.opt_hsfx_sval.TabStop = True
        Me.opt_hsfx_sval.Tag = "hsfx_svalbard_(Lynx23).mis"
        Me.opt_hsfx_sval.UseVisualStyleBackColor = True
        '
        'opt_hsfx_ostal
        '
        resources.ApplyResources(Me.opt_hsfx_ostal, "opt_hsfx_ostal")
        Me.opt_hsfx_ostal.Name = "opt_hsfx_ostal"
        Me.opt_hsfx_ostal.TabStop = True
        Me.opt_hsfx_ostal.Tag = "hsfx_ostalpen_(zip).mis"
        Me.opt_hsfx_ostal.UseVisualStyleBackColor = True
        '
        'opt_hsfx_norw02
        '
        resources.ApplyResources(Me.opt_hsfx_norw02, "opt_hsfx_norw02")
        Me.opt_hsfx_norw02.Name = "opt_hsfx_norw02"
        Me.opt_hsfx_norw02.TabStop = True
        Me.opt_hsfx_norw02.Tag = "hsfx_norwegen_winter_(GilB57).mis"
        Me.opt_hsfx_norw02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_norw01
        '
        resources.ApplyResources(Me.opt_hsfx_norw01, "opt_hsfx_norw01")
        Me.opt_hsfx_norw01.Name = "opt_hsfx_norw01"
        Me.opt_hsfx_norw01.TabStop = True
        Me.opt_hsfx_norw01.Tag = "hsfx_norwegen_sommer_(GilB57).mis"
        Me.opt_hsfx_norw01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_norm04
        '
        resources.ApplyResources(Me.opt_hsfx_norm04, "opt_hsfx_norm04")
        Me.opt_hsfx_norm04.Name = "opt_hsfx_norm04"
        Me.opt_hsfx_norm04.TabStop = True
        Me.opt_hsfx_norm04.Tag = "hsfx_normandie_maerz_(GilB57).mis"
        Me.opt_hsfx_norm04.UseVisualStyleBackColor = True
        '
        'opt_hsfx_norm03
        '
        resources.ApplyResources(Me.opt_hsfx_norm03, "opt_hsfx_norm03")
        Me.opt_hsfx_norm03.Name = "opt_hsfx_norm03"
        Me.opt_hsfx_norm03.TabStop = True
        Me.opt_hsfx_norm03.Tag = "hsfx_normandie_januar_(GilB57).mis"
        Me.opt_hsfx_norm03.UseVisualStyleBackColor = True
        '
        'opt_hsfx_norm02
        '
        resources.ApplyResources(Me.opt_hsfx_norm02, "opt_hsfx_norm02")
        Me.opt_hsfx_norm02.Name = "opt_hsfx_norm02"
        Me.opt_hsfx_norm02.TabStop = True
        Me.opt_hsfx_norm02.Tag = "hsfx_normandie_1944_(LAL).mis"
        Me.opt_hsfx_norm02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_norm01
        '
        resources.ApplyResources(Me.opt_hsfx_norm01, "opt_hsfx_norm01")
        Me.opt_hsfx_norm01.Name = "opt_hsfx_norm01"
        Me.opt_hsfx_norm01.TabStop = True
        Me.opt_hsfx_norm01.Tag = "hsfx_normandie_1943_(LAL).mis"
        Me.opt_hsfx_norm01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kanal08
        '
        resources.ApplyResources(Me.opt_hsfx_kanal08, "opt_hsfx_kanal08")
        Me.opt_hsfx_kanal08.Name = "opt_hsfx_kanal08"
        Me.opt_hsfx_kanal08.TabStop = True
        Me.opt_hsfx_kanal08.Tag = "hsfx_kreuz_kanal_(352ndFG).mis"
        Me.opt_hsfx_kanal08.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kanal07
        '
        resources.ApplyResources(Me.opt_hsfx_kanal07, "opt_hsfx_kanal07")
        Me.opt_hsfx_kanal07.Name = "opt_hsfx_kanal07"
        Me.opt_hsfx_kanal07.TabStop = True
        Me.opt_hsfx_kanal07.Tag = "hsfx_kanal_zirkus_winter_(DRK).mis"
        Me.opt_hsfx_kanal07.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kanal06
        '
        resources.ApplyResources(Me.opt_hsfx_kanal06, "opt_hsfx_kanal06")
        Me.opt_hsfx_kanal06.Name = "opt_hsfx_kanal06"
        Me.opt_hsfx_kanal06.TabStop = True
        Me.opt_hsfx_kanal06.Tag = "hsfx_kanal_zirkus_(DRK).mis"
        Me.opt_hsfx_kanal06.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kanal05
        '
        resources.ApplyResources(Me.opt_hsfx_kanal05, "opt_hsfx_kanal05")
        Me.opt_hsfx_kanal05.Name = "opt_hsfx_kanal05"
        Me.opt_hsfx_kanal05.TabStop = True
        Me.opt_hsfx_kanal05.Tag = "hsfx_kanal_1942-45_winter_(can).mis"
        Me.opt_hsfx_kanal05.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kanal04
        '
        resources.ApplyResources(Me.opt_hsfx_kanal04, "opt_hsfx_kanal04")
        Me.opt_hsfx_kanal04.Name = "opt_hsfx_kanal04"
        Me.opt_hsfx_kanal04.TabStop = True
        Me.opt_hsfx_kanal04.Tag = "hsfx_kanal_1942-45_vers._dieppe_(can)(cat).mis"
        Me.opt_hsfx_kanal04.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kanal03
        '
        resources.ApplyResources(Me.opt_hsfx_kanal03, "opt_hsfx_kanal03")
        Me.opt_hsfx_kanal03.Name = "opt_hsfx_kanal03"
        Me.opt_hsfx_kanal03.TabStop = True
        Me.opt_hsfx_kanal03.Tag = "hsfx_kanal_1940-41_winter_(can).mis"
        Me.opt_hsfx_kanal03.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kanal02
        '
        resources.ApplyResources(Me.opt_hsfx_kanal02, "opt_hsfx_kanal02")
        Me.opt_hsfx_kanal02.Name = "opt_hsfx_kanal02"
        Me.opt_hsfx_kanal02.TabStop = True
        Me.opt_hsfx_kanal02.Tag = "hsfx_kanal_1940-41_(can).mis"
        Me.opt_hsfx_kanal02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_kanal01
        '
        resources.ApplyResources(Me.opt_hsfx_kanal01, "opt_hsfx_kanal01")
        Me.opt_hsfx_kanal01.Name = "opt_hsfx_kanal01"
        Me.opt_hsfx_kanal01.TabStop = True
        Me.opt_hsfx_kanal01.Tag = "hsfx_kanal_1940_beta_(can).mis"
        Me.opt_hsfx_kanal01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_got02
        '
        resources.ApplyResources(Me.opt_hsfx_got02, "opt_hsfx_got02")
        Me.opt_hsfx_got02.Name = "opt_hsfx_got02"
        Me.opt_hsfx_got02.TabStop = True
        Me.opt_hsfx_got02.Tag = "hsfx_goten_wall_winter_(Brig).mis"
        Me.opt_hsfx_got02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_got01
        '
        resources.ApplyResources(Me.opt_hsfx_got01, "opt_hsfx_got01")
        Me.opt_hsfx_got01.Name = "opt_hsfx_got01"
        Me.opt_hsfx_got01.TabStop = True
        Me.opt_hsfx_got01.Tag = "hsfx_goten_wall_(Brig).mis"
        Me.opt_hsfx_got01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_fin02
        '
        resources.ApplyResources(Me.opt_hsfx_fin02, "opt_hsfx_fin02")
        Me.opt_hsfx_fin02.Name = "opt_hsfx_fin02"
        Me.opt_hsfx_fin02.TabStop = True
        Me.opt_hsfx_fin02.Tag = "hsfx_finnland_winter_online_(Kt).mis"
        Me.opt_hsfx_fin02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_fin01
        '
        resources.ApplyResources(Me.opt_hsfx_fin01, "opt_hsfx_fin01")
        Me.opt_hsfx_fin01.Name = "opt_hsfx_fin01"
        Me.opt_hsfx_fin01.TabStop = True
        Me.opt_hsfx_fin01.Tag = "hsfx_finnland_sommer_online_(Kt).mis"
        Me.opt_hsfx_fin01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_biscay
        '
        resources.ApplyResources(Me.opt_hsfx_biscay, "opt_hsfx_biscay")
        Me.opt_hsfx_biscay.Name = "opt_hsfx_biscay"
        Me.opt_hsfx_biscay.TabStop = True
        Me.opt_hsfx_biscay.Tag = "hsfx_biscaya_(ag)(cz).mis"
        Me.opt_hsfx_biscay.UseVisualStyleBackColor = True
        '
        'opt_hsfx_berl02
        '
        resources.ApplyResources(Me.opt_hsfx_berl02, "opt_hsfx_berl02")
        Me.opt_hsfx_berl02.Name = "opt_hsfx_berl02"
        Me.opt_hsfx_berl02.TabStop = True
        Me.opt_hsfx_berl02.Tag = "hsfx_berlin_winter.mis"
        Me.opt_hsfx_berl02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_berl01
        '
        resources.ApplyResources(Me.opt_hsfx_berl01, "opt_hsfx_berl01")
        Me.opt_hsfx_berl01.Name = "opt_hsfx_berl01"
        Me.opt_hsfx_berl01.TabStop = True
        Me.opt_hsfx_berl01.Tag = "hsfx_berlin_herbst.mis"
        Me.opt_hsfx_berl01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_atl02
        '
        resources.ApplyResources(Me.opt_hsfx_atl02, "opt_hsfx_atl02")
        Me.opt_hsfx_atl02.Name = "opt_hsfx_atl02"
        Me.opt_hsfx_atl02.TabStop = True
        Me.opt_hsfx_atl02.Tag = "hsfx_atlantik_winter.mis"
        Me.opt_hsfx_atl02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_atl01
        '
        resources.ApplyResources(Me.opt_hsfx_atl01, "opt_hsfx_atl01")
        Me.opt_hsfx_atl01.Name = "opt_hsfx_atl01"
        Me.opt_hsfx_atl01.TabStop = True
        Me.opt_hsfx_atl01.Tag = "hsfx_atlantik_sommer.mis"
        Me.opt_hsfx_atl01.UseVisualStyleBackColor = True
        '
        'opt_hsfx_ard02
        '
        resources.ApplyResources(Me.opt_hsfx_ard02, "opt_hsfx_ard02")
        Me.opt_hsfx_ard02.Name = "opt_hsfx_ard02"
        Me.opt_hsfx_ard02.TabStop = True
        Me.opt_hsfx_ard02.Tag = "hsfx_ardennen_RRR_winter_(Cyberolas).mis"
        Me.opt_hsfx_ard02.UseVisualStyleBackColor = True
        '
        'opt_hsfx_ard01
        '
        resources.ApplyResources(Me.opt_hsfx_ard01, "opt_hsfx_ard01")
        Me.opt_hsfx_ard01.Name = "opt_hsfx_ard01"
        Me.opt_hsfx_ard01.TabStop = True
        Me.opt_hsfx_ard01.Tag = "hsfx_ardennen_RRR_sommer_(Cyberolas).mis"
        Me.opt_hsfx_ard01.UseVisualStyleBackColor = True
        '
        'lbl_hinweis
        '
        resources.ApplyResources(Me.lbl_hinweis, "lbl_hinweis")
        Me.lbl_hinweis.Name = "lbl_hinweis"
        '
        'cmd_ok
        '
        resources.ApplyResources(Me.cmd_ok, "cmd_ok")
        Me.cmd_ok.Name = "cmd_ok"
        Me.cmd_ok.UseVisualStyleBackColor = True
        '
        'cmd_cancel
        '
        Me.cmd_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.cmd_cancel, "cmd_cancel")
        Me.cmd_cancel.Name = "cmd_cancel"
        Me.cmd_cancel.UseVisualStyleBackColor = True
        '
        'lbl_copy
        '
        resources.ApplyResources(Me.lbl_copy, "lbl_copy")
        Me.lbl_copy.Name = "lbl_copy"
        '
        'frm_mission
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lbl_copy)
        Me.Controls.Add(Me.cmd_cancel)
        Me.Controls.Add(Me.cmd_ok)
        Me.Controls.Add(Me.lbl_hinweis)
        Me.Controls.Add(Me.tab_standart)
        Me.MaximizeBox = False
        Me.Name = "frm_mission"
        Me.tab_standart.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
