<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_converter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_converter))
        Me.txt_il2 = New System.Windows.Forms.TextBox()
        Me.txt_cod = New System.Windows.Forms.TextBox()
        Me.btn_convert = New System.Windows.Forms.Button()
        Me.btn_il2_load = New System.Windows.Forms.Button()
        Me.btn_cod_save = New System.Windows.Forms.Button()
        Me.grp_country = New System.Windows.Forms.GroupBox()
        Me.radio_it = New System.Windows.Forms.RadioButton()
        Me.radio_es = New System.Windows.Forms.RadioButton()
        Me.radio_pl = New System.Windows.Forms.RadioButton()
        Me.radio_ru = New System.Windows.Forms.RadioButton()
        Me.radio_en = New System.Windows.Forms.RadioButton()
        Me.radio_de = New System.Windows.Forms.RadioButton()
        Me.radio_fr = New System.Windows.Forms.RadioButton()
        Me.radio_cs = New System.Windows.Forms.RadioButton()
        Me.radio_all = New System.Windows.Forms.RadioButton()
        Me.lbl_copy = New System.Windows.Forms.Label()
        Me.grp_country.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_il2
        '
        resources.ApplyResources(Me.txt_il2, "txt_il2")
        Me.txt_il2.Name = "txt_il2"
        '
        'txt_cod
        '
        resources.ApplyResources(Me.txt_cod, "txt_cod")
        Me.txt_cod.Name = "txt_cod"
        '
        'btn_convert
        '
        resources.ApplyResources(Me.btn_convert, "btn_convert")
        Me.btn_convert.Name = "btn_convert"
        Me.btn_convert.UseVisualStyleBackColor = True
        '
        'btn_il2_load
        '
        resources.ApplyResources(Me.btn_il2_load, "btn_il2_load")
        Me.btn_il2_load.Name = "btn_il2_load"
        Me.btn_il2_load.UseVisualStyleBackColor = True
        '
        'btn_cod_save
        '
        resources.ApplyResources(Me.btn_cod_save, "btn_cod_save")
        Me.btn_cod_save.Name = "btn_cod_save"
        Me.btn_cod_save.UseVisualStyleBackColor = True
        '
        'grp_country
        '
        Me.grp_country.Controls.Add(Me.radio_it)
        Me.grp_country.Controls.Add(Me.radio_es)
        Me.grp_country.Controls.Add(Me.radio_pl)
        Me.grp_country.Controls.Add(Me.radio_ru)
        Me.grp_country.Controls.Add(Me.radio_en)
        Me.grp_country.Controls.Add(Me.radio_de)
        Me.grp_country.Controls.Add(Me.radio_fr)
        Me.grp_country.Controls.Add(Me.radio_cs)
        Me.grp_country.Controls.Add(Me.radio_all)
        resources.ApplyResources(Me.grp_country, "grp_country")
        Me.grp_country.Name = "grp_country"
        Me.grp_country.TabStop = False
        '
        'radio_it
        '
        resources.ApplyResources(Me.radio_it, "radio_it")
        Me.radio_it.Name = "radio_it"
        Me.radio_it.TabStop = True
        Me.radio_it.UseVisualStyleBackColor = True
        '
        'radio_es
        '
        resources.ApplyResources(Me.radio_es, "radio_es")
        Me.radio_es.Name = "radio_es"
        Me.radio_es.TabStop = True
        Me.radio_es.UseVisualStyleBackColor = True
        '
        'radio_pl
        '
        resources.ApplyResources(Me.radio_pl, "radio_pl")
        Me.radio_pl.Name = "radio_pl"
        Me.radio_pl.TabStop = True
        Me.radio_pl.UseVisualStyleBackColor = True
        '
        'radio_ru
        '
        resources.ApplyResources(Me.radio_ru, "radio_ru")
        Me.radio_ru.Name = "radio_ru"
        Me.radio_ru.TabStop = True
        Me.radio_ru.UseVisualStyleBackColor = True
        '
        'radio_en
        '
        resources.ApplyResources(Me.radio_en, "radio_en")
        Me.radio_en.Name = "radio_en"
        Me.radio_en.TabStop = True
        Me.radio_en.UseVisualStyleBackColor = True
        '
        'radio_de
        '
        resources.ApplyResources(Me.radio_de, "radio_de")
        Me.radio_de.Name = "radio_de"
        Me.radio_de.TabStop = True
        Me.radio_de.UseVisualStyleBackColor = True
        '
        'radio_fr
        '
        resources.ApplyResources(Me.radio_fr, "radio_fr")
        Me.radio_fr.Name = "radio_fr"
        Me.radio_fr.TabStop = True
        Me.radio_fr.UseVisualStyleBackColor = True
        '
        'radio_cs
        '
        resources.ApplyResources(Me.radio_cs, "radio_cs")
        Me.radio_cs.Name = "radio_cs"
        Me.radio_cs.TabStop = True
        Me.radio_cs.UseVisualStyleBackColor = True
        '
        'radio_all
        '
        resources.ApplyResources(Me.radio_all, "radio_all")
        Me.radio_all.Name = "radio_all"
        Me.radio_all.TabStop = True
        Me.radio_all.UseVisualStyleBackColor = True
        '
        'lbl_copy
        '
        resources.ApplyResources(Me.lbl_copy, "lbl_copy")
        Me.lbl_copy.Name = "lbl_copy"
        '
        'frm_converter
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lbl_copy)
        Me.Controls.Add(Me.grp_country)
        Me.Controls.Add(Me.btn_cod_save)
        Me.Controls.Add(Me.btn_il2_load)
        Me.Controls.Add(Me.btn_convert)
        Me.Controls.Add(Me.txt_cod)
        Me.Controls.Add(Me.txt_il2)
        Me.MaximizeBox = False
        Me.Name = "frm_converter"
        Me.grp_country.ResumeLayout(False)
        Me.grp_country.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_il2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_cod As System.Windows.Forms.TextBox
    Friend WithEvents btn_convert As System.Windows.Forms.Button
    Friend WithEvents btn_il2_load As System.Windows.Forms.Button
    Friend WithEvents btn_cod_save As System.Windows.Forms.Button
    Friend WithEvents grp_country As System.Windows.Forms.GroupBox
    Friend WithEvents radio_it As System.Windows.Forms.RadioButton
    Friend WithEvents radio_es As System.Windows.Forms.RadioButton
    Friend WithEvents radio_pl As System.Windows.Forms.RadioButton
    Friend WithEvents radio_ru As System.Windows.Forms.RadioButton
    Friend WithEvents radio_en As System.Windows.Forms.RadioButton
    Friend WithEvents radio_de As System.Windows.Forms.RadioButton
    Friend WithEvents radio_fr As System.Windows.Forms.RadioButton
    Friend WithEvents radio_cs As System.Windows.Forms.RadioButton
    Friend WithEvents radio_all As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_copy As System.Windows.Forms.Label
End Class
