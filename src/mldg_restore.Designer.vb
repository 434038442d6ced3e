<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mldg_restore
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mldg_restore))
        Me.grp_art = New System.Windows.Forms.GroupBox
        Me.radio_dog = New System.Windows.Forms.RadioButton
        Me.radio_campaign = New System.Windows.Forms.RadioButton
        Me.radio_single = New System.Windows.Forms.RadioButton
        Me.radio_coop = New System.Windows.Forms.RadioButton
        Me.radio_alles = New System.Windows.Forms.RadioButton
        Me.lbl_copy = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btn_nein = New System.Windows.Forms.Button
        Me.btn_ja = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.grp_art.SuspendLayout()
        Me.SuspendLayout()
        '
        'grp_art
        '
        Me.grp_art.Controls.Add(Me.radio_dog)
        Me.grp_art.Controls.Add(Me.radio_campaign)
        Me.grp_art.Controls.Add(Me.radio_single)
        Me.grp_art.Controls.Add(Me.radio_coop)
        Me.grp_art.Controls.Add(Me.radio_alles)
        Me.grp_art.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grp_art.Location = New System.Drawing.Point(48, 104)
        Me.grp_art.Name = "grp_art"
        Me.grp_art.Size = New System.Drawing.Size(538, 91)
        Me.grp_art.TabIndex = 16
        Me.grp_art.TabStop = False
        Me.grp_art.Text = "Rücksicherungsart:"
        '
        'radio_dog
        '
        Me.radio_dog.AutoSize = True
        Me.radio_dog.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.radio_dog.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radio_dog.Location = New System.Drawing.Point(425, 35)
        Me.radio_dog.Name = "radio_dog"
        Me.radio_dog.Size = New System.Drawing.Size(84, 20)
        Me.radio_dog.TabIndex = 4
        Me.radio_dog.TabStop = True
        Me.radio_dog.Text = "&Dogfight"
        Me.radio_dog.UseVisualStyleBackColor = True
        '
        'radio_campaign
        '
        Me.radio_campaign.AutoSize = True
        Me.radio_campaign.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.radio_campaign.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radio_campaign.Location = New System.Drawing.Point(319, 35)
        Me.radio_campaign.Name = "radio_campaign"
        Me.radio_campaign.Size = New System.Drawing.Size(100, 20)
        Me.radio_campaign.TabIndex = 3
        Me.radio_campaign.TabStop = True
        Me.radio_campaign.Text = "&Kampagne"
        Me.radio_campaign.UseVisualStyleBackColor = True
        '
        'radio_single
        '
        Me.radio_single.AutoSize = True
        Me.radio_single.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.radio_single.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radio_single.Location = New System.Drawing.Point(193, 35)
        Me.radio_single.Name = "radio_single"
        Me.radio_single.Size = New System.Drawing.Size(120, 20)
        Me.radio_single.TabIndex = 2
        Me.radio_single.TabStop = True
        Me.radio_single.Text = "Single-&Player"
        Me.radio_single.UseVisualStyleBackColor = True
        '
        'radio_coop
        '
        Me.radio_coop.AutoSize = True
        Me.radio_coop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.radio_coop.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radio_coop.Location = New System.Drawing.Point(124, 35)
        Me.radio_coop.Name = "radio_coop"
        Me.radio_coop.Size = New System.Drawing.Size(63, 20)
        Me.radio_coop.TabIndex = 1
        Me.radio_coop.TabStop = True
        Me.radio_coop.Text = "&Coop"
        Me.radio_coop.UseVisualStyleBackColor = True
        '
        'radio_alles
        '
        Me.radio_alles.AutoSize = True
        Me.radio_alles.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.radio_alles.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.radio_alles.Location = New System.Drawing.Point(30, 35)
        Me.radio_alles.Name = "radio_alles"
        Me.radio_alles.Size = New System.Drawing.Size(86, 20)
        Me.radio_alles.TabIndex = 0
        Me.radio_alles.TabStop = True
        Me.radio_alles.Text = "Kom&plett"
        Me.radio_alles.UseVisualStyleBackColor = True
        '
        'lbl_copy
        '
        Me.lbl_copy.AutoSize = True
        Me.lbl_copy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_copy.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_copy.Location = New System.Drawing.Point(157, 282)
        Me.lbl_copy.Name = "lbl_copy"
        Me.lbl_copy.Size = New System.Drawing.Size(320, 13)
        Me.lbl_copy.TabIndex = 15
        Me.lbl_copy.Text = "©2011 Max Beispiel -ALLE RECHTE VORBEHALTEN-"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(51, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(532, 73)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Soll das Backup zurückgeschrieben werden?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dies kann je nach Größe d" & _
            "es Backupverzeichnisses" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "einige Zeit dauern."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_nein
        '
        Me.btn_nein.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btn_nein.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_nein.Location = New System.Drawing.Point(320, 208)
        Me.btn_nein.Name = "btn_nein"
        Me.btn_nein.Size = New System.Drawing.Size(124, 36)
        Me.btn_nein.TabIndex = 13
        Me.btn_nein.Text = "&NEIN"
        Me.btn_nein.UseVisualStyleBackColor = True
        '
        'btn_ja
        '
        Me.btn_ja.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btn_ja.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_ja.Location = New System.Drawing.Point(190, 208)
        Me.btn_ja.Name = "btn_ja"
        Me.btn_ja.Size = New System.Drawing.Size(124, 36)
        Me.btn_ja.TabIndex = 12
        Me.btn_ja.Text = "&JA"
        Me.btn_ja.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Red
        Me.ProgressBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar1.Location = New System.Drawing.Point(18, 250)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(599, 21)
        Me.ProgressBar1.TabIndex = 11
        '
        'mldg_restore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 309)
        Me.Controls.Add(Me.grp_art)
        Me.Controls.Add(Me.lbl_copy)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_nein)
        Me.Controls.Add(Me.btn_ja)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "mldg_restore"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Missionen wiederherstellen"
        Me.grp_art.ResumeLayout(False)
        Me.grp_art.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grp_art As System.Windows.Forms.GroupBox
    Friend WithEvents radio_dog As System.Windows.Forms.RadioButton
    Friend WithEvents radio_campaign As System.Windows.Forms.RadioButton
    Friend WithEvents radio_single As System.Windows.Forms.RadioButton
    Friend WithEvents radio_coop As System.Windows.Forms.RadioButton
    Friend WithEvents radio_alles As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_copy As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_nein As System.Windows.Forms.Button
    Friend WithEvents btn_ja As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
