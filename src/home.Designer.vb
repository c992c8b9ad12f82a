<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class home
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(home))
        Me.MenuHome = New System.Windows.Forms.MenuStrip()
        Me.ImpostazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImpostazioniGeneraliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AggiornaBaseDatiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuidaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.buttonOrdini = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuHome.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuHome
        '
        Me.MenuHome.BackColor = System.Drawing.SystemColors.Control
        Me.MenuHome.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImpostazioniToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuHome.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuHome.Location = New System.Drawing.Point(0, 0)
        Me.MenuHome.Name = "MenuHome"
        Me.MenuHome.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuHome.Size = New System.Drawing.Size(744, 23)
        Me.MenuHome.TabIndex = 0
        '
        'ImpostazioniToolStripMenuItem
        '
        Me.ImpostazioniToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImpostazioniGeneraliToolStripMenuItem, Me.AggiornaBaseDatiToolStripMenuItem, Me.EsciToolStripMenuItem})
        Me.ImpostazioniToolStripMenuItem.Name = "ImpostazioniToolStripMenuItem"
        Me.ImpostazioniToolStripMenuItem.Size = New System.Drawing.Size(79, 17)
        Me.ImpostazioniToolStripMenuItem.Text = "Impostazioni"
        '
        'ImpostazioniGeneraliToolStripMenuItem
        '
        Me.ImpostazioniGeneraliToolStripMenuItem.Name = "ImpostazioniGeneraliToolStripMenuItem"
        Me.ImpostazioniGeneraliToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ImpostazioniGeneraliToolStripMenuItem.Text = "Impostazioni generali..."
        '
        'AggiornaBaseDatiToolStripMenuItem
        '
        Me.AggiornaBaseDatiToolStripMenuItem.Name = "AggiornaBaseDatiToolStripMenuItem"
        Me.AggiornaBaseDatiToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AggiornaBaseDatiToolStripMenuItem.Text = "Aggiorna base dati"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GuidaToolStripMenuItem, Me.InformazioniToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(40, 17)
        Me.ToolStripMenuItem1.Text = "Help"
        '
        'GuidaToolStripMenuItem
        '
        Me.GuidaToolStripMenuItem.Name = "GuidaToolStripMenuItem"
        Me.GuidaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.GuidaToolStripMenuItem.Text = "Guida"
        '
        'InformazioniToolStripMenuItem
        '
        Me.InformazioniToolStripMenuItem.Name = "InformazioniToolStripMenuItem"
        Me.InformazioniToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.InformazioniToolStripMenuItem.Text = "Informazioni"
        '
        'buttonOrdini
        '
        Me.buttonOrdini.BackColor = System.Drawing.Color.Transparent
        Me.buttonOrdini.BackgroundImage = CType(resources.GetObject("buttonOrdini.BackgroundImage"), System.Drawing.Image)
        Me.buttonOrdini.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.buttonOrdini.Location = New System.Drawing.Point(177, 186)
        Me.buttonOrdini.Name = "buttonOrdini"
        Me.buttonOrdini.Size = New System.Drawing.Size(50, 50)
        Me.buttonOrdini.TabIndex = 7
        Me.buttonOrdini.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Location = New System.Drawing.Point(177, 266)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 50)
        Me.Button1.TabIndex = 8
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.Location = New System.Drawing.Point(177, 347)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 50)
        Me.Button2.TabIndex = 9
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(171, 121)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(250, 31)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Gestione vestiario"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(248, 203)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(255, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Creazione, gestione e stampa degli ordini"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(248, 276)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(325, 32)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Gestione delle imprese, visualizzazione dei loro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "lavoratori e del vestiario consegnat" & _
            "o ad ogni impresa"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(248, 357)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(287, 32)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Gestione dei lavoratori, visualizzazione del loro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "vestiario e dell'impresa di appartenenz" & _
            "a"
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.EsciToolStripMenuItem.Text = "Esci"
        '
        'home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(744, 533)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.buttonOrdini)
        Me.Controls.Add(Me.MenuHome)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuHome
        Me.MaximizeBox = False
        Me.Name = "home"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestione vestiario"
        Me.MenuHome.ResumeLayout(False)
        Me.MenuHome.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuHome As System.Windows.Forms.MenuStrip
    Friend WithEvents ImpostazioniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImpostazioniGeneraliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuidaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformazioniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AggiornaBaseDatiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents buttonOrdini As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
