<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class impostazioni
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows forms.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btn_impsave = New System.Windows.Forms.Button()
        Me.btn_impclose = New System.Windows.Forms.Button()
        Me.lab_selpath = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.txt_path = New System.Windows.Forms.TextBox()
        Me.btn_selpath = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btn_impsave
        '
        Me.btn_impsave.Location = New System.Drawing.Point(12, 225)
        Me.btn_impsave.Name = "btn_impsave"
        Me.btn_impsave.Size = New System.Drawing.Size(91, 29)
        Me.btn_impsave.TabIndex = 0
        Me.btn_impsave.Text = "Salva"
        Me.btn_impsave.UseVisualStyleBackColor = True
        '
        'btn_impclose
        '
        Me.btn_impclose.Location = New System.Drawing.Point(466, 225)
        Me.btn_impclose.Name = "btn_impclose"
        Me.btn_impclose.Size = New System.Drawing.Size(91, 29)
        Me.btn_impclose.TabIndex = 1
        Me.btn_impclose.Text = "Chiudi"
        Me.btn_impclose.UseVisualStyleBackColor = True
        '
        'lab_selpath
        '
        Me.lab_selpath.AutoSize = True
        Me.lab_selpath.Location = New System.Drawing.Point(11, 27)
        Me.lab_selpath.Name = "lab_selpath"
        Me.lab_selpath.Size = New System.Drawing.Size(105, 13)
        Me.lab_selpath.TabIndex = 2
        Me.lab_selpath.Text = "Percorso files AS400"
        '
        'txt_path
        '
        Me.txt_path.Location = New System.Drawing.Point(122, 24)
        Me.txt_path.Name = "txt_path"
        Me.txt_path.Size = New System.Drawing.Size(352, 20)
        Me.txt_path.TabIndex = 3
        '
        'btn_selpath
        '
        Me.btn_selpath.Location = New System.Drawing.Point(482, 23)
        Me.btn_selpath.Name = "btn_selpath"
        Me.btn_selpath.Size = New System.Drawing.Size(75, 22)
        Me.btn_selpath.TabIndex = 4
        Me.btn_selpath.Text = "Seleziona..."
        Me.btn_selpath.UseVisualStyleBackColor = True
        '
        'impostazioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(569, 266)
        Me.Controls.Add(Me.btn_selpath)
        Me.Controls.Add(Me.txt_path)
        Me.Controls.Add(Me.lab_selpath)
        Me.Controls.Add(Me.btn_impclose)
        Me.Controls.Add(Me.btn_impsave)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "impostazioni"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Impostazioni generali"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_impsave As System.Windows.Forms.Button
    Friend WithEvents btn_impclose As System.Windows.Forms.Button
    Friend WithEvents lab_selpath As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents txt_path As System.Windows.Forms.TextBox
    Friend WithEvents btn_selpath As System.Windows.Forms.Button
End Class
