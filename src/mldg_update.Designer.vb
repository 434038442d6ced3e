<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mldg_update
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mldg_update))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.btn_exit = New System.Windows.Forms.Button()
        Me.lbl_ueberschrift = New System.Windows.Forms.Label()
        Me.DL_Progress = New System.Windows.Forms.ProgressBar()
        Me.lbl_fortschritt = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(96, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(210, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Neues Update verfügbar!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Jetzt downloaden?"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(121, 128)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 31)
        Me.btn_ok.TabIndex = 1
        Me.btn_ok.Text = "&JA"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(202, 128)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(75, 31)
        Me.btn_exit.TabIndex = 2
        Me.btn_exit.Text = "&Nein"
        Me.btn_exit.UseVisualStyleBackColor = True
        '
        'lbl_ueberschrift
        '
        Me.lbl_ueberschrift.AutoSize = True
        Me.lbl_ueberschrift.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ueberschrift.Location = New System.Drawing.Point(11, 59)
        Me.lbl_ueberschrift.Name = "lbl_ueberschrift"
        Me.lbl_ueberschrift.Size = New System.Drawing.Size(144, 16)
        Me.lbl_ueberschrift.TabIndex = 6
        Me.lbl_ueberschrift.Text = "Downloadfortschritt:"
        '
        'DL_Progress
        '
        Me.DL_Progress.Location = New System.Drawing.Point(14, 78)
        Me.DL_Progress.Name = "DL_Progress"
        Me.DL_Progress.Size = New System.Drawing.Size(378, 23)
        Me.DL_Progress.TabIndex = 5
        '
        'lbl_fortschritt
        '
        Me.lbl_fortschritt.AutoSize = True
        Me.lbl_fortschritt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_fortschritt.Location = New System.Drawing.Point(191, 104)
        Me.lbl_fortschritt.Name = "lbl_fortschritt"
        Me.lbl_fortschritt.Size = New System.Drawing.Size(21, 16)
        Me.lbl_fortschritt.TabIndex = 7
        Me.lbl_fortschritt.Text = "%"
        '
        'mldg_update
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(402, 161)
        Me.Controls.Add(Me.lbl_fortschritt)
        Me.Controls.Add(Me.lbl_ueberschrift)
        Me.Controls.Add(Me.DL_Progress)
        Me.Controls.Add(Me.btn_exit)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.Name = "mldg_update"
        Me.Text = "Neues Update vorhanden!"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_exit As System.Windows.Forms.Button
    Friend WithEvents lbl_ueberschrift As System.Windows.Forms.Label
    Friend WithEvents DL_Progress As System.Windows.Forms.ProgressBar
    Friend WithEvents lbl_fortschritt As System.Windows.Forms.Label
End Class
