<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ordini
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
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ordini))
        Me.impreseStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.impreseStatus = New System.Windows.Forms.StatusStrip()
        Me.ordiniTree = New System.Windows.Forms.TreeView()
        Me.ImageListNode = New System.Windows.Forms.ImageList(Me.components)
        Me.articoliList = New System.Windows.Forms.DataGridView()
        Me.idarticolo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lavoro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.abbigliamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.descrizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ordiniList = New System.Windows.Forms.DataGridView()
        Me.Impresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.taglieButton = New System.Windows.Forms.Button()
        Me.buttonTXT = New System.Windows.Forms.Button()
        Me.ButtonPDFlav = New System.Windows.Forms.Button()
        Me.ButtonPDFazi = New System.Windows.Forms.Button()
        Me.buttonGenOrder = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.riepEsclButton = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.riepImpButton = New System.Windows.Forms.Button()
        Me.ordiniDel = New System.Windows.Forms.Button()
        Me.addArticoli = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ordiniAdd = New System.Windows.Forms.Button()
        Me.editArticoli = New System.Windows.Forms.Button()
        Me.ordiniEdit = New System.Windows.Forms.Button()
        Me.delArticoli = New System.Windows.Forms.Button()
        Me.impreseStatus.SuspendLayout()
        CType(Me.articoliList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ordiniList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'impreseStatusLabel
        '
        Me.impreseStatusLabel.Name = "impreseStatusLabel"
        Me.impreseStatusLabel.Size = New System.Drawing.Size(0, 17)
        '
        'impreseStatus
        '
        Me.impreseStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.impreseStatusLabel})
        Me.impreseStatus.Location = New System.Drawing.Point(0, 544)
        Me.impreseStatus.Name = "impreseStatus"
        Me.impreseStatus.Size = New System.Drawing.Size(780, 22)
        Me.impreseStatus.TabIndex = 16
        Me.impreseStatus.Text = "StatusStrip1"
        '
        'ordiniTree
        '
        Me.ordiniTree.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ordiniTree.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ordiniTree.ImageIndex = 0
        Me.ordiniTree.ImageList = Me.ImageListNode
        Me.ordiniTree.Indent = 20
        Me.ordiniTree.ItemHeight = 22
        Me.ordiniTree.Location = New System.Drawing.Point(1, 51)
        Me.ordiniTree.Name = "ordiniTree"
        Me.ordiniTree.SelectedImageIndex = 0
        Me.ordiniTree.Size = New System.Drawing.Size(211, 493)
        Me.ordiniTree.TabIndex = 18
        '
        'ImageListNode
        '
        Me.ImageListNode.ImageStream = CType(resources.GetObject("ImageListNode.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListNode.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListNode.Images.SetKeyName(0, "anno")
        Me.ImageListNode.Images.SetKeyName(1, "I")
        Me.ImageListNode.Images.SetKeyName(2, "E")
        Me.ImageListNode.Images.SetKeyName(3, "order")
        '
        'articoliList
        '
        Me.articoliList.AllowUserToAddRows = False
        Me.articoliList.AllowUserToDeleteRows = False
        Me.articoliList.AllowUserToOrderColumns = True
        Me.articoliList.AllowUserToResizeRows = False
        Me.articoliList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.articoliList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.articoliList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.articoliList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idarticolo, Me.lavoro, Me.abbigliamento, Me.codice, Me.descrizione})
        Me.articoliList.Location = New System.Drawing.Point(213, 50)
        Me.articoliList.MultiSelect = False
        Me.articoliList.Name = "articoliList"
        Me.articoliList.ReadOnly = True
        Me.articoliList.RowHeadersVisible = False
        Me.articoliList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.articoliList.ShowEditingIcon = False
        Me.articoliList.Size = New System.Drawing.Size(567, 225)
        Me.articoliList.TabIndex = 19
        '
        'idarticolo
        '
        Me.idarticolo.DataPropertyName = "idarticolo"
        Me.idarticolo.HeaderText = "idarticolo"
        Me.idarticolo.Name = "idarticolo"
        Me.idarticolo.ReadOnly = True
        Me.idarticolo.Visible = False
        '
        'lavoro
        '
        Me.lavoro.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.lavoro.DataPropertyName = "lavoro"
        Me.lavoro.HeaderText = "Lavoro"
        Me.lavoro.Name = "lavoro"
        Me.lavoro.ReadOnly = True
        Me.lavoro.Width = 65
        '
        'abbigliamento
        '
        Me.abbigliamento.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.abbigliamento.DataPropertyName = "abbigliamento"
        Me.abbigliamento.HeaderText = "Abbigliamento"
        Me.abbigliamento.Name = "abbigliamento"
        Me.abbigliamento.ReadOnly = True
        Me.abbigliamento.Width = 98
        '
        'codice
        '
        Me.codice.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.codice.DataPropertyName = "codice"
        Me.codice.HeaderText = "Codice"
        Me.codice.Name = "codice"
        Me.codice.ReadOnly = True
        Me.codice.Width = 65
        '
        'descrizione
        '
        Me.descrizione.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.descrizione.DataPropertyName = "descrizione"
        Me.descrizione.HeaderText = "Descrizione"
        Me.descrizione.Name = "descrizione"
        Me.descrizione.ReadOnly = True
        '
        'ordiniList
        '
        Me.ordiniList.AllowUserToAddRows = False
        Me.ordiniList.AllowUserToDeleteRows = False
        Me.ordiniList.AllowUserToOrderColumns = True
        Me.ordiniList.AllowUserToResizeRows = False
        Me.ordiniList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ordiniList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ordiniList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ordiniList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Impresa, Me.Qta})
        Me.ordiniList.Location = New System.Drawing.Point(213, 319)
        Me.ordiniList.MultiSelect = False
        Me.ordiniList.Name = "ordiniList"
        Me.ordiniList.ReadOnly = True
        Me.ordiniList.RowHeadersVisible = False
        Me.ordiniList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ordiniList.ShowEditingIcon = False
        Me.ordiniList.Size = New System.Drawing.Size(567, 225)
        Me.ordiniList.TabIndex = 20
        '
        'Impresa
        '
        Me.Impresa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Impresa.DataPropertyName = "anagrafica"
        Me.Impresa.HeaderText = "Impresa"
        Me.Impresa.Name = "Impresa"
        Me.Impresa.ReadOnly = True
        '
        'Qta
        '
        Me.Qta.DataPropertyName = "totale"
        Me.Qta.HeaderText = "Qta"
        Me.Qta.Name = "Qta"
        Me.Qta.ReadOnly = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.buttonTXT)
        Me.Panel2.Controls.Add(Me.ButtonPDFlav)
        Me.Panel2.Controls.Add(Me.ButtonPDFazi)
        Me.Panel2.Controls.Add(Me.buttonGenOrder)
        Me.Panel2.Location = New System.Drawing.Point(213, 275)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(567, 44)
        Me.Panel2.TabIndex = 22
        '
        'taglieButton
        '
        Me.taglieButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.taglieButton.BackColor = System.Drawing.Color.Transparent
        Me.taglieButton.Enabled = False
        Me.taglieButton.FlatAppearance.BorderSize = 0
        Me.taglieButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.taglieButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taglieButton.ForeColor = System.Drawing.Color.DarkRed
        Me.taglieButton.Image = CType(resources.GetObject("taglieButton.Image"), System.Drawing.Image)
        Me.taglieButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.taglieButton.Location = New System.Drawing.Point(645, 6)
        Me.taglieButton.Name = "taglieButton"
        Me.taglieButton.Size = New System.Drawing.Size(40, 40)
        Me.taglieButton.TabIndex = 30
        Me.taglieButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.taglieButton.UseVisualStyleBackColor = False
        '
        'buttonTXT
        '
        Me.buttonTXT.BackColor = System.Drawing.Color.Transparent
        Me.buttonTXT.FlatAppearance.BorderSize = 0
        Me.buttonTXT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonTXT.ForeColor = System.Drawing.Color.DarkRed
        Me.buttonTXT.Image = CType(resources.GetObject("buttonTXT.Image"), System.Drawing.Image)
        Me.buttonTXT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.buttonTXT.Location = New System.Drawing.Point(399, 5)
        Me.buttonTXT.Name = "buttonTXT"
        Me.buttonTXT.Size = New System.Drawing.Size(128, 35)
        Me.buttonTXT.TabIndex = 26
        Me.buttonTXT.Text = "Tracciato record"
        Me.buttonTXT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.buttonTXT.UseVisualStyleBackColor = False
        '
        'ButtonPDFlav
        '
        Me.ButtonPDFlav.BackColor = System.Drawing.Color.Transparent
        Me.ButtonPDFlav.Enabled = False
        Me.ButtonPDFlav.FlatAppearance.BorderSize = 0
        Me.ButtonPDFlav.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPDFlav.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPDFlav.ForeColor = System.Drawing.Color.DarkRed
        Me.ButtonPDFlav.Image = CType(resources.GetObject("ButtonPDFlav.Image"), System.Drawing.Image)
        Me.ButtonPDFlav.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonPDFlav.Location = New System.Drawing.Point(260, 5)
        Me.ButtonPDFlav.Name = "ButtonPDFlav"
        Me.ButtonPDFlav.Size = New System.Drawing.Size(133, 35)
        Me.ButtonPDFlav.TabIndex = 25
        Me.ButtonPDFlav.Text = "Schede lavoratori"
        Me.ButtonPDFlav.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonPDFlav.UseVisualStyleBackColor = False
        '
        'ButtonPDFazi
        '
        Me.ButtonPDFazi.BackColor = System.Drawing.Color.Transparent
        Me.ButtonPDFazi.Enabled = False
        Me.ButtonPDFazi.FlatAppearance.BorderSize = 0
        Me.ButtonPDFazi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPDFazi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPDFazi.ForeColor = System.Drawing.Color.DarkRed
        Me.ButtonPDFazi.Image = CType(resources.GetObject("ButtonPDFazi.Image"), System.Drawing.Image)
        Me.ButtonPDFazi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonPDFazi.Location = New System.Drawing.Point(127, 5)
        Me.ButtonPDFazi.Name = "ButtonPDFazi"
        Me.ButtonPDFazi.Size = New System.Drawing.Size(127, 35)
        Me.ButtonPDFazi.TabIndex = 24
        Me.ButtonPDFazi.Text = "Schede aziende"
        Me.ButtonPDFazi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonPDFazi.UseVisualStyleBackColor = False
        '
        'buttonGenOrder
        '
        Me.buttonGenOrder.BackColor = System.Drawing.Color.Transparent
        Me.buttonGenOrder.Enabled = False
        Me.buttonGenOrder.FlatAppearance.BorderSize = 0
        Me.buttonGenOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonGenOrder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonGenOrder.ForeColor = System.Drawing.Color.DarkRed
        Me.buttonGenOrder.Image = CType(resources.GetObject("buttonGenOrder.Image"), System.Drawing.Image)
        Me.buttonGenOrder.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.buttonGenOrder.Location = New System.Drawing.Point(5, 5)
        Me.buttonGenOrder.Name = "buttonGenOrder"
        Me.buttonGenOrder.Size = New System.Drawing.Size(116, 35)
        Me.buttonGenOrder.TabIndex = 23
        Me.buttonGenOrder.Text = "Genera ordine"
        Me.buttonGenOrder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.buttonGenOrder.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.taglieButton)
        Me.Panel1.Controls.Add(Me.riepEsclButton)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.riepImpButton)
        Me.Panel1.Controls.Add(Me.ordiniDel)
        Me.Panel1.Controls.Add(Me.addArticoli)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.ordiniAdd)
        Me.Panel1.Controls.Add(Me.editArticoli)
        Me.Panel1.Controls.Add(Me.ordiniEdit)
        Me.Panel1.Controls.Add(Me.delArticoli)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(780, 50)
        Me.Panel1.TabIndex = 17
        '
        'riepEsclButton
        '
        Me.riepEsclButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.riepEsclButton.BackColor = System.Drawing.Color.Transparent
        Me.riepEsclButton.Enabled = False
        Me.riepEsclButton.FlatAppearance.BorderSize = 0
        Me.riepEsclButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.riepEsclButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.riepEsclButton.ForeColor = System.Drawing.Color.DarkRed
        Me.riepEsclButton.Image = CType(resources.GetObject("riepEsclButton.Image"), System.Drawing.Image)
        Me.riepEsclButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.riepEsclButton.Location = New System.Drawing.Point(691, 6)
        Me.riepEsclButton.Name = "riepEsclButton"
        Me.riepEsclButton.Size = New System.Drawing.Size(40, 40)
        Me.riepEsclButton.TabIndex = 28
        Me.riepEsclButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.riepEsclButton.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(281, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 40)
        Me.Button1.TabIndex = 27
        Me.Button1.UseVisualStyleBackColor = False
        '
        'riepImpButton
        '
        Me.riepImpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.riepImpButton.BackColor = System.Drawing.Color.Transparent
        Me.riepImpButton.Enabled = False
        Me.riepImpButton.FlatAppearance.BorderSize = 0
        Me.riepImpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.riepImpButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.riepImpButton.ForeColor = System.Drawing.Color.DarkRed
        Me.riepImpButton.Image = CType(resources.GetObject("riepImpButton.Image"), System.Drawing.Image)
        Me.riepImpButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.riepImpButton.Location = New System.Drawing.Point(737, 6)
        Me.riepImpButton.Name = "riepImpButton"
        Me.riepImpButton.Size = New System.Drawing.Size(40, 40)
        Me.riepImpButton.TabIndex = 26
        Me.riepImpButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.riepImpButton.UseVisualStyleBackColor = False
        '
        'ordiniDel
        '
        Me.ordiniDel.BackColor = System.Drawing.Color.Transparent
        Me.ordiniDel.FlatAppearance.BorderSize = 0
        Me.ordiniDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ordiniDel.Image = CType(resources.GetObject("ordiniDel.Image"), System.Drawing.Image)
        Me.ordiniDel.Location = New System.Drawing.Point(50, 6)
        Me.ordiniDel.Name = "ordiniDel"
        Me.ordiniDel.Size = New System.Drawing.Size(40, 40)
        Me.ordiniDel.TabIndex = 21
        Me.ordiniDel.UseVisualStyleBackColor = False
        '
        'addArticoli
        '
        Me.addArticoli.BackColor = System.Drawing.Color.Transparent
        Me.addArticoli.FlatAppearance.BorderSize = 0
        Me.addArticoli.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addArticoli.Image = CType(resources.GetObject("addArticoli.Image"), System.Drawing.Image)
        Me.addArticoli.Location = New System.Drawing.Point(143, 6)
        Me.addArticoli.Name = "addArticoli"
        Me.addArticoli.Size = New System.Drawing.Size(40, 40)
        Me.addArticoli.TabIndex = 20
        Me.addArticoli.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(327, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 40)
        Me.Button2.TabIndex = 19
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ordiniAdd
        '
        Me.ordiniAdd.BackColor = System.Drawing.Color.Transparent
        Me.ordiniAdd.FlatAppearance.BorderSize = 0
        Me.ordiniAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ordiniAdd.Image = CType(resources.GetObject("ordiniAdd.Image"), System.Drawing.Image)
        Me.ordiniAdd.Location = New System.Drawing.Point(4, 6)
        Me.ordiniAdd.Name = "ordiniAdd"
        Me.ordiniAdd.Size = New System.Drawing.Size(40, 40)
        Me.ordiniAdd.TabIndex = 18
        Me.ordiniAdd.UseVisualStyleBackColor = False
        '
        'editArticoli
        '
        Me.editArticoli.BackColor = System.Drawing.Color.Transparent
        Me.editArticoli.FlatAppearance.BorderSize = 0
        Me.editArticoli.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.editArticoli.Image = CType(resources.GetObject("editArticoli.Image"), System.Drawing.Image)
        Me.editArticoli.Location = New System.Drawing.Point(235, 6)
        Me.editArticoli.Name = "editArticoli"
        Me.editArticoli.Size = New System.Drawing.Size(40, 40)
        Me.editArticoli.TabIndex = 16
        Me.editArticoli.UseVisualStyleBackColor = False
        '
        'ordiniEdit
        '
        Me.ordiniEdit.BackColor = System.Drawing.Color.Transparent
        Me.ordiniEdit.FlatAppearance.BorderSize = 0
        Me.ordiniEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ordiniEdit.Image = CType(resources.GetObject("ordiniEdit.Image"), System.Drawing.Image)
        Me.ordiniEdit.Location = New System.Drawing.Point(97, 6)
        Me.ordiniEdit.Name = "ordiniEdit"
        Me.ordiniEdit.Size = New System.Drawing.Size(40, 40)
        Me.ordiniEdit.TabIndex = 15
        Me.ordiniEdit.UseVisualStyleBackColor = False
        '
        'delArticoli
        '
        Me.delArticoli.BackColor = System.Drawing.Color.Transparent
        Me.delArticoli.FlatAppearance.BorderSize = 0
        Me.delArticoli.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delArticoli.Image = CType(resources.GetObject("delArticoli.Image"), System.Drawing.Image)
        Me.delArticoli.Location = New System.Drawing.Point(189, 6)
        Me.delArticoli.Name = "delArticoli"
        Me.delArticoli.Size = New System.Drawing.Size(40, 40)
        Me.delArticoli.TabIndex = 14
        Me.delArticoli.UseVisualStyleBackColor = False
        '
        'ordini
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 566)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ordiniList)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.impreseStatus)
        Me.Controls.Add(Me.articoliList)
        Me.Controls.Add(Me.ordiniTree)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ordini"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestione vestiario - Ordini"
        Me.impreseStatus.ResumeLayout(False)
        Me.impreseStatus.PerformLayout()
        CType(Me.articoliList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ordiniList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ordiniAdd As System.Windows.Forms.Button
    Friend WithEvents editArticoli As System.Windows.Forms.Button
    Friend WithEvents ordiniEdit As System.Windows.Forms.Button
    Friend WithEvents delArticoli As System.Windows.Forms.Button
    Friend WithEvents impreseStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents impreseStatus As System.Windows.Forms.StatusStrip
    Friend WithEvents ordiniTree As System.Windows.Forms.TreeView
    Friend WithEvents ImageListNode As System.Windows.Forms.ImageList
    Friend WithEvents articoliList As System.Windows.Forms.DataGridView
    Friend WithEvents idarticolo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lavoro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents abbigliamento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descrizione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents addArticoli As System.Windows.Forms.Button
    Friend WithEvents ordiniDel As System.Windows.Forms.Button
    Friend WithEvents ordiniList As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents buttonGenOrder As System.Windows.Forms.Button
    Friend WithEvents Impresa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonPDFlav As System.Windows.Forms.Button
    Friend WithEvents ButtonPDFazi As System.Windows.Forms.Button
    Friend WithEvents riepImpButton As System.Windows.Forms.Button
    Friend WithEvents buttonTXT As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents riepEsclButton As System.Windows.Forms.Button
    Friend WithEvents taglieButton As System.Windows.Forms.Button
End Class
