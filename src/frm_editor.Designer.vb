<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_editor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            ' The registry keys that OnLoad opened are released with the form.
            If disposing AndAlso il2_reg32 IsNot Nothing Then il2_reg32.Close()
            If disposing AndAlso il2_reg64 IsNot Nothing Then il2_reg64.Close()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_editor))
        Me.mnu_editor_strip = New System.Windows.Forms.MenuStrip()
        Me.mnu_datei_editor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_speichern = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_speichern_unter = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_close = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_edit_editor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_paste = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_cut = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.tab_mission = New System.Windows.Forms.TabControl()
        Me.tab_info = New System.Windows.Forms.TabPage()
        Me.txt_mission_kurz = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.context_copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.context_cut = New System.Windows.Forms.ToolStripMenuItem()
        Me.context_paste = New System.Windows.Forms.ToolStripMenuItem()
        Me.context_del = New System.Windows.Forms.ToolStripMenuItem()
        Me.context_undo = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_mission_titel = New System.Windows.Forms.RichTextBox()
        Me.tab_beschreibung = New System.Windows.Forms.TabPage()
        Me.txt_mission_beschreibung = New System.Windows.Forms.RichTextBox()
        Me.tab_allgemein = New System.Windows.Forms.TabPage()
        Me.txt_mission_allgemein = New System.Windows.Forms.RichTextBox()
        Me.tab_blau = New System.Windows.Forms.TabPage()
        Me.txt_mission_blau = New System.Windows.Forms.RichTextBox()
        Me.tab_rot = New System.Windows.Forms.TabPage()
        Me.txt_mission_rot = New System.Windows.Forms.RichTextBox()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.strip_sp = New System.Windows.Forms.ToolStripButton()
        Me.strip_sp_unter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.strip_copy = New System.Windows.Forms.ToolStripButton()
        Me.strip_cut = New System.Windows.Forms.ToolStripButton()
        Me.strip_paste = New System.Windows.Forms.ToolStripButton()
        Me.strip_del = New System.Windows.Forms.ToolStripButton()
        Me.strip_undo = New System.Windows.Forms.ToolStripButton()
        Me.strip_save = New System.Windows.Forms.ToolStripButton()
        Me.strip_save_as = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.grp_sprache = New System.Windows.Forms.GroupBox()
        Me.radio_russisch = New System.Windows.Forms.RadioButton()
        Me.radio_franzoesisch = New System.Windows.Forms.RadioButton()
        Me.radio_englisch = New System.Windows.Forms.RadioButton()
        Me.radio_deutsch = New System.Windows.Forms.RadioButton()
        Me.radio_neutral = New System.Windows.Forms.RadioButton()
        Me.lbl_copy = New System.Windows.Forms.Label()
        Me.img_lst_16 = New System.Windows.Forms.ImageList(Me.components)
        Me.img_lst_32 = New System.Windows.Forms.ImageList(Me.components)
        Me.mnu_editor_strip.SuspendLayout()
        Me.tab_mission.SuspendLayout()
        Me.tab_info.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.tab_beschreibung.SuspendLayout()
        Me.tab_allgemein.SuspendLayout()
        Me.tab_blau.SuspendLayout()
        Me.tab_rot.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.grp_sprache.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnu_editor_strip
        '
        resources.ApplyResources(Me.mnu_editor_strip, "mnu_editor_strip")
        Me.mnu_editor_strip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_datei_editor, Me.mnu_edit_editor})
        Me.mnu_editor_strip.Name = "mnu_editor_strip"
        '
        'mnu_datei_editor
        '
        Me.mnu_datei_editor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_speichern, Me.mnu_speichern_unter, Me.mnu_close})
        Me.mnu_datei_editor.MergeAction = System.Windows.Forms.MergeAction.MatchOnly
        Me.mnu_datei_editor.MergeIndex = 0
        Me.mnu_datei_editor.Name = "mnu_datei_editor"
        resources.ApplyResources(Me.mnu_datei_editor, "mnu_datei_editor")
        '
        'mnu_speichern
        '
        Me.mnu_speichern.Image = My.Resources.Resources.save
        Me.mnu_speichern.MergeAction = System.Windows.Forms.MergeAction.Insert
        Me.mnu_speichern.MergeIndex = 3
        Me.mnu_speichern.Name = "mnu_speichern"
        resources.ApplyResources(Me.mnu_speichern, "mnu_speichern")
        '
        'mnu_speichern_unter
        '
        Me.mnu_speichern_unter.Image = My.Resources.Resources.save_as
        Me.mnu_speichern_unter.MergeAction = System.Windows.Forms.MergeAction.Insert
        Me.mnu_speichern_unter.MergeIndex = 4
        Me.mnu_speichern_unter.Name = "mnu_speichern_unter"
        resources.ApplyResources(Me.mnu_speichern_unter, "mnu_speichern_unter")
        '
        'mnu_close
        '
        Me.mnu_close.Image = My.Resources.Resources.close_file
        Me.mnu_close.MergeAction = System.Windows.Forms.MergeAction.Insert
        Me.mnu_close.MergeIndex = 6
        Me.mnu_close.Name = "mnu_close"
        resources.ApplyResources(Me.mnu_close, "mnu_close")
        '
        'mnu_edit_editor
        '
        Me.mnu_edit_editor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_copy, Me.mnu_paste, Me.mnu_cut, Me.mnu_delete})
        Me.mnu_edit_editor.MergeAction = System.Windows.Forms.MergeAction.Insert
        Me.mnu_edit_editor.MergeIndex = 1
        Me.mnu_edit_editor.Name = "mnu_edit_editor"
        resources.ApplyResources(Me.mnu_edit_editor, "mnu_edit_editor")
        '
        'mnu_copy
        '
        Me.mnu_copy.Name = "mnu_copy"
        resources.ApplyResources(Me.mnu_copy, "mnu_copy")
        '
        'mnu_paste
        '
        Me.mnu_paste.Name = "mnu_paste"
        resources.ApplyResources(Me.mnu_paste, "mnu_paste")
        '
        'mnu_cut
        '
        Me.mnu_cut.Name = "mnu_cut"
        resources.ApplyResources(Me.mnu_cut, "mnu_cut")
        '
        'mnu_delete
        '
        Me.mnu_delete.Name = "mnu_delete"
        resources.ApplyResources(Me.mnu_delete, "mnu_delete")
        '
        'tab_mission
        '
        Me.tab_mission.Controls.Add(Me.tab_info)
        Me.tab_mission.Controls.Add(Me.tab_beschreibung)
        Me.tab_mission.Controls.Add(Me.tab_allgemein)
        Me.tab_mission.Controls.Add(Me.tab_blau)
        Me.tab_mission.Controls.Add(Me.tab_rot)
        resources.ApplyResources(Me.tab_mission, "tab_mission")
        Me.tab_mission.Name = "tab_mission"
        Me.tab_mission.SelectedIndex = 0
        '
        'tab_info
        '
        Me.tab_info.Controls.Add(Me.txt_mission_kurz)
        Me.tab_info.Controls.Add(Me.Label2)
        Me.tab_info.Controls.Add(Me.Label1)
        Me.tab_info.Controls.Add(Me.txt_mission_titel)
        resources.ApplyResources(Me.tab_info, "tab_info")
        Me.tab_info.Name = "tab_info"
        Me.tab_info.UseVisualStyleBackColor = True
        '
        'txt_mission_kurz
        '
        Me.txt_mission_kurz.AutoWordSelection = True
        Me.txt_mission_kurz.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txt_mission_kurz.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_mission_kurz, "txt_mission_kurz")
        Me.txt_mission_kurz.Name = "txt_mission_kurz"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.context_copy, Me.context_cut, Me.context_paste, Me.context_del, Me.context_undo})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'context_copy
        '
        Me.context_copy.Name = "context_copy"
        resources.ApplyResources(Me.context_copy, "context_copy")
        '
        'context_cut
        '
        Me.context_cut.Name = "context_cut"
        resources.ApplyResources(Me.context_cut, "context_cut")
        '
        'context_paste
        '
        Me.context_paste.Name = "context_paste"
        resources.ApplyResources(Me.context_paste, "context_paste")
        '
        'context_del
        '
        Me.context_del.Name = "context_del"
        resources.ApplyResources(Me.context_del, "context_del")
        '
        'context_undo
        '
        Me.context_undo.Name = "context_undo"
        resources.ApplyResources(Me.context_undo, "context_undo")
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'txt_mission_titel
        '
        Me.txt_mission_titel.AutoWordSelection = True
        Me.txt_mission_titel.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txt_mission_titel.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_mission_titel, "txt_mission_titel")
        Me.txt_mission_titel.Name = "txt_mission_titel"
        '
        'tab_beschreibung
        '
        Me.tab_beschreibung.Controls.Add(Me.txt_mission_beschreibung)
        resources.ApplyResources(Me.tab_beschreibung, "tab_beschreibung")
        Me.tab_beschreibung.Name = "tab_beschreibung"
        Me.tab_beschreibung.UseVisualStyleBackColor = True
        '
        'txt_mission_beschreibung
        '
        Me.txt_mission_beschreibung.AutoWordSelection = True
        Me.txt_mission_beschreibung.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txt_mission_beschreibung.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_mission_beschreibung, "txt_mission_beschreibung")
        Me.txt_mission_beschreibung.Name = "txt_mission_beschreibung"
        '
        'tab_allgemein
        '
        Me.tab_allgemein.Controls.Add(Me.txt_mission_allgemein)
        resources.ApplyResources(Me.tab_allgemein, "tab_allgemein")
        Me.tab_allgemein.Name = "tab_allgemein"
        Me.tab_allgemein.UseVisualStyleBackColor = True
        '
        'txt_mission_allgemein
        '
        Me.txt_mission_allgemein.AutoWordSelection = True
        Me.txt_mission_allgemein.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txt_mission_allgemein.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_mission_allgemein, "txt_mission_allgemein")
        Me.txt_mission_allgemein.Name = "txt_mission_allgemein"
        '
        'tab_blau
        '
        Me.tab_blau.Controls.Add(Me.txt_mission_blau)
        resources.ApplyResources(Me.tab_blau, "tab_blau")
        Me.tab_blau.Name = "tab_blau"
        Me.tab_blau.UseVisualStyleBackColor = True
        '
        'txt_mission_blau
        '
        Me.txt_mission_blau.AutoWordSelection = True
        Me.txt_mission_blau.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txt_mission_blau.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_mission_blau, "txt_mission_blau")
        Me.txt_mission_blau.Name = "txt_mission_blau"
        '
        'tab_rot
        '
        Me.tab_rot.Controls.Add(Me.txt_mission_rot)
        resources.ApplyResources(Me.tab_rot, "tab_rot")
        Me.tab_rot.Name = "tab_rot"
        Me.tab_rot.UseVisualStyleBackColor = True
        '
        'txt_mission_rot
        '
        Me.txt_mission_rot.AutoWordSelection = True
        Me.txt_mission_rot.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txt_mission_rot.EnableAutoDragDrop = True
        resources.ApplyResources(Me.txt_mission_rot, "txt_mission_rot")
        Me.txt_mission_rot.Name = "txt_mission_rot"
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.strip_sp, Me.strip_sp_unter, Me.ToolStripSeparator2, Me.strip_copy, Me.strip_cut, Me.strip_paste, Me.strip_del, Me.strip_undo})
        resources.ApplyResources(Me.ToolStrip, "ToolStrip")
        Me.ToolStrip.Name = "ToolStrip"
        '
        'strip_sp
        '
        Me.strip_sp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.strip_sp, "strip_sp")
        Me.strip_sp.Name = "strip_sp"
        '
        'strip_sp_unter
        '
        Me.strip_sp_unter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_sp_unter.Image = My.Resources.Resources.save_as
        resources.ApplyResources(Me.strip_sp_unter, "strip_sp_unter")
        Me.strip_sp_unter.Name = "strip_sp_unter"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'strip_copy
        '
        Me.strip_copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_copy.Image = My.Resources.Resources.copy
        resources.ApplyResources(Me.strip_copy, "strip_copy")
        Me.strip_copy.Name = "strip_copy"
        '
        'strip_cut
        '
        Me.strip_cut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_cut.Image = My.Resources.Resources.cut
        resources.ApplyResources(Me.strip_cut, "strip_cut")
        Me.strip_cut.Name = "strip_cut"
        '
        'strip_paste
        '
        Me.strip_paste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_paste.Image = My.Resources.Resources.paste
        resources.ApplyResources(Me.strip_paste, "strip_paste")
        Me.strip_paste.Name = "strip_paste"
        '
        'strip_del
        '
        Me.strip_del.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_del.Image = My.Resources.Resources.delete
        resources.ApplyResources(Me.strip_del, "strip_del")
        Me.strip_del.Name = "strip_del"
        '
        'strip_undo
        '
        Me.strip_undo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_undo.Image = My.Resources.Resources.undo
        resources.ApplyResources(Me.strip_undo, "strip_undo")
        Me.strip_undo.Name = "strip_undo"
        '
        'strip_save
        '
        Me.strip_save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.strip_save, "strip_save")
        Me.strip_save.MergeAction = System.Windows.Forms.MergeAction.MatchOnly
        Me.strip_save.MergeIndex = 4
        Me.strip_save.Name = "strip_save"
        '
        'strip_save_as
        '
        Me.strip_save_as.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.strip_save_as, "strip_save_as")
        Me.strip_save_as.MergeAction = System.Windows.Forms.MergeAction.MatchOnly
        Me.strip_save_as.MergeIndex = 5
        Me.strip_save_as.Name = "strip_save_as"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'grp_sprache
        '
        Me.grp_sprache.Controls.Add(Me.radio_russisch)
        Me.grp_sprache.Controls.Add(Me.radio_franzoesisch)
        Me.grp_sprache.Controls.Add(Me.radio_englisch)
        Me.grp_sprache.Controls.Add(Me.radio_deutsch)
        Me.grp_sprache.Controls.Add(Me.radio_neutral)
        resources.ApplyResources(Me.grp_sprache, "grp_sprache")
        Me.grp_sprache.Name = "grp_sprache"
        Me.grp_sprache.TabStop = False
        '
        'radio_russisch
        '
        resources.ApplyResources(Me.radio_russisch, "radio_russisch")
        Me.radio_russisch.Name = "radio_russisch"
        Me.radio_russisch.UseVisualStyleBackColor = True
        '
        'radio_franzoesisch
        '
        resources.ApplyResources(Me.radio_franzoesisch, "radio_franzoesisch")
        Me.radio_franzoesisch.Name = "radio_franzoesisch"
        Me.radio_franzoesisch.UseVisualStyleBackColor = True
        '
        'radio_englisch
        '
        resources.ApplyResources(Me.radio_englisch, "radio_englisch")
        Me.radio_englisch.Name = "radio_englisch"
        Me.radio_englisch.UseVisualStyleBackColor = True
        '
        'radio_deutsch
        '
        resources.ApplyResources(Me.radio_deutsch, "radio_deutsch")
        Me.radio_deutsch.Name = "radio_deutsch"
        Me.radio_deutsch.UseVisualStyleBackColor = True
        '
        'radio_neutral
        '
        resources.ApplyResources(Me.radio_neutral, "radio_neutral")
        Me.radio_neutral.Checked = True
        Me.radio_neutral.Name = "radio_neutral"
        Me.radio_neutral.TabStop = True
        Me.radio_neutral.UseVisualStyleBackColor = True
        '
        'lbl_copy
        '
        resources.ApplyResources(Me.lbl_copy, "lbl_copy")
        Me.lbl_copy.Name = "lbl_copy"
        '
        'img_lst_16
        '
        Me.img_lst_16.ImageStream = CType(resources.GetObject("img_lst_16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img_lst_16.TransparentColor = System.Drawing.Color.Transparent
        Me.img_lst_16.Images.SetKeyName(0, "save.png")
        Me.img_lst_16.Images.SetKeyName(1, "save_as.png")
        Me.img_lst_16.Images.SetKeyName(2, "copy.png")
        Me.img_lst_16.Images.SetKeyName(3, "cut.png")
        Me.img_lst_16.Images.SetKeyName(4, "delete.png")
        Me.img_lst_16.Images.SetKeyName(5, "paste.png")
        Me.img_lst_16.Images.SetKeyName(6, "undo.png")
        '
        'img_lst_32
        '
        Me.img_lst_32.ImageStream = CType(resources.GetObject("img_lst_32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img_lst_32.TransparentColor = System.Drawing.Color.Transparent
        Me.img_lst_32.Images.SetKeyName(0, "undo.png")
        Me.img_lst_32.Images.SetKeyName(1, "save.png")
        Me.img_lst_32.Images.SetKeyName(2, "save_as.png")
        Me.img_lst_32.Images.SetKeyName(3, "copy.png")
        Me.img_lst_32.Images.SetKeyName(4, "cut.png")
        Me.img_lst_32.Images.SetKeyName(5, "delete.png")
        Me.img_lst_32.Images.SetKeyName(6, "paste.png")
        '
        'frm_editor
        '
        Me.AllowDrop = True
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lbl_copy)
        Me.Controls.Add(Me.grp_sprache)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.tab_mission)
        Me.Controls.Add(Me.mnu_editor_strip)
        Me.HelpButton = True
        Me.MainMenuStrip = Me.mnu_editor_strip
        Me.MaximizeBox = False
        Me.Name = "frm_editor"
        Me.mnu_editor_strip.ResumeLayout(False)
        Me.mnu_editor_strip.PerformLayout()
        Me.tab_mission.ResumeLayout(False)
        Me.tab_info.ResumeLayout(False)
        Me.tab_info.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.tab_beschreibung.ResumeLayout(False)
        Me.tab_allgemein.ResumeLayout(False)
        Me.tab_blau.ResumeLayout(False)
        Me.tab_rot.ResumeLayout(False)
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.grp_sprache.ResumeLayout(False)
        Me.grp_sprache.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnu_editor_strip As System.Windows.Forms.MenuStrip
    Friend WithEvents mnu_datei_editor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_speichern As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_speichern_unter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_close As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tab_mission As System.Windows.Forms.TabControl
    Friend WithEvents tab_info As System.Windows.Forms.TabPage
    Friend WithEvents tab_beschreibung As System.Windows.Forms.TabPage
    Friend WithEvents tab_allgemein As System.Windows.Forms.TabPage
    Friend WithEvents tab_blau As System.Windows.Forms.TabPage
    Friend WithEvents tab_rot As System.Windows.Forms.TabPage
    Friend WithEvents txt_mission_titel As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_mission_kurz As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_mission_beschreibung As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_mission_allgemein As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_mission_blau As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_mission_rot As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents strip_save As System.Windows.Forms.ToolStripButton
    Friend WithEvents strip_save_as As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents grp_sprache As System.Windows.Forms.GroupBox
    Friend WithEvents radio_deutsch As System.Windows.Forms.RadioButton
    Friend WithEvents radio_neutral As System.Windows.Forms.RadioButton
    Friend WithEvents radio_englisch As System.Windows.Forms.RadioButton
    Friend WithEvents radio_russisch As System.Windows.Forms.RadioButton
    Friend WithEvents radio_franzoesisch As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_copy As System.Windows.Forms.Label
    Friend WithEvents strip_sp As System.Windows.Forms.ToolStripButton
    Friend WithEvents strip_sp_unter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents strip_copy As System.Windows.Forms.ToolStripButton
    Friend WithEvents strip_cut As System.Windows.Forms.ToolStripButton
    Friend WithEvents strip_paste As System.Windows.Forms.ToolStripButton
    Friend WithEvents strip_del As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnu_edit_editor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_paste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_cut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_delete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents strip_undo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents context_copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents context_cut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents context_paste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents context_del As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents context_undo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents img_lst_16 As System.Windows.Forms.ImageList
    Friend WithEvents img_lst_32 As System.Windows.Forms.ImageList
End Class
