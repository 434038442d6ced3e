<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_mdiCalleFen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_mdiCalleFen))
        Me.mnu_main_strip = New System.Windows.Forms.MenuStrip
        Me.mnu_datei = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_neu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_open = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_linie_1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnu_linie_2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnu_exit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_fenster = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_ueberlappend_fenster = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_vertikal_fenster = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_horiontal_fenster = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnu_icons = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_alle_schliessen_fenster = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_tools = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_confini = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_cache = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_backup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_restore = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_convert = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_browser = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnu_optionen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_hilfe = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_inhalt = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.mnu_ueber = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_update = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_spenden = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.strip_new = New System.Windows.Forms.ToolStripButton
        Me.strip_open = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.strip_cascade = New System.Windows.Forms.ToolStripButton
        Me.strip_vertikal = New System.Windows.Forms.ToolStripButton
        Me.strip_horizontal = New System.Windows.Forms.ToolStripButton
        Me.strip_icons = New System.Windows.Forms.ToolStripButton
        Me.strip_close_all = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.strip_backup = New System.Windows.Forms.ToolStripButton
        Me.strip_restore = New System.Windows.Forms.ToolStripButton
        Me.strip_confini = New System.Windows.Forms.ToolStripButton
        Me.strip_codconv = New System.Windows.Forms.ToolStripButton
        Me.strip_cachedel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.strip_browser = New System.Windows.Forms.ToolStripButton
        Me.strip_options = New System.Windows.Forms.ToolStripButton
        Me.strip_help = New System.Windows.Forms.ToolStripButton
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.mnu_main_strip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnu_main_strip
        '
        resources.ApplyResources(Me.mnu_main_strip, "mnu_main_strip")
        Me.mnu_main_strip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_datei, Me.mnu_fenster, Me.mnu_tools, Me.mnu_hilfe, Me.mnu_spenden})
        Me.mnu_main_strip.Name = "mnu_main_strip"
        '
        'mnu_datei
        '
        Me.mnu_datei.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_neu, Me.mnu_open, Me.mnu_linie_1, Me.mnu_linie_2, Me.mnu_exit})
        resources.ApplyResources(Me.mnu_datei, "mnu_datei")
        Me.mnu_datei.Name = "mnu_datei"
        '
        'mnu_neu
        '
        Me.mnu_neu.Image = Global.CalleFen.My.Resources.Resources.doc_new
        resources.ApplyResources(Me.mnu_neu, "mnu_neu")
        Me.mnu_neu.Name = "mnu_neu"
        '
        'mnu_open
        '
        Me.mnu_open.Image = Global.CalleFen.My.Resources.Resources.open
        resources.ApplyResources(Me.mnu_open, "mnu_open")
        Me.mnu_open.Name = "mnu_open"
        '
        'mnu_linie_1
        '
        Me.mnu_linie_1.Name = "mnu_linie_1"
        resources.ApplyResources(Me.mnu_linie_1, "mnu_linie_1")
        '
        'mnu_linie_2
        '
        Me.mnu_linie_2.Name = "mnu_linie_2"
        resources.ApplyResources(Me.mnu_linie_2, "mnu_linie_2")
        '
        'mnu_exit
        '
        Me.mnu_exit.Image = Global.CalleFen.My.Resources.Resources.exit_app
        Me.mnu_exit.Name = "mnu_exit"
        resources.ApplyResources(Me.mnu_exit, "mnu_exit")
        '
        'mnu_fenster
        '
        Me.mnu_fenster.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_ueberlappend_fenster, Me.mnu_vertikal_fenster, Me.mnu_horiontal_fenster, Me.ToolStripMenuItem1, Me.mnu_icons, Me.mnu_alle_schliessen_fenster})
        Me.mnu_fenster.MergeIndex = 1
        Me.mnu_fenster.Name = "mnu_fenster"
        resources.ApplyResources(Me.mnu_fenster, "mnu_fenster")
        '
        'mnu_ueberlappend_fenster
        '
        Me.mnu_ueberlappend_fenster.Image = Global.CalleFen.My.Resources.Resources.ueberlappend
        Me.mnu_ueberlappend_fenster.Name = "mnu_ueberlappend_fenster"
        resources.ApplyResources(Me.mnu_ueberlappend_fenster, "mnu_ueberlappend_fenster")
        '
        'mnu_vertikal_fenster
        '
        Me.mnu_vertikal_fenster.Image = Global.CalleFen.My.Resources.Resources.vertical
        Me.mnu_vertikal_fenster.Name = "mnu_vertikal_fenster"
        resources.ApplyResources(Me.mnu_vertikal_fenster, "mnu_vertikal_fenster")
        '
        'mnu_horiontal_fenster
        '
        Me.mnu_horiontal_fenster.Image = Global.CalleFen.My.Resources.Resources.horizontal
        Me.mnu_horiontal_fenster.Name = "mnu_horiontal_fenster"
        resources.ApplyResources(Me.mnu_horiontal_fenster, "mnu_horiontal_fenster")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'mnu_icons
        '
        Me.mnu_icons.Image = Global.CalleFen.My.Resources.Resources.anordnen
        Me.mnu_icons.Name = "mnu_icons"
        resources.ApplyResources(Me.mnu_icons, "mnu_icons")
        '
        'mnu_alle_schliessen_fenster
        '
        Me.mnu_alle_schliessen_fenster.Image = Global.CalleFen.My.Resources.Resources.close_all
        Me.mnu_alle_schliessen_fenster.Name = "mnu_alle_schliessen_fenster"
        resources.ApplyResources(Me.mnu_alle_schliessen_fenster, "mnu_alle_schliessen_fenster")
        '
        'mnu_tools
        '
        Me.mnu_tools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_confini, Me.mnu_cache, Me.mnu_backup, Me.mnu_restore, Me.mnu_convert, Me.mnu_browser, Me.ToolStripMenuItem2, Me.mnu_optionen})
        Me.mnu_tools.Name = "mnu_tools"
        resources.ApplyResources(Me.mnu_tools, "mnu_tools")
        '
        'mnu_confini
        '
        Me.mnu_confini.Name = "mnu_confini"
        resources.ApplyResources(Me.mnu_confini, "mnu_confini")
        '
        'mnu_cache
        '
        Me.mnu_cache.Name = "mnu_cache"
        resources.ApplyResources(Me.mnu_cache, "mnu_cache")
        '
        'mnu_backup
        '
        Me.mnu_backup.Name = "mnu_backup"
        resources.ApplyResources(Me.mnu_backup, "mnu_backup")
        '
        'mnu_restore
        '
        Me.mnu_restore.Name = "mnu_restore"
        resources.ApplyResources(Me.mnu_restore, "mnu_restore")
        '
        'mnu_convert
        '
        Me.mnu_convert.Name = "mnu_convert"
        resources.ApplyResources(Me.mnu_convert, "mnu_convert")
        '
        'mnu_browser
        '
        Me.mnu_browser.Name = "mnu_browser"
        resources.ApplyResources(Me.mnu_browser, "mnu_browser")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'mnu_optionen
        '
        Me.mnu_optionen.Image = Global.CalleFen.My.Resources.Resources.options
        Me.mnu_optionen.Name = "mnu_optionen"
        resources.ApplyResources(Me.mnu_optionen, "mnu_optionen")
        '
        'mnu_hilfe
        '
        Me.mnu_hilfe.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_inhalt, Me.ToolStripSeparator8, Me.mnu_ueber, Me.mnu_update})
        Me.mnu_hilfe.Name = "mnu_hilfe"
        resources.ApplyResources(Me.mnu_hilfe, "mnu_hilfe")
        '
        'mnu_inhalt
        '
        Me.mnu_inhalt.Image = Global.CalleFen.My.Resources.Resources.help
        Me.mnu_inhalt.Name = "mnu_inhalt"
        resources.ApplyResources(Me.mnu_inhalt, "mnu_inhalt")
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'mnu_ueber
        '
        Me.mnu_ueber.Name = "mnu_ueber"
        resources.ApplyResources(Me.mnu_ueber, "mnu_ueber")
        '
        'mnu_update
        '
        Me.mnu_update.Name = "mnu_update"
        resources.ApplyResources(Me.mnu_update, "mnu_update")
        '
        'mnu_spenden
        '
        Me.mnu_spenden.Name = "mnu_spenden"
        resources.ApplyResources(Me.mnu_spenden, "mnu_spenden")
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.strip_new, Me.strip_open, Me.ToolStripSeparator2, Me.strip_cascade, Me.strip_vertikal, Me.strip_horizontal, Me.strip_icons, Me.strip_close_all, Me.ToolStripSeparator1, Me.strip_backup, Me.strip_restore, Me.strip_confini, Me.strip_codconv, Me.strip_cachedel, Me.ToolStripSeparator3, Me.strip_browser, Me.strip_options, Me.strip_help})
        resources.ApplyResources(Me.ToolStrip, "ToolStrip")
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Stretch = True
        '
        'strip_new
        '
        Me.strip_new.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_new.Image = Global.CalleFen.My.Resources.Resources.doc_new
        resources.ApplyResources(Me.strip_new, "strip_new")
        Me.strip_new.Name = "strip_new"
        '
        'strip_open
        '
        Me.strip_open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_open.Image = Global.CalleFen.My.Resources.Resources.open
        resources.ApplyResources(Me.strip_open, "strip_open")
        Me.strip_open.Name = "strip_open"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'strip_cascade
        '
        Me.strip_cascade.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_cascade.Image = Global.CalleFen.My.Resources.Resources.ueberlappend
        resources.ApplyResources(Me.strip_cascade, "strip_cascade")
        Me.strip_cascade.Name = "strip_cascade"
        '
        'strip_vertikal
        '
        Me.strip_vertikal.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_vertikal.Image = Global.CalleFen.My.Resources.Resources.vertical
        resources.ApplyResources(Me.strip_vertikal, "strip_vertikal")
        Me.strip_vertikal.Name = "strip_vertikal"
        '
        'strip_horizontal
        '
        Me.strip_horizontal.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_horizontal.Image = Global.CalleFen.My.Resources.Resources.horizontal
        resources.ApplyResources(Me.strip_horizontal, "strip_horizontal")
        Me.strip_horizontal.Name = "strip_horizontal"
        '
        'strip_icons
        '
        Me.strip_icons.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_icons.Image = Global.CalleFen.My.Resources.Resources.anordnen
        resources.ApplyResources(Me.strip_icons, "strip_icons")
        Me.strip_icons.Name = "strip_icons"
        '
        'strip_close_all
        '
        Me.strip_close_all.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_close_all.Image = Global.CalleFen.My.Resources.Resources.close_all
        resources.ApplyResources(Me.strip_close_all, "strip_close_all")
        Me.strip_close_all.Name = "strip_close_all"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'strip_backup
        '
        Me.strip_backup.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_backup.Image = Global.CalleFen.My.Resources.Resources.download
        Me.strip_backup.Name = "strip_backup"
        resources.ApplyResources(Me.strip_backup, "strip_backup")
        '
        'strip_restore
        '
        Me.strip_restore.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_restore.Image = Global.CalleFen.My.Resources.Resources.restore
        resources.ApplyResources(Me.strip_restore, "strip_restore")
        Me.strip_restore.Name = "strip_restore"
        '
        'strip_confini
        '
        Me.strip_confini.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_confini.Image = Global.CalleFen.My.Resources.Resources.conf_ini
        Me.strip_confini.Name = "strip_confini"
        resources.ApplyResources(Me.strip_confini, "strip_confini")
        '
        'strip_codconv
        '
        Me.strip_codconv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_codconv.Image = Global.CalleFen.My.Resources.Resources.convert
        Me.strip_codconv.Name = "strip_codconv"
        resources.ApplyResources(Me.strip_codconv, "strip_codconv")
        '
        'strip_cachedel
        '
        Me.strip_cachedel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_cachedel.Image = Global.CalleFen.My.Resources.Resources.delete_2
        Me.strip_cachedel.Name = "strip_cachedel"
        resources.ApplyResources(Me.strip_cachedel, "strip_cachedel")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'strip_browser
        '
        Me.strip_browser.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_browser.Image = Global.CalleFen.My.Resources.Resources.skull_48_48
        resources.ApplyResources(Me.strip_browser, "strip_browser")
        Me.strip_browser.Name = "strip_browser"
        '
        'strip_options
        '
        Me.strip_options.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_options.Image = Global.CalleFen.My.Resources.Resources.options
        resources.ApplyResources(Me.strip_options, "strip_options")
        Me.strip_options.Name = "strip_options"
        '
        'strip_help
        '
        Me.strip_help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.strip_help.Image = Global.CalleFen.My.Resources.Resources.help
        resources.ApplyResources(Me.strip_help, "strip_help")
        Me.strip_help.Name = "strip_help"
        '
        'frm_mdiCalleFen
        '
        Me.AllowDrop = True
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.mnu_main_strip)
        Me.HelpButton = True
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.mnu_main_strip
        Me.Name = "frm_mdiCalleFen"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.mnu_main_strip.ResumeLayout(False)
        Me.mnu_main_strip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnu_inhalt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_hilfe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_ueber As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_optionen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents strip_help As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents strip_new As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents strip_open As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnu_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_neu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_datei As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_linie_1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_main_strip As System.Windows.Forms.MenuStrip
    Friend WithEvents mnu_tools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_linie_2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents strip_close_all As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents strip_cascade As System.Windows.Forms.ToolStripButton
    Friend WithEvents strip_horizontal As System.Windows.Forms.ToolStripButton
    Friend WithEvents strip_vertikal As System.Windows.Forms.ToolStripButton
    Friend WithEvents strip_icons As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnu_fenster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_ueberlappend_fenster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_vertikal_fenster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_horiontal_fenster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_alle_schliessen_fenster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_icons As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_spenden As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_confini As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_convert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_backup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_cache As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents strip_backup As System.Windows.Forms.ToolStripButton
    Friend WithEvents strip_confini As System.Windows.Forms.ToolStripButton
    Friend WithEvents strip_codconv As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents strip_cachedel As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnu_restore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents strip_restore As System.Windows.Forms.ToolStripButton
    Friend WithEvents strip_options As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnu_browser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents strip_browser As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnu_update As System.Windows.Forms.ToolStripMenuItem

End Class
