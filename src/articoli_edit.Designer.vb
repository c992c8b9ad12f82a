<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class articoli_edit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(articoli_edit))
        Me.idcapoabb = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.codarticolo = New System.Windows.Forms.TextBox
        Me.descrizione = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.lavoratoriAdd = New System.Windows.Forms.Button
        Me.PanelLavori = New System.Windows.Forms.Panel
        Me.check_omaggio = New System.Windows.Forms.CheckBox
        Me.check_stradale = New System.Windows.Forms.CheckBox
        Me.check_muratore = New System.Windows.Forms.CheckBox
        Me.check_meccanico = New System.Windows.Forms.CheckBox
        Me.check_imbianchino = New System.Windows.Forms.CheckBox
        Me.check_carpentiere = New System.Windows.Forms.CheckBox
        Me.check_autista = New System.Windows.Forms.CheckBox
        Me.check_asfaltista = New System.Windows.Forms.CheckBox
        Me.Panel1.SuspendLayout()
        Me.PanelLavori.SuspendLayout()
        Me.SuspendLayout()
        '
        'idcapoabb
        '
        Me.idcapoabb.DisplayMember = "idcapoabb"
        Me.idcapoabb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.idcapoabb.FormattingEnabled = True
        Me.idcapoabb.Location = New System.Drawing.Point(96, 149)
        Me.idcapoabb.Name = "idcapoabb"
        Me.idcapoabb.Size = New System.Drawing.Size(121, 21)
        Me.idcapoabb.TabIndex = 94
        Me.idcapoabb.ValueMember = "idcapoabb"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 101
        Me.Label4.Text = "Abbigliamento"
        '
        'codarticolo
        '
        Me.codarticolo.Location = New System.Drawing.Point(96, 177)
        Me.codarticolo.MaxLength = 10
        Me.codarticolo.Name = "codarticolo"
        Me.codarticolo.Size = New System.Drawing.Size(121, 20)
        Me.codarticolo.TabIndex = 95
        '
        'descrizione
        '
        Me.descrizione.Location = New System.Drawing.Point(96, 205)
        Me.descrizione.MaxLength = 40
        Me.descrizione.Name = "descrizione"
        Me.descrizione.Size = New System.Drawing.Size(287, 20)
        Me.descrizione.TabIndex = 96
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 180)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "Codice"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 208)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "Descrizione"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "Lavoro"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.lavoratoriAdd)
        Me.Panel1.Location = New System.Drawing.Point(-1, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(515, 50)
        Me.Panel1.TabIndex = 100
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(51, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 40)
        Me.Button2.TabIndex = 15
        Me.Button2.UseVisualStyleBackColor = False
        '
        'lavoratoriAdd
        '
        Me.lavoratoriAdd.BackColor = System.Drawing.Color.Transparent
        Me.lavoratoriAdd.FlatAppearance.BorderSize = 0
        Me.lavoratoriAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lavoratoriAdd.Image = CType(resources.GetObject("lavoratoriAdd.Image"), System.Drawing.Image)
        Me.lavoratoriAdd.Location = New System.Drawing.Point(5, 5)
        Me.lavoratoriAdd.Name = "lavoratoriAdd"
        Me.lavoratoriAdd.Size = New System.Drawing.Size(40, 40)
        Me.lavoratoriAdd.TabIndex = 10
        Me.lavoratoriAdd.TabStop = False
        Me.lavoratoriAdd.UseVisualStyleBackColor = False
        '
        'PanelLavori
        '
        Me.PanelLavori.Controls.Add(Me.check_omaggio)
        Me.PanelLavori.Controls.Add(Me.check_stradale)
        Me.PanelLavori.Controls.Add(Me.check_muratore)
        Me.PanelLavori.Controls.Add(Me.check_meccanico)
        Me.PanelLavori.Controls.Add(Me.check_imbianchino)
        Me.PanelLavori.Controls.Add(Me.check_carpentiere)
        Me.PanelLavori.Controls.Add(Me.check_autista)
        Me.PanelLavori.Controls.Add(Me.check_asfaltista)
        Me.PanelLavori.Location = New System.Drawing.Point(75, 55)
        Me.PanelLavori.Name = "PanelLavori"
        Me.PanelLavori.Size = New System.Drawing.Size(425, 88)
        Me.PanelLavori.TabIndex = 102
        '
        'check_omaggio
        '
        Me.check_omaggio.AutoSize = True
        Me.check_omaggio.Location = New System.Drawing.Point(282, 40)
        Me.check_omaggio.Name = "check_omaggio"
        Me.check_omaggio.Size = New System.Drawing.Size(68, 17)
        Me.check_omaggio.TabIndex = 7
        Me.check_omaggio.Text = "Omaggio"
        Me.check_omaggio.UseVisualStyleBackColor = True
        '
        'check_stradale
        '
        Me.check_stradale.AutoSize = True
        Me.check_stradale.Location = New System.Drawing.Point(282, 16)
        Me.check_stradale.Name = "check_stradale"
        Me.check_stradale.Size = New System.Drawing.Size(65, 17)
        Me.check_stradale.TabIndex = 6
        Me.check_stradale.Text = "Stradale"
        Me.check_stradale.UseVisualStyleBackColor = True
        '
        'check_muratore
        '
        Me.check_muratore.AutoSize = True
        Me.check_muratore.Location = New System.Drawing.Point(149, 64)
        Me.check_muratore.Name = "check_muratore"
        Me.check_muratore.Size = New System.Drawing.Size(68, 17)
        Me.check_muratore.TabIndex = 5
        Me.check_muratore.Text = "Muratore"
        Me.check_muratore.UseVisualStyleBackColor = True
        '
        'check_meccanico
        '
        Me.check_meccanico.AutoSize = True
        Me.check_meccanico.Location = New System.Drawing.Point(149, 40)
        Me.check_meccanico.Name = "check_meccanico"
        Me.check_meccanico.Size = New System.Drawing.Size(79, 17)
        Me.check_meccanico.TabIndex = 4
        Me.check_meccanico.Text = "Meccanico"
        Me.check_meccanico.UseVisualStyleBackColor = True
        '
        'check_imbianchino
        '
        Me.check_imbianchino.AutoSize = True
        Me.check_imbianchino.Location = New System.Drawing.Point(149, 16)
        Me.check_imbianchino.Name = "check_imbianchino"
        Me.check_imbianchino.Size = New System.Drawing.Size(83, 17)
        Me.check_imbianchino.TabIndex = 3
        Me.check_imbianchino.Text = "Imbianchino"
        Me.check_imbianchino.UseVisualStyleBackColor = True
        '
        'check_carpentiere
        '
        Me.check_carpentiere.AutoSize = True
        Me.check_carpentiere.Location = New System.Drawing.Point(21, 64)
        Me.check_carpentiere.Name = "check_carpentiere"
        Me.check_carpentiere.Size = New System.Drawing.Size(80, 17)
        Me.check_carpentiere.TabIndex = 2
        Me.check_carpentiere.Text = "Carpentiere"
        Me.check_carpentiere.UseVisualStyleBackColor = True
        '
        'check_autista
        '
        Me.check_autista.AutoSize = True
        Me.check_autista.Location = New System.Drawing.Point(21, 40)
        Me.check_autista.Name = "check_autista"
        Me.check_autista.Size = New System.Drawing.Size(58, 17)
        Me.check_autista.TabIndex = 1
        Me.check_autista.Text = "Autista"
        Me.check_autista.UseVisualStyleBackColor = True
        '
        'check_asfaltista
        '
        Me.check_asfaltista.AutoSize = True
        Me.check_asfaltista.Location = New System.Drawing.Point(21, 16)
        Me.check_asfaltista.Name = "check_asfaltista"
        Me.check_asfaltista.Size = New System.Drawing.Size(68, 17)
        Me.check_asfaltista.TabIndex = 0
        Me.check_asfaltista.Text = "Asfaltista"
        Me.check_asfaltista.UseVisualStyleBackColor = True
        '
        'articoli_edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(512, 246)
        Me.Controls.Add(Me.PanelLavori)
        Me.Controls.Add(Me.idcapoabb)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.codarticolo)
        Me.Controls.Add(Me.descrizione)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "articoli_edit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ordini - Modifica articolo"
        Me.Panel1.ResumeLayout(False)
        Me.PanelLavori.ResumeLayout(False)
        Me.PanelLavori.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents idcapoabb As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lavoratoriAdd As System.Windows.Forms.Button
    Friend WithEvents codarticolo As System.Windows.Forms.TextBox
    Friend WithEvents descrizione As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelLavori As System.Windows.Forms.Panel
    Friend WithEvents check_omaggio As System.Windows.Forms.CheckBox
    Friend WithEvents check_stradale As System.Windows.Forms.CheckBox
    Friend WithEvents check_muratore As System.Windows.Forms.CheckBox
    Friend WithEvents check_meccanico As System.Windows.Forms.CheckBox
    Friend WithEvents check_imbianchino As System.Windows.Forms.CheckBox
    Friend WithEvents check_carpentiere As System.Windows.Forms.CheckBox
    Friend WithEvents check_autista As System.Windows.Forms.CheckBox
    Friend WithEvents check_asfaltista As System.Windows.Forms.CheckBox
End Class
