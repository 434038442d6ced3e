Partial Class frm_confini
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_confini))
        Me.btn_confini_load = New System.Windows.Forms.Button
        Me.btn_confini_save = New System.Windows.Forms.Button
        Me.btn_confini_cancel = New System.Windows.Forms.Button
        Me.lbl_copy = New System.Windows.Forms.Label
        Me.tab_confini = New System.Windows.Forms.TabControl
        Me.tab_il2 = New System.Windows.Forms.TabPage
        Me.txt_il2 = New System.Windows.Forms.RichTextBox
        Me.tab_window = New System.Windows.Forms.TabPage
        Me.txt_window = New System.Windows.Forms.RichTextBox
        Me.tab_glprovider = New System.Windows.Forms.TabPage
        Me.txt_glprovider = New System.Windows.Forms.RichTextBox
        Me.tab_glproviders = New System.Windows.Forms.TabPage
        Me.txt_glproviders = New System.Windows.Forms.RichTextBox
        Me.tab_net = New System.Windows.Forms.TabPage
        Me.txt_conf_net = New System.Windows.Forms.RichTextBox
        Me.tab_maxlag = New System.Windows.Forms.TabPage
        Me.txt_maxlag = New System.Windows.Forms.RichTextBox
        Me.tab_chat = New System.Windows.Forms.TabPage
        Me.txt_chat = New System.Windows.Forms.RichTextBox
        Me.tab_game = New System.Windows.Forms.TabPage
        Me.txt_game = New System.Windows.Forms.RichTextBox
        Me.tab_hotkeygame = New System.Windows.Forms.TabPage
        Me.txt_hotkeygame = New System.Windows.Forms.RichTextBox
        Me.tab_hotkeygui = New System.Windows.Forms.TabPage
        Me.txt_hotkeygui = New System.Windows.Forms.RichTextBox
        Me.tab_hookviewflyconfig = New System.Windows.Forms.TabPage
        Me.txt_hookviewfly = New System.Windows.Forms.RichTextBox
        Me.tab_hookview = New System.Windows.Forms.TabPage
        Me.txt_hookview = New System.Windows.Forms.RichTextBox
        Me.tab_hookviewconfig = New System.Windows.Forms.TabPage
        Me.txt_hookviewconfig = New System.Windows.Forms.RichTextBox
        Me.tab_hotkeybuilder = New System.Windows.Forms.TabPage
        Me.txt_hotkeybuilder = New System.Windows.Forms.RichTextBox
        Me.tab_mousexyz = New System.Windows.Forms.TabPage
        Me.txt_mousexyz = New System.Windows.Forms.RichTextBox
        Me.tab_mousexyzconfig = New System.Windows.Forms.TabPage
        Me.txt_mousexyzconfig = New System.Windows.Forms.RichTextBox
        Me.tab_hotkeyconsole = New System.Windows.Forms.TabPage
        Me.txt_hotkeyconsole = New System.Windows.Forms.RichTextBox
        Me.tab_console = New System.Windows.Forms.TabPage
        Me.txt_console = New System.Windows.Forms.RichTextBox
        Me.tab_sound = New System.Windows.Forms.TabPage
        Me.txt_sound = New System.Windows.Forms.RichTextBox
        Me.tab_rts = New System.Windows.Forms.TabPage
        Me.txt_rts = New System.Windows.Forms.RichTextBox
        Me.tab_rtsmouse = New System.Windows.Forms.TabPage
        Me.txt_rtsmouse = New System.Windows.Forms.RichTextBox
        Me.tab_rtsjoystick = New System.Windows.Forms.TabPage
        Me.txt_rtsjoystick = New System.Windows.Forms.RichTextBox
        Me.tab_renderdirectx = New System.Windows.Forms.TabPage
        Me.txt_renderdirectx = New System.Windows.Forms.RichTextBox
        Me.tab_renderopengl = New System.Windows.Forms.TabPage
        Me.txt_renderopengl = New System.Windows.Forms.RichTextBox
        Me.tab_dgen = New System.Windows.Forms.TabPage
        Me.txt_dgen = New System.Windows.Forms.RichTextBox
        Me.tab_confini.SuspendLayout()
        Me.tab_il2.SuspendLayout()
        Me.tab_window.SuspendLayout()
        Me.tab_glprovider.SuspendLayout()
        Me.tab_glproviders.SuspendLayout()
        Me.tab_net.SuspendLayout()
        Me.tab_maxlag.SuspendLayout()
        Me.tab_chat.SuspendLayout()
        Me.tab_game.SuspendLayout()
        Me.tab_hotkeygame.SuspendLayout()
        Me.tab_hotkeygui.SuspendLayout()
        Me.tab_hookviewflyconfig.SuspendLayout()
        Me.tab_hookview.SuspendLayout()
        Me.tab_hookviewconfig.SuspendLayout()
        Me.tab_hotkeybuilder.SuspendLayout()
        Me.tab_mousexyz.SuspendLayout()
        Me.tab_mousexyzconfig.SuspendLayout()
        Me.tab_hotkeyconsole.SuspendLayout()
        Me.tab_console.SuspendLayout()
        Me.tab_sound.SuspendLayout()
        Me.tab_rts.SuspendLayout()
        Me.tab_rtsmouse.SuspendLayout()
        Me.tab_rtsjoystick.SuspendLayout()
        Me.tab_renderdirectx.SuspendLayout()
        Me.tab_renderopengl.SuspendLayout()
        Me.tab_dgen.SuspendLayout()
        Me.SuspendLayout()
        'btn_confini_load
        resources.ApplyResources(Me.btn_confini_load, "btn_confini_load")
        Me.btn_confini_load.Name = "btn_confini_load"
        Me.btn_confini_load.UseVisualStyleBackColor = True
        'btn_confini_save
        resources.ApplyResources(Me.btn_confini_save, "btn_confini_save")
        Me.btn_confini_save.Name = "btn_confini_save"
        Me.btn_confini_save.UseVisualStyleBackColor = True
        'btn_confini_cancel
        resources.ApplyResources(Me.btn_confini_cancel, "btn_confini_cancel")
        Me.btn_confini_cancel.Name = "btn_confini_cancel"
        Me.btn_confini_cancel.UseVisualStyleBackColor = True
        'lbl_copy
        resources.ApplyResources(Me.lbl_copy, "lbl_copy")
        Me.lbl_copy.Name = "lbl_copy"
        'tab_confini
        Me.tab_confini.Controls.Add(Me.tab_il2)
        Me.tab_confini.Controls.Add(Me.tab_window)
        Me.tab_confini.Controls.Add(Me.tab_glprovider)
        Me.tab_confini.Controls.Add(Me.tab_glproviders)
        Me.tab_confini.Controls.Add(Me.tab_net)
        Me.tab_confini.Controls.Add(Me.tab_maxlag)
        Me.tab_confini.Controls.Add(Me.tab_chat)
        Me.tab_confini.Controls.Add(Me.tab_game)
        Me.tab_confini.Controls.Add(Me.tab_hotkeygame)
        Me.tab_confini.Controls.Add(Me.tab_hotkeygui)
        Me.tab_confini.Controls.Add(Me.tab_hookviewflyconfig)
        Me.tab_confini.Controls.Add(Me.tab_hookview)
        Me.tab_confini.Controls.Add(Me.tab_hookviewconfig)
        Me.tab_confini.Controls.Add(Me.tab_hotkeybuilder)
        Me.tab_confini.Controls.Add(Me.tab_mousexyz)
        Me.tab_confini.Controls.Add(Me.tab_mousexyzconfig)
        Me.tab_confini.Controls.Add(Me.tab_hotkeyconsole)
        Me.tab_confini.Controls.Add(Me.tab_console)
        Me.tab_confini.Controls.Add(Me.tab_sound)
        Me.tab_confini.Controls.Add(Me.tab_rts)
        Me.tab_confini.Controls.Add(Me.tab_rtsmouse)
        Me.tab_confini.Controls.Add(Me.tab_rtsjoystick)
        Me.tab_confini.Controls.Add(Me.tab_renderdirectx)
        Me.tab_confini.Controls.Add(Me.tab_renderopengl)
        Me.tab_confini.Controls.Add(Me.tab_dgen)
        resources.ApplyResources(Me.tab_confini, "tab_confini")
        Me.tab_confini.Name = "tab_confini"
        Me.tab_confini.SelectedIndex = 0
        'tab_il2
        Me.tab_il2.Controls.Add(Me.txt_il2)
        resources.ApplyResources(Me.tab_il2, "tab_il2")
        Me.tab_il2.Name = "tab_il2"
        Me.tab_il2.UseVisualStyleBackColor = True
        'txt_il2
        Me.txt_il2.BackColor = System.Drawing.Color.Black
        Me.txt_il2.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_il2, "txt_il2")
        Me.txt_il2.ForeColor = System.Drawing.Color.Lime
        Me.txt_il2.Name = "txt_il2"
        'tab_window
        Me.tab_window.Controls.Add(Me.txt_window)
        resources.ApplyResources(Me.tab_window, "tab_window")
        Me.tab_window.Name = "tab_window"
        Me.tab_window.UseVisualStyleBackColor = True
        'txt_window
        Me.txt_window.BackColor = System.Drawing.Color.Black
        Me.txt_window.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_window, "txt_window")
        Me.txt_window.ForeColor = System.Drawing.Color.Lime
        Me.txt_window.Name = "txt_window"
        'tab_glprovider
        Me.tab_glprovider.Controls.Add(Me.txt_glprovider)
        resources.ApplyResources(Me.tab_glprovider, "tab_glprovider")
        Me.tab_glprovider.Name = "tab_glprovider"
        Me.tab_glprovider.UseVisualStyleBackColor = True
        'txt_glprovider
        Me.txt_glprovider.BackColor = System.Drawing.Color.Black
        Me.txt_glprovider.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_glprovider, "txt_glprovider")
        Me.txt_glprovider.ForeColor = System.Drawing.Color.Lime
        Me.txt_glprovider.Name = "txt_glprovider"
        'tab_glproviders
        Me.tab_glproviders.Controls.Add(Me.txt_glproviders)
        resources.ApplyResources(Me.tab_glproviders, "tab_glproviders")
        Me.tab_glproviders.Name = "tab_glproviders"
        Me.tab_glproviders.UseVisualStyleBackColor = True
        'txt_glproviders
        Me.txt_glproviders.BackColor = System.Drawing.Color.Black
        Me.txt_glproviders.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_glproviders, "txt_glproviders")
        Me.txt_glproviders.ForeColor = System.Drawing.Color.Lime
        Me.txt_glproviders.Name = "txt_glproviders"
        'tab_net
        Me.tab_net.Controls.Add(Me.txt_conf_net)
        resources.ApplyResources(Me.tab_net, "tab_net")
        Me.tab_net.Name = "tab_net"
        Me.tab_net.UseVisualStyleBackColor = True
        'txt_conf_net
        Me.txt_conf_net.BackColor = System.Drawing.Color.Black
        Me.txt_conf_net.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_conf_net, "txt_conf_net")
        Me.txt_conf_net.ForeColor = System.Drawing.Color.Lime
        Me.txt_conf_net.Name = "txt_conf_net"
        'tab_maxlag
        Me.tab_maxlag.Controls.Add(Me.txt_maxlag)
        resources.ApplyResources(Me.tab_maxlag, "tab_maxlag")
        Me.tab_maxlag.Name = "tab_maxlag"
        Me.tab_maxlag.UseVisualStyleBackColor = True
        'txt_maxlag
        Me.txt_maxlag.BackColor = System.Drawing.Color.Black
        Me.txt_maxlag.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_maxlag, "txt_maxlag")
        Me.txt_maxlag.ForeColor = System.Drawing.Color.Lime
        Me.txt_maxlag.Name = "txt_maxlag"
        'tab_chat
        Me.tab_chat.Controls.Add(Me.txt_chat)
        resources.ApplyResources(Me.tab_chat, "tab_chat")
        Me.tab_chat.Name = "tab_chat"
        Me.tab_chat.UseVisualStyleBackColor = True
        'txt_chat
        Me.txt_chat.BackColor = System.Drawing.Color.Black
        Me.txt_chat.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_chat, "txt_chat")
        Me.txt_chat.ForeColor = System.Drawing.Color.Lime
        Me.txt_chat.Name = "txt_chat"
        'tab_game
        Me.tab_game.Controls.Add(Me.txt_game)
        resources.ApplyResources(Me.tab_game, "tab_game")
        Me.tab_game.Name = "tab_game"
        Me.tab_game.UseVisualStyleBackColor = True
        'txt_game
        Me.txt_game.BackColor = System.Drawing.Color.Black
        Me.txt_game.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_game, "txt_game")
        Me.txt_game.ForeColor = System.Drawing.Color.Lime
        Me.txt_game.Name = "txt_game"
        'tab_hotkeygame
        Me.tab_hotkeygame.Controls.Add(Me.txt_hotkeygame)
        resources.ApplyResources(Me.tab_hotkeygame, "tab_hotkeygame")
        Me.tab_hotkeygame.Name = "tab_hotkeygame"
        Me.tab_hotkeygame.UseVisualStyleBackColor = True
        'txt_hotkeygame
        Me.txt_hotkeygame.BackColor = System.Drawing.Color.Black
        Me.txt_hotkeygame.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_hotkeygame, "txt_hotkeygame")
        Me.txt_hotkeygame.ForeColor = System.Drawing.Color.Lime
        Me.txt_hotkeygame.Name = "txt_hotkeygame"
        'tab_hotkeygui
        Me.tab_hotkeygui.Controls.Add(Me.txt_hotkeygui)
        resources.ApplyResources(Me.tab_hotkeygui, "tab_hotkeygui")
        Me.tab_hotkeygui.Name = "tab_hotkeygui"
        Me.tab_hotkeygui.UseVisualStyleBackColor = True
        'txt_hotkeygui
        Me.txt_hotkeygui.BackColor = System.Drawing.Color.Black
        Me.txt_hotkeygui.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_hotkeygui, "txt_hotkeygui")
        Me.txt_hotkeygui.ForeColor = System.Drawing.Color.Lime
        Me.txt_hotkeygui.Name = "txt_hotkeygui"
        'tab_hookviewflyconfig
        Me.tab_hookviewflyconfig.Controls.Add(Me.txt_hookviewfly)
        resources.ApplyResources(Me.tab_hookviewflyconfig, "tab_hookviewflyconfig")
        Me.tab_hookviewflyconfig.Name = "tab_hookviewflyconfig"
        Me.tab_hookviewflyconfig.UseVisualStyleBackColor = True
        'txt_hookviewfly
        Me.txt_hookviewfly.BackColor = System.Drawing.Color.Black
        Me.txt_hookviewfly.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_hookviewfly, "txt_hookviewfly")
        Me.txt_hookviewfly.ForeColor = System.Drawing.Color.Lime
        Me.txt_hookviewfly.Name = "txt_hookviewfly"
        'tab_hookview
        Me.tab_hookview.Controls.Add(Me.txt_hookview)
        resources.ApplyResources(Me.tab_hookview, "tab_hookview")
        Me.tab_hookview.Name = "tab_hookview"
        Me.tab_hookview.UseVisualStyleBackColor = True
        'txt_hookview
        Me.txt_hookview.BackColor = System.Drawing.Color.Black
        Me.txt_hookview.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_hookview, "txt_hookview")
        Me.txt_hookview.ForeColor = System.Drawing.Color.Lime
        Me.txt_hookview.Name = "txt_hookview"
        'tab_hookviewconfig
        Me.tab_hookviewconfig.Controls.Add(Me.txt_hookviewconfig)
        resources.ApplyResources(Me.tab_hookviewconfig, "tab_hookviewconfig")
        Me.tab_hookviewconfig.Name = "tab_hookviewconfig"
        Me.tab_hookviewconfig.UseVisualStyleBackColor = True
        'txt_hookviewconfig
        Me.txt_hookviewconfig.BackColor = System.Drawing.Color.Black
        Me.txt_hookviewconfig.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_hookviewconfig, "txt_hookviewconfig")
        Me.txt_hookviewconfig.ForeColor = System.Drawing.Color.Lime
        Me.txt_hookviewconfig.Name = "txt_hookviewconfig"
        'tab_hotkeybuilder
        Me.tab_hotkeybuilder.Controls.Add(Me.txt_hotkeybuilder)
        resources.ApplyResources(Me.tab_hotkeybuilder, "tab_hotkeybuilder")
        Me.tab_hotkeybuilder.Name = "tab_hotkeybuilder"
        Me.tab_hotkeybuilder.UseVisualStyleBackColor = True
        'txt_hotkeybuilder
        Me.txt_hotkeybuilder.BackColor = System.Drawing.Color.Black
        Me.txt_hotkeybuilder.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_hotkeybuilder, "txt_hotkeybuilder")
        Me.txt_hotkeybuilder.ForeColor = System.Drawing.Color.Lime
        Me.txt_hotkeybuilder.Name = "txt_hotkeybuilder"
        'tab_mousexyz
        Me.tab_mousexyz.Controls.Add(Me.txt_mousexyz)
        resources.ApplyResources(Me.tab_mousexyz, "tab_mousexyz")
        Me.tab_mousexyz.Name = "tab_mousexyz"
        Me.tab_mousexyz.UseVisualStyleBackColor = True
        'txt_mousexyz
        Me.txt_mousexyz.BackColor = System.Drawing.Color.Black
        Me.txt_mousexyz.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_mousexyz, "txt_mousexyz")
        Me.txt_mousexyz.ForeColor = System.Drawing.Color.Lime
        Me.txt_mousexyz.Name = "txt_mousexyz"
        'tab_mousexyzconfig
        Me.tab_mousexyzconfig.Controls.Add(Me.txt_mousexyzconfig)
        resources.ApplyResources(Me.tab_mousexyzconfig, "tab_mousexyzconfig")
        Me.tab_mousexyzconfig.Name = "tab_mousexyzconfig"
        Me.tab_mousexyzconfig.UseVisualStyleBackColor = True
        'txt_mousexyzconfig
        Me.txt_mousexyzconfig.BackColor = System.Drawing.Color.Black
        Me.txt_mousexyzconfig.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_mousexyzconfig, "txt_mousexyzconfig")
        Me.txt_mousexyzconfig.ForeColor = System.Drawing.Color.Lime
        Me.txt_mousexyzconfig.Name = "txt_mousexyzconfig"
        'tab_hotkeyconsole
        Me.tab_hotkeyconsole.Controls.Add(Me.txt_hotkeyconsole)
        resources.ApplyResources(Me.tab_hotkeyconsole, "tab_hotkeyconsole")
        Me.tab_hotkeyconsole.Name = "tab_hotkeyconsole"
        Me.tab_hotkeyconsole.UseVisualStyleBackColor = True
        'txt_hotkeyconsole
        Me.txt_hotkeyconsole.BackColor = System.Drawing.Color.Black
        Me.txt_hotkeyconsole.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_hotkeyconsole, "txt_hotkeyconsole")
        Me.txt_hotkeyconsole.ForeColor = System.Drawing.Color.Lime
        Me.txt_hotkeyconsole.Name = "txt_hotkeyconsole"
        'tab_console
        Me.tab_console.Controls.Add(Me.txt_console)
        resources.ApplyResources(Me.tab_console, "tab_console")
        Me.tab_console.Name = "tab_console"
        Me.tab_console.UseVisualStyleBackColor = True
        'txt_console
        Me.txt_console.BackColor = System.Drawing.Color.Black
        Me.txt_console.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_console, "txt_console")
        Me.txt_console.ForeColor = System.Drawing.Color.Lime
        Me.txt_console.Name = "txt_console"
        'tab_sound
        Me.tab_sound.Controls.Add(Me.txt_sound)
        resources.ApplyResources(Me.tab_sound, "tab_sound")
        Me.tab_sound.Name = "tab_sound"
        Me.tab_sound.UseVisualStyleBackColor = True
        'txt_sound
        Me.txt_sound.BackColor = System.Drawing.Color.Black
        Me.txt_sound.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_sound, "txt_sound")
        Me.txt_sound.ForeColor = System.Drawing.Color.Lime
        Me.txt_sound.Name = "txt_sound"
        'tab_rts
        Me.tab_rts.Controls.Add(Me.txt_rts)
        resources.ApplyResources(Me.tab_rts, "tab_rts")
        Me.tab_rts.Name = "tab_rts"
        Me.tab_rts.UseVisualStyleBackColor = True
        'txt_rts
        Me.txt_rts.BackColor = System.Drawing.Color.Black
        Me.txt_rts.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_rts, "txt_rts")
        Me.txt_rts.ForeColor = System.Drawing.Color.Lime
        Me.txt_rts.Name = "txt_rts"
        'tab_rtsmouse
        Me.tab_rtsmouse.Controls.Add(Me.txt_rtsmouse)
        resources.ApplyResources(Me.tab_rtsmouse, "tab_rtsmouse")
        Me.tab_rtsmouse.Name = "tab_rtsmouse"
        Me.tab_rtsmouse.UseVisualStyleBackColor = True
        'txt_rtsmouse
        Me.txt_rtsmouse.BackColor = System.Drawing.Color.Black
        Me.txt_rtsmouse.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_rtsmouse, "txt_rtsmouse")
        Me.txt_rtsmouse.ForeColor = System.Drawing.Color.Lime
        Me.txt_rtsmouse.Name = "txt_rtsmouse"
        'tab_rtsjoystick
        Me.tab_rtsjoystick.Controls.Add(Me.txt_rtsjoystick)
        resources.ApplyResources(Me.tab_rtsjoystick, "tab_rtsjoystick")
        Me.tab_rtsjoystick.Name = "tab_rtsjoystick"
        Me.tab_rtsjoystick.UseVisualStyleBackColor = True
        'txt_rtsjoystick
        Me.txt_rtsjoystick.BackColor = System.Drawing.Color.Black
        Me.txt_rtsjoystick.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_rtsjoystick, "txt_rtsjoystick")
        Me.txt_rtsjoystick.ForeColor = System.Drawing.Color.Lime
        Me.txt_rtsjoystick.Name = "txt_rtsjoystick"
        'tab_renderdirectx
        Me.tab_renderdirectx.Controls.Add(Me.txt_renderdirectx)
        resources.ApplyResources(Me.tab_renderdirectx, "tab_renderdirectx")
        Me.tab_renderdirectx.Name = "tab_renderdirectx"
        Me.tab_renderdirectx.UseVisualStyleBackColor = True
        'txt_renderdirectx
        Me.txt_renderdirectx.BackColor = System.Drawing.Color.Black
        Me.txt_renderdirectx.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_renderdirectx, "txt_renderdirectx")
        Me.txt_renderdirectx.ForeColor = System.Drawing.Color.Lime
        Me.txt_renderdirectx.Name = "txt_renderdirectx"
        'tab_renderopengl
        Me.tab_renderopengl.Controls.Add(Me.txt_renderopengl)
        resources.ApplyResources(Me.tab_renderopengl, "tab_renderopengl")
        Me.tab_renderopengl.Name = "tab_renderopengl"
        Me.tab_renderopengl.UseVisualStyleBackColor = True
        'txt_renderopengl
        Me.txt_renderopengl.BackColor = System.Drawing.Color.Black
        Me.txt_renderopengl.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_renderopengl, "txt_renderopengl")
        Me.txt_renderopengl.ForeColor = System.Drawing.Color.Lime
        Me.txt_renderopengl.Name = "txt_renderopengl"
        'tab_dgen
        Me.tab_dgen.Controls.Add(Me.txt_dgen)
        resources.ApplyResources(Me.tab_dgen, "tab_dgen")
        Me.tab_dgen.Name = "tab_dgen"
        Me.tab_dgen.UseVisualStyleBackColor = True
        'txt_dgen
        Me.txt_dgen.BackColor = System.Drawing.Color.Black
        Me.txt_dgen.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_dgen, "txt_dgen")
        Me.txt_dgen.ForeColor = System.Drawing.Color.Lime
        Me.txt_dgen.Name = "txt_dgen"
        'frm_confini
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tab_confini)
        Me.Controls.Add(Me.lbl_copy)
        Me.Controls.Add(Me.btn_confini_cancel)
        Me.Controls.Add(Me.btn_confini_save)
        Me.Controls.Add(Me.btn_confini_load)
        Me.MaximizeBox = False
        Me.Name = "frm_confini"
        Me.tab_confini.ResumeLayout(False)
        Me.tab_il2.ResumeLayout(False)
        Me.tab_window.ResumeLayout(False)
        Me.tab_glprovider.ResumeLayout(False)
        Me.tab_glproviders.ResumeLayout(False)
        Me.tab_net.ResumeLayout(False)
        Me.tab_maxlag.ResumeLayout(False)
        Me.tab_chat.ResumeLayout(False)
        Me.tab_game.ResumeLayout(False)
        Me.tab_hotkeygame.ResumeLayout(False)
        Me.tab_hotkeygui.ResumeLayout(False)
        Me.tab_hookviewflyconfig.ResumeLayout(False)
        Me.tab_hookview.ResumeLayout(False)
        Me.tab_hookviewconfig.ResumeLayout(False)
        Me.tab_hotkeybuilder.ResumeLayout(False)
        Me.tab_mousexyz.ResumeLayout(False)
        Me.tab_mousexyzconfig.ResumeLayout(False)
        Me.tab_hotkeyconsole.ResumeLayout(False)
        Me.tab_console.ResumeLayout(False)
        Me.tab_sound.ResumeLayout(False)
        Me.tab_rts.ResumeLayout(False)
        Me.tab_rtsmouse.ResumeLayout(False)
        Me.tab_rtsjoystick.ResumeLayout(False)
        Me.tab_renderdirectx.ResumeLayout(False)
        Me.tab_renderopengl.ResumeLayout(False)
        Me.tab_dgen.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_confini_load As System.Windows.Forms.Button
    Friend WithEvents btn_confini_save As System.Windows.Forms.Button
    Friend WithEvents btn_confini_cancel As System.Windows.Forms.Button
    Friend WithEvents lbl_copy As System.Windows.Forms.Label
    Friend WithEvents tab_confini As System.Windows.Forms.TabControl
    Friend WithEvents tab_il2 As System.Windows.Forms.TabPage
    Friend WithEvents tab_window As System.Windows.Forms.TabPage
    Friend WithEvents tab_glprovider As System.Windows.Forms.TabPage
    Friend WithEvents tab_glproviders As System.Windows.Forms.TabPage
    Friend WithEvents tab_net As System.Windows.Forms.TabPage
    Friend WithEvents tab_maxlag As System.Windows.Forms.TabPage
    Friend WithEvents tab_chat As System.Windows.Forms.TabPage
    Friend WithEvents tab_game As System.Windows.Forms.TabPage
    Friend WithEvents tab_hotkeygame As System.Windows.Forms.TabPage
    Friend WithEvents tab_hotkeygui As System.Windows.Forms.TabPage
    Friend WithEvents tab_hookviewflyconfig As System.Windows.Forms.TabPage
    Friend WithEvents tab_hookview As System.Windows.Forms.TabPage
    Friend WithEvents tab_hookviewconfig As System.Windows.Forms.TabPage
    Friend WithEvents tab_hotkeybuilder As System.Windows.Forms.TabPage
End Class
