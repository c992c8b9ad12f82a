<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class imprese_ordini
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(imprese_ordini))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.impOrdiniList = New System.Windows.Forms.DataGridView
        Me.anagrafica = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Codice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Articolo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Qta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Anno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stagione = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nordine = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel1.SuspendLayout()
        CType(Me.impOrdiniList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(723, 50)
        Me.Panel1.TabIndex = 46
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(49, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 40)
        Me.Button1.TabIndex = 18
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(3, 7)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 40)
        Me.Button2.TabIndex = 17
        Me.Button2.UseVisualStyleBackColor = False
        '
        'impOrdiniList
        '
        Me.impOrdiniList.AllowUserToAddRows = False
        Me.impOrdiniList.AllowUserToDeleteRows = False
        Me.impOrdiniList.AllowUserToOrderColumns = True
        Me.impOrdiniList.AllowUserToResizeRows = False
        Me.impOrdiniList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.impOrdiniList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.impOrdiniList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.impOrdiniList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.anagrafica, Me.Codice, Me.Articolo, Me.Qta, Me.Anno, Me.Stagione, Me.Nordine})
        Me.impOrdiniList.Location = New System.Drawing.Point(0, 50)
        Me.impOrdiniList.Name = "impOrdiniList"
        Me.impOrdiniList.ReadOnly = True
        Me.impOrdiniList.RowHeadersVisible = False
        Me.impOrdiniList.Size = New System.Drawing.Size(723, 361)
        Me.impOrdiniList.TabIndex = 47
        '
        'anagrafica
        '
        Me.anagrafica.DataPropertyName = "anagrafica"
        Me.anagrafica.HeaderText = "anagrafica"
        Me.anagrafica.Name = "anagrafica"
        Me.anagrafica.ReadOnly = True
        Me.anagrafica.Visible = False
        '
        'Codice
        '
        Me.Codice.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Codice.DataPropertyName = "codarticolo"
        Me.Codice.HeaderText = "Codice"
        Me.Codice.Name = "Codice"
        Me.Codice.ReadOnly = True
        Me.Codice.Width = 65
        '
        'Articolo
        '
        Me.Articolo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Articolo.DataPropertyName = "descrizione"
        Me.Articolo.HeaderText = "Articolo"
        Me.Articolo.Name = "Articolo"
        Me.Articolo.ReadOnly = True
        '
        'Qta
        '
        Me.Qta.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Qta.DataPropertyName = "totale"
        Me.Qta.HeaderText = "Qta"
        Me.Qta.Name = "Qta"
        Me.Qta.ReadOnly = True
        Me.Qta.Width = 49
        '
        'Anno
        '
        Me.Anno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Anno.DataPropertyName = "anno"
        Me.Anno.HeaderText = "Anno"
        Me.Anno.Name = "Anno"
        Me.Anno.ReadOnly = True
        Me.Anno.Width = 57
        '
        'Stagione
        '
        Me.Stagione.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Stagione.DataPropertyName = "stagione"
        Me.Stagione.HeaderText = "Stagione"
        Me.Stagione.Name = "Stagione"
        Me.Stagione.ReadOnly = True
        Me.Stagione.Width = 74
        '
        'Nordine
        '
        Me.Nordine.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Nordine.DataPropertyName = "ordn"
        Me.Nordine.HeaderText = "N. ordine"
        Me.Nordine.Name = "Nordine"
        Me.Nordine.ReadOnly = True
        Me.Nordine.Width = 75
        '
        'imprese_ordini
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(722, 411)
        Me.Controls.Add(Me.impOrdiniList)
        Me.Controls.Add(Me.Panel1)
        Me.MinimizeBox = False
        Me.Name = "imprese_ordini"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Articoli consegnati all'impresa"
        Me.Panel1.ResumeLayout(False)
        CType(Me.impOrdiniList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents impOrdiniList As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents anagrafica As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Codice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Articolo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Anno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stagione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nordine As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
