<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ordini_lavescl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ordini_lavescl))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.lavesclListPrint = New System.Windows.Forms.DataGridView
        Me.codlavoratore = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.anagrafica = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.annullato = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.idsposizione = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.oreabb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.snabb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel1.SuspendLayout()
        CType(Me.lavesclListPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Location = New System.Drawing.Point(-1, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(606, 50)
        Me.Panel1.TabIndex = 20
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(3, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 40)
        Me.Button1.TabIndex = 20
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(49, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 40)
        Me.Button2.TabIndex = 19
        Me.Button2.UseVisualStyleBackColor = False
        '
        'lavesclListPrint
        '
        Me.lavesclListPrint.AllowUserToAddRows = False
        Me.lavesclListPrint.AllowUserToDeleteRows = False
        Me.lavesclListPrint.AllowUserToOrderColumns = True
        Me.lavesclListPrint.AllowUserToResizeRows = False
        Me.lavesclListPrint.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lavesclListPrint.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lavesclListPrint.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lavesclListPrint.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codlavoratore, Me.anagrafica, Me.annullato, Me.idsposizione, Me.oreabb, Me.snabb})
        Me.lavesclListPrint.Location = New System.Drawing.Point(-1, 50)
        Me.lavesclListPrint.Name = "lavesclListPrint"
        Me.lavesclListPrint.ReadOnly = True
        Me.lavesclListPrint.RowHeadersVisible = False
        Me.lavesclListPrint.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lavesclListPrint.Size = New System.Drawing.Size(606, 418)
        Me.lavesclListPrint.TabIndex = 19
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
        'annullato
        '
        Me.annullato.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.annullato.DataPropertyName = "annullato"
        Me.annullato.HeaderText = "Annullato"
        Me.annullato.Name = "annullato"
        Me.annullato.ReadOnly = True
        Me.annullato.Width = 76
        '
        'idsposizione
        '
        Me.idsposizione.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.idsposizione.DataPropertyName = "idposizione"
        Me.idsposizione.HeaderText = "Posizione"
        Me.idsposizione.Name = "idsposizione"
        Me.idsposizione.ReadOnly = True
        Me.idsposizione.Width = 77
        '
        'oreabb
        '
        Me.oreabb.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.oreabb.DataPropertyName = "oreabb"
        Me.oreabb.HeaderText = "Ore"
        Me.oreabb.Name = "oreabb"
        Me.oreabb.ReadOnly = True
        Me.oreabb.Width = 49
        '
        'snabb
        '
        Me.snabb.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.snabb.DataPropertyName = "snabb"
        Me.snabb.HeaderText = "S/N Abb"
        Me.snabb.Name = "snabb"
        Me.snabb.ReadOnly = True
        Me.snabb.Width = 74
        '
        'ordini_lavescl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 468)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lavesclListPrint)
        Me.MinimizeBox = False
        Me.Name = "ordini_lavescl"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Elenco lavoratori esclusi dall'ordine"
        Me.Panel1.ResumeLayout(False)
        CType(Me.lavesclListPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lavesclListPrint As System.Windows.Forms.DataGridView
    Friend WithEvents codlavoratore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents anagrafica As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents annullato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idsposizione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents oreabb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents snabb As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
