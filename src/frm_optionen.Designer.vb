<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_optionen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_optionen))
        Me.txt_il2_missionsverzeichnis = New System.Windows.Forms.TextBox
        Me.btn_il2dir_select = New System.Windows.Forms.Button
        Me.btn_opt_cancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.btn_window_close = New System.Windows.Forms.Button
        Me.txt_Backup_verzeichnis = New System.Windows.Forms.TextBox
        Me.btn_Backupdir_select = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btn_COD_select = New System.Windows.Forms.Button
        Me.txt_COD_verzeichnis = New System.Windows.Forms.TextBox
        Me.lbl_copy = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txt_coop = New System.Windows.Forms.TextBox
        Me.txt_single = New System.Windows.Forms.TextBox
        Me.txt_campaign = New System.Windows.Forms.TextBox
        Me.txt_gangbang = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btn_update = New System.Windows.Forms.Button
        Me.txt_update = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txt_il2_missionsverzeichnis
        '
        resources.ApplyResources(Me.txt_il2_missionsverzeichnis, "txt_il2_missionsverzeichnis")
        Me.txt_il2_missionsverzeichnis.Name = "txt_il2_missionsverzeichnis"
        '
        'btn_il2dir_select
        '
        resources.ApplyResources(Me.btn_il2dir_select, "btn_il2dir_select")
        Me.btn_il2dir_select.Name = "btn_il2dir_select"
        Me.btn_il2dir_select.UseVisualStyleBackColor = True
        '
        'btn_opt_cancel
        '
        Me.btn_opt_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btn_opt_cancel, "btn_opt_cancel")
        Me.btn_opt_cancel.Name = "btn_opt_cancel"
        Me.btn_opt_cancel.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'btn_window_close
        '
        resources.ApplyResources(Me.btn_window_close, "btn_window_close")
        Me.btn_window_close.Name = "btn_window_close"
        Me.btn_window_close.UseVisualStyleBackColor = True
        '
        'txt_Backup_verzeichnis
        '
        resources.ApplyResources(Me.txt_Backup_verzeichnis, "txt_Backup_verzeichnis")
        Me.txt_Backup_verzeichnis.Name = "txt_Backup_verzeichnis"
        '
        'btn_Backupdir_select
        '
        resources.ApplyResources(Me.btn_Backupdir_select, "btn_Backupdir_select")
        Me.btn_Backupdir_select.Name = "btn_Backupdir_select"
        Me.btn_Backupdir_select.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'btn_COD_select
        '
        resources.ApplyResources(Me.btn_COD_select, "btn_COD_select")
        Me.btn_COD_select.Name = "btn_COD_select"
        Me.btn_COD_select.UseVisualStyleBackColor = True
        '
        'txt_COD_verzeichnis
        '
        resources.ApplyResources(Me.txt_COD_verzeichnis, "txt_COD_verzeichnis")
        Me.txt_COD_verzeichnis.Name = "txt_COD_verzeichnis"
        '
        'lbl_copy
        '
        resources.ApplyResources(Me.lbl_copy, "lbl_copy")
        Me.lbl_copy.Name = "lbl_copy"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'txt_coop
        '
        resources.ApplyResources(Me.txt_coop, "txt_coop")
        Me.txt_coop.Name = "txt_coop"
        '
        'txt_single
        '
        resources.ApplyResources(Me.txt_single, "txt_single")
        Me.txt_single.Name = "txt_single"
        '
        'txt_campaign
        '
        resources.ApplyResources(Me.txt_campaign, "txt_campaign")
        Me.txt_campaign.Name = "txt_campaign"
        '
        'txt_gangbang
        '
        resources.ApplyResources(Me.txt_gangbang, "txt_gangbang")
        Me.txt_gangbang.Name = "txt_gangbang"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'btn_update
        '
        resources.ApplyResources(Me.btn_update, "btn_update")
        Me.btn_update.Name = "btn_update"
        Me.btn_update.UseVisualStyleBackColor = True
        '
        'txt_update
        '
        resources.ApplyResources(Me.txt_update, "txt_update")
        Me.txt_update.Name = "txt_update"
        '
        'frm_optionen
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_opt_cancel
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btn_update)
        Me.Controls.Add(Me.txt_update)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt_gangbang)
        Me.Controls.Add(Me.txt_campaign)
        Me.Controls.Add(Me.txt_single)
        Me.Controls.Add(Me.txt_coop)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_copy)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btn_COD_select)
        Me.Controls.Add(Me.txt_COD_verzeichnis)
        Me.Controls.Add(Me.btn_window_close)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btn_Backupdir_select)
        Me.Controls.Add(Me.txt_Backup_verzeichnis)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_opt_cancel)
        Me.Controls.Add(Me.btn_il2dir_select)
        Me.Controls.Add(Me.txt_il2_missionsverzeichnis)
        Me.MaximizeBox = False
        Me.Name = "frm_optionen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_il2_missionsverzeichnis As System.Windows.Forms.TextBox
    Friend WithEvents btn_il2dir_select As System.Windows.Forms.Button
    Friend WithEvents btn_opt_cancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_window_close As System.Windows.Forms.Button
    Friend WithEvents txt_Backup_verzeichnis As System.Windows.Forms.TextBox
    Friend WithEvents btn_Backupdir_select As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btn_COD_select As System.Windows.Forms.Button
    Friend WithEvents txt_COD_verzeichnis As System.Windows.Forms.TextBox
    Friend WithEvents lbl_copy As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_coop As System.Windows.Forms.TextBox
    Friend WithEvents txt_single As System.Windows.Forms.TextBox
    Friend WithEvents txt_campaign As System.Windows.Forms.TextBox
    Friend WithEvents txt_gangbang As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btn_update As System.Windows.Forms.Button
    Friend WithEvents txt_update As System.Windows.Forms.TextBox
End Class
