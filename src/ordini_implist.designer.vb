<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ordini_implist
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ordini_implist))
        Me.impreseListPrint = New System.Windows.Forms.DataGridView
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.anagrafica = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dipendenti = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.impreseListPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'impreseListPrint
        '
        Me.impreseListPrint.AllowUserToAddRows = False
        Me.impreseListPrint.AllowUserToDeleteRows = False
        Me.impreseListPrint.AllowUserToOrderColumns = True
        Me.impreseListPrint.AllowUserToResizeRows = False
        Me.impreseListPrint.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.impreseListPrint.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.impreseListPrint.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.impreseListPrint.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.anagrafica, Me.dipendenti})
        Me.impreseListPrint.Location = New System.Drawing.Point(0, 50)
        Me.impreseListPrint.Name = "impreseListPrint"
        Me.impreseListPrint.ReadOnly = True
        Me.impreseListPrint.RowHeadersVisible = False
        Me.impreseListPrint.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.impreseListPrint.Size = New System.Drawing.Size(606, 418)
        Me.impreseListPrint.TabIndex = 0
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
        Me.Panel1.Size = New System.Drawing.Size(606, 50)
        Me.Panel1.TabIndex = 18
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
        'anagrafica
        '
        Me.anagrafica.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.anagrafica.DataPropertyName = "anagrafica"
        Me.anagrafica.HeaderText = "Ragione sociale"
        Me.anagrafica.Name = "anagrafica"
        Me.anagrafica.ReadOnly = True
        '
        'dipendenti
        '
        Me.dipendenti.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dipendenti.DataPropertyName = "ndip"
        Me.dipendenti.HeaderText = "Dipendenti"
        Me.dipendenti.Name = "dipendenti"
        Me.dipendenti.ReadOnly = True
        Me.dipendenti.Width = 83
        '
        'ordini_implist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 468)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.impreseListPrint)
        Me.MinimizeBox = False
        Me.Name = "ordini_implist"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Elenco imprese presenti nell'ordine"
        CType(Me.impreseListPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents impreseListPrint As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents anagrafica As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dipendenti As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
