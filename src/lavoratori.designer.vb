<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class lavoratori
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(lavoratori))
        Me.lavoratorilistTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lavoratoriStatus = New System.Windows.Forms.StatusStrip()
        Me.lavoratoriStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lavoratoriList = New System.Windows.Forms.DataGridView()
        Me.CodlavoratoreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnagraficaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataassunzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lavoro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.anagrimp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LavoratoriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New vestiario.dbDataSet()
        Me.LavoratoriTableAdapter = New vestiario.dbDataSetTableAdapters.lavoratoriTableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lavoratoriAdd = New System.Windows.Forms.Button()
        Me.lavoratoriPrint = New System.Windows.Forms.Button()
        Me.lavoratoriSearch = New System.Windows.Forms.Button()
        Me.lavoratoriEdit = New System.Windows.Forms.Button()
        Me.lavoratoriDel = New System.Windows.Forms.Button()
        Me.lavoratoriStatus.SuspendLayout()
        CType(Me.lavoratoriList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LavoratoriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lavoratorilistTimer
        '
        Me.lavoratorilistTimer.Enabled = True
        '
        'lavoratoriStatus
        '
        Me.lavoratoriStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lavoratoriStatusLabel})
        Me.lavoratoriStatus.Location = New System.Drawing.Point(0, 544)
        Me.lavoratoriStatus.Name = "lavoratoriStatus"
        Me.lavoratoriStatus.Size = New System.Drawing.Size(792, 22)
        Me.lavoratoriStatus.TabIndex = 16
        Me.lavoratoriStatus.Text = "StatusStrip1"
        '
        'lavoratoriStatusLabel
        '
        Me.lavoratoriStatusLabel.Name = "lavoratoriStatusLabel"
        Me.lavoratoriStatusLabel.Size = New System.Drawing.Size(0, 17)
        '
        'lavoratoriList
        '
        Me.lavoratoriList.AllowUserToAddRows = False
        Me.lavoratoriList.AllowUserToDeleteRows = False
        Me.lavoratoriList.AllowUserToOrderColumns = True
        Me.lavoratoriList.AllowUserToResizeRows = False
        Me.lavoratoriList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lavoratoriList.AutoGenerateColumns = False
        Me.lavoratoriList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lavoratoriList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lavoratoriList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodlavoratoreDataGridViewTextBoxColumn, Me.AnagraficaDataGridViewTextBoxColumn, Me.DataassunzDataGridViewTextBoxColumn, Me.lavoro, Me.anagrimp})
        Me.lavoratoriList.DataSource = Me.LavoratoriBindingSource
        Me.lavoratoriList.Location = New System.Drawing.Point(0, 50)
        Me.lavoratoriList.MultiSelect = False
        Me.lavoratoriList.Name = "lavoratoriList"
        Me.lavoratoriList.ReadOnly = True
        Me.lavoratoriList.RowHeadersVisible = False
        Me.lavoratoriList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lavoratoriList.ShowEditingIcon = False
        Me.lavoratoriList.Size = New System.Drawing.Size(792, 494)
        Me.lavoratoriList.TabIndex = 18
        '
        'CodlavoratoreDataGridViewTextBoxColumn
        '
        Me.CodlavoratoreDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CodlavoratoreDataGridViewTextBoxColumn.DataPropertyName = "codlavoratore"
        Me.CodlavoratoreDataGridViewTextBoxColumn.HeaderText = "Codice"
        Me.CodlavoratoreDataGridViewTextBoxColumn.Name = "CodlavoratoreDataGridViewTextBoxColumn"
        Me.CodlavoratoreDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodlavoratoreDataGridViewTextBoxColumn.Width = 65
        '
        'AnagraficaDataGridViewTextBoxColumn
        '
        Me.AnagraficaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.AnagraficaDataGridViewTextBoxColumn.DataPropertyName = "anagrafica"
        Me.AnagraficaDataGridViewTextBoxColumn.HeaderText = "Anagrafica"
        Me.AnagraficaDataGridViewTextBoxColumn.Name = "AnagraficaDataGridViewTextBoxColumn"
        Me.AnagraficaDataGridViewTextBoxColumn.ReadOnly = True
        Me.AnagraficaDataGridViewTextBoxColumn.Width = 83
        '
        'DataassunzDataGridViewTextBoxColumn
        '
        Me.DataassunzDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataassunzDataGridViewTextBoxColumn.DataPropertyName = "dataassunz"
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataassunzDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataassunzDataGridViewTextBoxColumn.HeaderText = "Data assunz."
        Me.DataassunzDataGridViewTextBoxColumn.Name = "DataassunzDataGridViewTextBoxColumn"
        Me.DataassunzDataGridViewTextBoxColumn.ReadOnly = True
        Me.DataassunzDataGridViewTextBoxColumn.Width = 94
        '
        'lavoro
        '
        Me.lavoro.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.lavoro.DataPropertyName = "lavoro"
        Me.lavoro.HeaderText = "Abbigliamento"
        Me.lavoro.Name = "lavoro"
        Me.lavoro.ReadOnly = True
        Me.lavoro.Width = 98
        '
        'anagrimp
        '
        Me.anagrimp.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.anagrimp.DataPropertyName = "anagrimp"
        Me.anagrimp.HeaderText = "Impresa"
        Me.anagrimp.Name = "anagrimp"
        Me.anagrimp.ReadOnly = True
        '
        'LavoratoriBindingSource
        '
        Me.LavoratoriBindingSource.DataMember = "lavoratori"
        Me.LavoratoriBindingSource.DataSource = Me.DbDataSet
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LavoratoriTableAdapter
        '
        Me.LavoratoriTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.lavoratoriAdd)
        Me.Panel1.Controls.Add(Me.lavoratoriPrint)
        Me.Panel1.Controls.Add(Me.lavoratoriSearch)
        Me.Panel1.Controls.Add(Me.lavoratoriEdit)
        Me.Panel1.Controls.Add(Me.lavoratoriDel)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(792, 50)
        Me.Panel1.TabIndex = 17
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(234, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 40)
        Me.Button2.TabIndex = 19
        Me.Button2.UseVisualStyleBackColor = False
        '
        'lavoratoriAdd
        '
        Me.lavoratoriAdd.BackColor = System.Drawing.Color.Transparent
        Me.lavoratoriAdd.FlatAppearance.BorderSize = 0
        Me.lavoratoriAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lavoratoriAdd.Image = CType(resources.GetObject("lavoratoriAdd.Image"), System.Drawing.Image)
        Me.lavoratoriAdd.Location = New System.Drawing.Point(4, 6)
        Me.lavoratoriAdd.Name = "lavoratoriAdd"
        Me.lavoratoriAdd.Size = New System.Drawing.Size(40, 40)
        Me.lavoratoriAdd.TabIndex = 18
        Me.lavoratoriAdd.UseVisualStyleBackColor = False
        '
        'lavoratoriPrint
        '
        Me.lavoratoriPrint.BackColor = System.Drawing.Color.Transparent
        Me.lavoratoriPrint.FlatAppearance.BorderSize = 0
        Me.lavoratoriPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lavoratoriPrint.Image = CType(resources.GetObject("lavoratoriPrint.Image"), System.Drawing.Image)
        Me.lavoratoriPrint.Location = New System.Drawing.Point(188, 6)
        Me.lavoratoriPrint.Name = "lavoratoriPrint"
        Me.lavoratoriPrint.Size = New System.Drawing.Size(40, 40)
        Me.lavoratoriPrint.TabIndex = 17
        Me.lavoratoriPrint.UseVisualStyleBackColor = False
        '
        'lavoratoriSearch
        '
        Me.lavoratoriSearch.BackColor = System.Drawing.Color.Transparent
        Me.lavoratoriSearch.FlatAppearance.BorderSize = 0
        Me.lavoratoriSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lavoratoriSearch.Image = CType(resources.GetObject("lavoratoriSearch.Image"), System.Drawing.Image)
        Me.lavoratoriSearch.Location = New System.Drawing.Point(142, 6)
        Me.lavoratoriSearch.Name = "lavoratoriSearch"
        Me.lavoratoriSearch.Size = New System.Drawing.Size(40, 40)
        Me.lavoratoriSearch.TabIndex = 16
        Me.lavoratoriSearch.UseVisualStyleBackColor = False
        '
        'lavoratoriEdit
        '
        Me.lavoratoriEdit.BackColor = System.Drawing.Color.Transparent
        Me.lavoratoriEdit.FlatAppearance.BorderSize = 0
        Me.lavoratoriEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lavoratoriEdit.Image = CType(resources.GetObject("lavoratoriEdit.Image"), System.Drawing.Image)
        Me.lavoratoriEdit.Location = New System.Drawing.Point(96, 6)
        Me.lavoratoriEdit.Name = "lavoratoriEdit"
        Me.lavoratoriEdit.Size = New System.Drawing.Size(40, 40)
        Me.lavoratoriEdit.TabIndex = 15
        Me.lavoratoriEdit.UseVisualStyleBackColor = False
        '
        'lavoratoriDel
        '
        Me.lavoratoriDel.BackColor = System.Drawing.Color.Transparent
        Me.lavoratoriDel.FlatAppearance.BorderSize = 0
        Me.lavoratoriDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lavoratoriDel.Image = CType(resources.GetObject("lavoratoriDel.Image"), System.Drawing.Image)
        Me.lavoratoriDel.Location = New System.Drawing.Point(50, 6)
        Me.lavoratoriDel.Name = "lavoratoriDel"
        Me.lavoratoriDel.Size = New System.Drawing.Size(40, 40)
        Me.lavoratoriDel.TabIndex = 14
        Me.lavoratoriDel.UseVisualStyleBackColor = False
        '
        'lavoratori
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.lavoratoriList)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lavoratoriStatus)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "lavoratori"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestione vestiario - Lavoratori"
        Me.lavoratoriStatus.ResumeLayout(False)
        Me.lavoratoriStatus.PerformLayout()
        CType(Me.lavoratoriList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LavoratoriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lavoratoriAdd As System.Windows.Forms.Button
    Friend WithEvents lavoratoriPrint As System.Windows.Forms.Button
    Friend WithEvents lavoratoriSearch As System.Windows.Forms.Button
    Friend WithEvents lavoratoriEdit As System.Windows.Forms.Button
    Friend WithEvents lavoratoriDel As System.Windows.Forms.Button
    Friend WithEvents lavoratorilistTimer As System.Windows.Forms.Timer
    Friend WithEvents lavoratoriStatus As System.Windows.Forms.StatusStrip
    Friend WithEvents lavoratoriList As System.Windows.Forms.DataGridView
    Friend WithEvents DbDataSet As vestiario.dbDataSet
    Friend WithEvents LavoratoriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LavoratoriTableAdapter As vestiario.dbDataSetTableAdapters.lavoratoriTableAdapter
    Friend WithEvents lavoratoriStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CodlavoratoreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnagraficaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataassunzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lavoro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents anagrimp As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
