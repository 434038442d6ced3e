Partial Class frm_confini
    Inherits System.Windows.Forms.Form

    Friend WithEvents tab_mousexyz As System.Windows.Forms.TabPage
    Friend WithEvents tab_mousexyzconfig As System.Windows.Forms.TabPage
    Friend WithEvents tab_hotkeyconsole As System.Windows.Forms.TabPage
    Friend WithEvents tab_console As System.Windows.Forms.TabPage
    Friend WithEvents tab_sound As System.Windows.Forms.TabPage
    Friend WithEvents tab_rts As System.Windows.Forms.TabPage
    Friend WithEvents tab_rtsmouse As System.Windows.Forms.TabPage
    Friend WithEvents tab_rtsjoystick As System.Windows.Forms.TabPage
    Friend WithEvents tab_renderdirectx As System.Windows.Forms.TabPage
    Friend WithEvents tab_renderopengl As System.Windows.Forms.TabPage
    Friend WithEvents tab_dgen As System.Windows.Forms.TabPage
    Friend WithEvents txt_il2 As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_window As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_glprovider As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_glproviders As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_conf_net As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_maxlag As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_chat As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_game As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_hotkeygame As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_hotkeygui As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_hookviewfly As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_hookview As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_hookviewconfig As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_hotkeybuilder As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_mousexyz As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_mousexyzconfig As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_hotkeyconsole As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_console As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_sound As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_rts As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_rtsmouse As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_rtsjoystick As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_renderdirectx As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_renderopengl As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_dgen As System.Windows.Forms.RichTextBox
End Class
