<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class imprese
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(imprese))
        Dim CodfiscDataGridViewTextBoxColumnCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim PivaDataGridViewTextBoxColumnCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.impreseList = New System.Windows.Forms.DataGridView()
        Me.ImpreseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New vestiario.dbDataSet()
        Me.impreseStatus = New System.Windows.Forms.StatusStrip()
        Me.impreseStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ImpreseTableAdapter = New vestiario.dbDataSetTableAdapters.impreseTableAdapter()
        Me.impreselistTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.impreseAdd = New System.Windows.Forms.Button()
        Me.impresePrint = New System.Windows.Forms.Button()
        Me.impreseSearch = New System.Windows.Forms.Button()
        Me.impreseEdit = New System.Windows.Forms.Button()
        Me.impreseDel = New System.Windows.Forms.Button()
        Me.CodimpresaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnagraficaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodfiscDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PivaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescrTipoimpresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.impreseList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpreseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.impreseStatus.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'impreseList
        '
        Me.impreseList.AllowUserToAddRows = False
        Me.impreseList.AllowUserToDeleteRows = False
        Me.impreseList.AllowUserToOrderColumns = True
        Me.impreseList.AllowUserToResizeRows = False
        Me.impreseList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.impreseList.AutoGenerateColumns = False
        Me.impreseList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.impreseList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.impreseList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodimpresaDataGridViewTextBoxColumn, Me.AnagraficaDataGridViewTextBoxColumn, Me.CodfiscDataGridViewTextBoxColumn, Me.PivaDataGridViewTextBoxColumn, Me.DescrTipoimpresa})
        Me.impreseList.DataSource = Me.ImpreseBindingSource
        Me.impreseList.Location = New System.Drawing.Point(0, 50)
        Me.impreseList.MultiSelect = False
        Me.impreseList.Name = "impreseList"
        Me.impreseList.ReadOnly = True
        Me.impreseList.RowHeadersVisible = False
        Me.impreseList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.impreseList.ShowEditingIcon = False
        Me.impreseList.Size = New System.Drawing.Size(792, 494)
        Me.impreseList.TabIndex = 0
        '
        'ImpreseBindingSource
        '
        Me.ImpreseBindingSource.DataMember = "imprese"
        Me.ImpreseBindingSource.DataSource = Me.DbDataSet
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'impreseStatus
        '
        Me.impreseStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.impreseStatusLabel})
        Me.impreseStatus.Location = New System.Drawing.Point(0, 544)
        Me.impreseStatus.Name = "impreseStatus"
        Me.impreseStatus.Size = New System.Drawing.Size(792, 22)
        Me.impreseStatus.TabIndex = 1
        Me.impreseStatus.Text = "StatusStrip1"
        '
        'impreseStatusLabel
        '
        Me.impreseStatusLabel.Name = "impreseStatusLabel"
        Me.impreseStatusLabel.Size = New System.Drawing.Size(0, 17)
        '
        'ImpreseTableAdapter
        '
        Me.ImpreseTableAdapter.ClearBeforeFill = True
        '
        'impreselistTimer
        '
        Me.impreselistTimer.Enabled = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.impreseAdd)
        Me.Panel1.Controls.Add(Me.impresePrint)
        Me.Panel1.Controls.Add(Me.impreseSearch)
        Me.Panel1.Controls.Add(Me.impreseEdit)
        Me.Panel1.Controls.Add(Me.impreseDel)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(792, 50)
        Me.Panel1.TabIndex = 14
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
        'impreseAdd
        '
        Me.impreseAdd.BackColor = System.Drawing.Color.Transparent
        Me.impreseAdd.FlatAppearance.BorderSize = 0
        Me.impreseAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.impreseAdd.Image = CType(resources.GetObject("impreseAdd.Image"), System.Drawing.Image)
        Me.impreseAdd.Location = New System.Drawing.Point(4, 6)
        Me.impreseAdd.Name = "impreseAdd"
        Me.impreseAdd.Size = New System.Drawing.Size(40, 40)
        Me.impreseAdd.TabIndex = 18
        Me.impreseAdd.UseVisualStyleBackColor = False
        '
        'impresePrint
        '
        Me.impresePrint.BackColor = System.Drawing.Color.Transparent
        Me.impresePrint.FlatAppearance.BorderSize = 0
        Me.impresePrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.impresePrint.Image = CType(resources.GetObject("impresePrint.Image"), System.Drawing.Image)
        Me.impresePrint.Location = New System.Drawing.Point(188, 6)
        Me.impresePrint.Name = "impresePrint"
        Me.impresePrint.Size = New System.Drawing.Size(40, 40)
        Me.impresePrint.TabIndex = 17
        Me.impresePrint.UseVisualStyleBackColor = False
        '
        'impreseSearch
        '
        Me.impreseSearch.BackColor = System.Drawing.Color.Transparent
        Me.impreseSearch.FlatAppearance.BorderSize = 0
        Me.impreseSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.impreseSearch.Image = CType(resources.GetObject("impreseSearch.Image"), System.Drawing.Image)
        Me.impreseSearch.Location = New System.Drawing.Point(142, 6)
        Me.impreseSearch.Name = "impreseSearch"
        Me.impreseSearch.Size = New System.Drawing.Size(40, 40)
        Me.impreseSearch.TabIndex = 16
        Me.impreseSearch.UseVisualStyleBackColor = False
        '
        'impreseEdit
        '
        Me.impreseEdit.BackColor = System.Drawing.Color.Transparent
        Me.impreseEdit.FlatAppearance.BorderSize = 0
        Me.impreseEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.impreseEdit.Image = CType(resources.GetObject("impreseEdit.Image"), System.Drawing.Image)
        Me.impreseEdit.Location = New System.Drawing.Point(96, 6)
        Me.impreseEdit.Name = "impreseEdit"
        Me.impreseEdit.Size = New System.Drawing.Size(40, 40)
        Me.impreseEdit.TabIndex = 15
        Me.impreseEdit.UseVisualStyleBackColor = False
        '
        'impreseDel
        '
        Me.impreseDel.BackColor = System.Drawing.Color.Transparent
        Me.impreseDel.FlatAppearance.BorderSize = 0
        Me.impreseDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.impreseDel.Image = CType(resources.GetObject("impreseDel.Image"), System.Drawing.Image)
        Me.impreseDel.Location = New System.Drawing.Point(50, 6)
        Me.impreseDel.Name = "impreseDel"
        Me.impreseDel.Size = New System.Drawing.Size(40, 40)
        Me.impreseDel.TabIndex = 14
        Me.impreseDel.UseVisualStyleBackColor = False
        '
        'CodimpresaDataGridViewTextBoxColumn
        '
        Me.CodimpresaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CodimpresaDataGridViewTextBoxColumn.DataPropertyName = "codimpresa"
        Me.CodimpresaDataGridViewTextBoxColumn.HeaderText = "Codice"
        Me.CodimpresaDataGridViewTextBoxColumn.Name = "CodimpresaDataGridViewTextBoxColumn"
        Me.CodimpresaDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodimpresaDataGridViewTextBoxColumn.Width = 65
        '
        'AnagraficaDataGridViewTextBoxColumn
        '
        Me.AnagraficaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AnagraficaDataGridViewTextBoxColumn.DataPropertyName = "anagrafica"
        Me.AnagraficaDataGridViewTextBoxColumn.HeaderText = "Anagrafica"
        Me.AnagraficaDataGridViewTextBoxColumn.Name = "AnagraficaDataGridViewTextBoxColumn"
        Me.AnagraficaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CodfiscDataGridViewTextBoxColumn
        '
        Me.CodfiscDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CodfiscDataGridViewTextBoxColumn.DataPropertyName = "codfisc"
        CodfiscDataGridViewTextBoxColumnCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CodfiscDataGridViewTextBoxColumn.DefaultCellStyle = CodfiscDataGridViewTextBoxColumnCellStyle
        Me.CodfiscDataGridViewTextBoxColumn.HeaderText = "Codice Fiscale"
        Me.CodfiscDataGridViewTextBoxColumn.MinimumWidth = 150
        Me.CodfiscDataGridViewTextBoxColumn.Name = "CodfiscDataGridViewTextBoxColumn"
        Me.CodfiscDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodfiscDataGridViewTextBoxColumn.Width = 150
        '
        'PivaDataGridViewTextBoxColumn
        '
        Me.PivaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PivaDataGridViewTextBoxColumn.DataPropertyName = "piva"
        PivaDataGridViewTextBoxColumnCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PivaDataGridViewTextBoxColumn.DefaultCellStyle = PivaDataGridViewTextBoxColumnCellStyle
        Me.PivaDataGridViewTextBoxColumn.HeaderText = "Partita IVA"
        Me.PivaDataGridViewTextBoxColumn.MinimumWidth = 110
        Me.PivaDataGridViewTextBoxColumn.Name = "PivaDataGridViewTextBoxColumn"
        Me.PivaDataGridViewTextBoxColumn.ReadOnly = True
        Me.PivaDataGridViewTextBoxColumn.Width = 110
        '
        'DescrTipoimpresa
        '
        Me.DescrTipoimpresa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DescrTipoimpresa.DataPropertyName = "DescrTipoimpresa"
        Me.DescrTipoimpresa.HeaderText = "Tipo"
        Me.DescrTipoimpresa.Name = "DescrTipoimpresa"
        Me.DescrTipoimpresa.ReadOnly = True
        Me.DescrTipoimpresa.Width = 53
        '
        'imprese
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.impreseStatus)
        Me.Controls.Add(Me.impreseList)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "imprese"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestione vestiario - Imprese"
        CType(Me.impreseList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpreseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ImpreseBindingSource.Sort = "anagrafica ASC"
        Me.impreseStatus.ResumeLayout(False)
        Me.impreseStatus.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents impreseList As System.Windows.Forms.DataGridView
    Friend WithEvents DbDataSet As vestiario.dbDataSet
    Friend WithEvents ImpreseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImpreseTableAdapter As vestiario.dbDataSetTableAdapters.impreseTableAdapter
    Friend WithEvents impreseStatus As System.Windows.Forms.StatusStrip
    Friend WithEvents impreseStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents impreselistTimer As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents impreseAdd As System.Windows.Forms.Button
    Friend WithEvents impresePrint As System.Windows.Forms.Button
    Friend WithEvents impreseSearch As System.Windows.Forms.Button
    Friend WithEvents impreseEdit As System.Windows.Forms.Button
    Friend WithEvents impreseDel As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CodimpresaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnagraficaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodfiscDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PivaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescrTipoimpresa As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
