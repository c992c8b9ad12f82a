<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class imprese_edit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(imprese_edit))
        Me.newimp_tipo = New System.Windows.Forms.ComboBox()
        Me.TipoimpresaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New vestiario.dbDataSet()
        Me.newimp_piva = New System.Windows.Forms.TextBox()
        Me.newimp_cfisc = New System.Windows.Forms.TextBox()
        Me.newimp_prv = New System.Windows.Forms.TextBox()
        Me.newimp_cit = New System.Windows.Forms.TextBox()
        Me.newimp_cap = New System.Windows.Forms.TextBox()
        Me.newimp_ind = New System.Windows.Forms.TextBox()
        Me.newimp_anagr = New System.Windows.Forms.TextBox()
        Me.newimp_cod = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.newimp_status = New System.Windows.Forms.ComboBox()
        Me.StatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.buttonLocked = New System.Windows.Forms.Button()
        Me.showOrders = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.buttonDel = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.buttonSave = New System.Windows.Forms.Button()
        Me.TipoimpresaTableAdapter = New vestiario.dbDataSetTableAdapters.tipoimpresaTableAdapter()
        Me.StatusTableAdapter = New vestiario.dbDataSetTableAdapters.statusTableAdapter()
        CType(Me.TipoimpresaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'newimp_tipo
        '
        Me.newimp_tipo.DataSource = Me.TipoimpresaBindingSource
        Me.newimp_tipo.DisplayMember = "descrizione"
        Me.newimp_tipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.newimp_tipo.FormattingEnabled = True
        Me.newimp_tipo.Location = New System.Drawing.Point(97, 293)
        Me.newimp_tipo.Name = "newimp_tipo"
        Me.newimp_tipo.Size = New System.Drawing.Size(121, 21)
        Me.newimp_tipo.TabIndex = 29
        Me.newimp_tipo.ValueMember = "idtipoimp"
        '
        'TipoimpresaBindingSource
        '
        Me.TipoimpresaBindingSource.DataMember = "tipoimpresa"
        Me.TipoimpresaBindingSource.DataSource = Me.DbDataSet
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'newimp_piva
        '
        Me.newimp_piva.Location = New System.Drawing.Point(97, 265)
        Me.newimp_piva.MaxLength = 11
        Me.newimp_piva.Name = "newimp_piva"
        Me.newimp_piva.Size = New System.Drawing.Size(142, 20)
        Me.newimp_piva.TabIndex = 28
        '
        'newimp_cfisc
        '
        Me.newimp_cfisc.Location = New System.Drawing.Point(97, 237)
        Me.newimp_cfisc.MaxLength = 16
        Me.newimp_cfisc.Name = "newimp_cfisc"
        Me.newimp_cfisc.Size = New System.Drawing.Size(182, 20)
        Me.newimp_cfisc.TabIndex = 27
        '
        'newimp_prv
        '
        Me.newimp_prv.Location = New System.Drawing.Point(97, 209)
        Me.newimp_prv.MaxLength = 2
        Me.newimp_prv.Name = "newimp_prv"
        Me.newimp_prv.Size = New System.Drawing.Size(28, 20)
        Me.newimp_prv.TabIndex = 26
        '
        'newimp_cit
        '
        Me.newimp_cit.Location = New System.Drawing.Point(97, 181)
        Me.newimp_cit.MaxLength = 34
        Me.newimp_cit.Name = "newimp_cit"
        Me.newimp_cit.Size = New System.Drawing.Size(287, 20)
        Me.newimp_cit.TabIndex = 25
        '
        'newimp_cap
        '
        Me.newimp_cap.Location = New System.Drawing.Point(97, 153)
        Me.newimp_cap.MaxLength = 5
        Me.newimp_cap.Name = "newimp_cap"
        Me.newimp_cap.Size = New System.Drawing.Size(70, 20)
        Me.newimp_cap.TabIndex = 24
        '
        'newimp_ind
        '
        Me.newimp_ind.Location = New System.Drawing.Point(97, 125)
        Me.newimp_ind.MaxLength = 40
        Me.newimp_ind.Name = "newimp_ind"
        Me.newimp_ind.Size = New System.Drawing.Size(395, 20)
        Me.newimp_ind.TabIndex = 23
        '
        'newimp_anagr
        '
        Me.newimp_anagr.Location = New System.Drawing.Point(97, 97)
        Me.newimp_anagr.MaxLength = 40
        Me.newimp_anagr.Name = "newimp_anagr"
        Me.newimp_anagr.Size = New System.Drawing.Size(395, 20)
        Me.newimp_anagr.TabIndex = 22
        '
        'newimp_cod
        '
        Me.newimp_cod.Location = New System.Drawing.Point(97, 69)
        Me.newimp_cod.MaxLength = 5
        Me.newimp_cod.Name = "newimp_cod"
        Me.newimp_cod.Size = New System.Drawing.Size(70, 20)
        Me.newimp_cod.TabIndex = 21
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(17, 296)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 13)
        Me.Label9.TabIndex = 38
        Me.Label9.Text = "Tipo"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 268)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "Partita IVA"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(17, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "C. Fiscale"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 212)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Provincia"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(17, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Città"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 13)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "C.A.P."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Indirizzo"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Anagrafica"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Codice"
        '
        'newimp_status
        '
        Me.newimp_status.DataSource = Me.StatusBindingSource
        Me.newimp_status.DisplayMember = "descrizione"
        Me.newimp_status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.newimp_status.FormattingEnabled = True
        Me.newimp_status.Location = New System.Drawing.Point(97, 322)
        Me.newimp_status.Name = "newimp_status"
        Me.newimp_status.Size = New System.Drawing.Size(287, 21)
        Me.newimp_status.TabIndex = 43
        Me.newimp_status.ValueMember = "idsospensione"
        '
        'StatusBindingSource
        '
        Me.StatusBindingSource.DataMember = "status"
        Me.StatusBindingSource.DataSource = Me.DbDataSet
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(17, 324)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 13)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "Status"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.buttonLocked)
        Me.Panel1.Controls.Add(Me.showOrders)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.buttonDel)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.buttonSave)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(513, 50)
        Me.Panel1.TabIndex = 45
        '
        'buttonLocked
        '
        Me.buttonLocked.BackColor = System.Drawing.Color.Transparent
        Me.buttonLocked.FlatAppearance.BorderSize = 0
        Me.buttonLocked.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonLocked.Image = CType(resources.GetObject("buttonLocked.Image"), System.Drawing.Image)
        Me.buttonLocked.Location = New System.Drawing.Point(462, 5)
        Me.buttonLocked.Name = "buttonLocked"
        Me.buttonLocked.Size = New System.Drawing.Size(40, 40)
        Me.buttonLocked.TabIndex = 21
        Me.buttonLocked.UseVisualStyleBackColor = False
        '
        'showOrders
        '
        Me.showOrders.BackColor = System.Drawing.Color.Transparent
        Me.showOrders.FlatAppearance.BorderSize = 0
        Me.showOrders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.showOrders.Image = CType(resources.GetObject("showOrders.Image"), System.Drawing.Image)
        Me.showOrders.Location = New System.Drawing.Point(143, 5)
        Me.showOrders.Name = "showOrders"
        Me.showOrders.Size = New System.Drawing.Size(40, 40)
        Me.showOrders.TabIndex = 20
        Me.showOrders.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(97, 5)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 40)
        Me.Button4.TabIndex = 19
        Me.Button4.UseVisualStyleBackColor = False
        '
        'buttonDel
        '
        Me.buttonDel.BackColor = System.Drawing.Color.Transparent
        Me.buttonDel.Enabled = False
        Me.buttonDel.FlatAppearance.BorderSize = 0
        Me.buttonDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonDel.Image = CType(resources.GetObject("buttonDel.Image"), System.Drawing.Image)
        Me.buttonDel.Location = New System.Drawing.Point(52, 5)
        Me.buttonDel.Name = "buttonDel"
        Me.buttonDel.Size = New System.Drawing.Size(40, 40)
        Me.buttonDel.TabIndex = 18
        Me.buttonDel.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(189, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 40)
        Me.Button2.TabIndex = 17
        Me.Button2.UseVisualStyleBackColor = False
        '
        'buttonSave
        '
        Me.buttonSave.BackColor = System.Drawing.Color.Transparent
        Me.buttonSave.Enabled = False
        Me.buttonSave.FlatAppearance.BorderSize = 0
        Me.buttonSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonSave.Image = CType(resources.GetObject("buttonSave.Image"), System.Drawing.Image)
        Me.buttonSave.Location = New System.Drawing.Point(6, 5)
        Me.buttonSave.Name = "buttonSave"
        Me.buttonSave.Size = New System.Drawing.Size(40, 40)
        Me.buttonSave.TabIndex = 16
        Me.buttonSave.TabStop = False
        Me.buttonSave.UseVisualStyleBackColor = False
        '
        'TipoimpresaTableAdapter
        '
        Me.TipoimpresaTableAdapter.ClearBeforeFill = True
        '
        'StatusTableAdapter
        '
        Me.StatusTableAdapter.ClearBeforeFill = True
        '
        'imprese_edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 363)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.newimp_status)
        Me.Controls.Add(Me.newimp_tipo)
        Me.Controls.Add(Me.newimp_piva)
        Me.Controls.Add(Me.newimp_cfisc)
        Me.Controls.Add(Me.newimp_prv)
        Me.Controls.Add(Me.newimp_cit)
        Me.Controls.Add(Me.newimp_cap)
        Me.Controls.Add(Me.newimp_ind)
        Me.Controls.Add(Me.newimp_anagr)
        Me.Controls.Add(Me.newimp_cod)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "imprese_edit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Modifica impresa"
        CType(Me.TipoimpresaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents newimp_tipo As System.Windows.Forms.ComboBox
    Friend WithEvents newimp_piva As System.Windows.Forms.TextBox
    Friend WithEvents newimp_cfisc As System.Windows.Forms.TextBox
    Friend WithEvents newimp_prv As System.Windows.Forms.TextBox
    Friend WithEvents newimp_cit As System.Windows.Forms.TextBox
    Friend WithEvents newimp_cap As System.Windows.Forms.TextBox
    Friend WithEvents newimp_ind As System.Windows.Forms.TextBox
    Friend WithEvents newimp_anagr As System.Windows.Forms.TextBox
    Friend WithEvents newimp_cod As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents newimp_status As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DbDataSet As vestiario.dbDataSet
    Friend WithEvents TipoimpresaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TipoimpresaTableAdapter As vestiario.dbDataSetTableAdapters.tipoimpresaTableAdapter
    Friend WithEvents StatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusTableAdapter As vestiario.dbDataSetTableAdapters.statusTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents buttonSave As System.Windows.Forms.Button
    Friend WithEvents buttonDel As System.Windows.Forms.Button
    Friend WithEvents showOrders As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents buttonLocked As System.Windows.Forms.Button
End Class
