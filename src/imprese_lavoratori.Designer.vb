<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class imprese_lavoratori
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(imprese_lavoratori))
        Me.lavoratoriList = New System.Windows.Forms.DataGridView()
        Me.codlavoratore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.anagrafica = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dataassunz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.posizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mansione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.impreseEdit = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.lavoratoriList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lavoratoriList
        '
        Me.lavoratoriList.AllowUserToAddRows = False
        Me.lavoratoriList.AllowUserToDeleteRows = False
        Me.lavoratoriList.AllowUserToResizeRows = False
        Me.lavoratoriList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lavoratoriList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lavoratoriList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lavoratoriList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codlavoratore, Me.anagrafica, Me.dataassunz, Me.posizione, Me.mansione})
        Me.lavoratoriList.Location = New System.Drawing.Point(0, 50)
        Me.lavoratoriList.Margin = New System.Windows.Forms.Padding(0)
        Me.lavoratoriList.Name = "lavoratoriList"
        Me.lavoratoriList.ReadOnly = True
        Me.lavoratoriList.RowHeadersVisible = False
        Me.lavoratoriList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lavoratoriList.Size = New System.Drawing.Size(669, 300)
        Me.lavoratoriList.TabIndex = 42
        '
        'codlavoratore
        '
        Me.codlavoratore.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.codlavoratore.DataPropertyName = "codlavoratore"
        Me.codlavoratore.HeaderText = "Codice"
        Me.codlavoratore.Name = "codlavoratore"
        Me.codlavoratore.ReadOnly = True
        Me.codlavoratore.Width = 65
        '
        'anagrafica
        '
        Me.anagrafica.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.anagrafica.DataPropertyName = "anagrafica"
        Me.anagrafica.HeaderText = "Anagrafica"
        Me.anagrafica.Name = "anagrafica"
        Me.anagrafica.ReadOnly = True
        '
        'dataassunz
        '
        Me.dataassunz.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dataassunz.DataPropertyName = "dataassunz"
        Me.dataassunz.HeaderText = "Data ass."
        Me.dataassunz.Name = "dataassunz"
        Me.dataassunz.ReadOnly = True
        Me.dataassunz.Width = 77
        '
        'posizione
        '
        Me.posizione.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.posizione.DataPropertyName = "posizione"
        Me.posizione.HeaderText = "Posizione"
        Me.posizione.Name = "posizione"
        Me.posizione.ReadOnly = True
        Me.posizione.Width = 77
        '
        'mansione
        '
        Me.mansione.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.mansione.DataPropertyName = "mansione"
        Me.mansione.HeaderText = "Mansione"
        Me.mansione.Name = "mansione"
        Me.mansione.ReadOnly = True
        Me.mansione.Width = 78
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.impreseEdit)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(669, 50)
        Me.Panel1.TabIndex = 43
        '
        'impreseEdit
        '
        Me.impreseEdit.BackColor = System.Drawing.Color.Transparent
        Me.impreseEdit.FlatAppearance.BorderSize = 0
        Me.impreseEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.impreseEdit.Image = CType(resources.GetObject("impreseEdit.Image"), System.Drawing.Image)
        Me.impreseEdit.Location = New System.Drawing.Point(5, 5)
        Me.impreseEdit.Name = "impreseEdit"
        Me.impreseEdit.Size = New System.Drawing.Size(40, 40)
        Me.impreseEdit.TabIndex = 17
        Me.impreseEdit.UseVisualStyleBackColor = False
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
        Me.Button2.TabIndex = 16
        Me.Button2.UseVisualStyleBackColor = False
        '
        'imprese_lavoratori
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(667, 350)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lavoratoriList)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "imprese_lavoratori"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.lavoratoriList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lavoratoriList As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents codlavoratore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents anagrafica As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dataassunz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents posizione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mansione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents impreseEdit As System.Windows.Forms.Button
End Class
