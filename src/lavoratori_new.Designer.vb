<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class lavoratori_new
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
    'Non modificarla usando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(lavoratori_new))
        Me.ImpreseTableAdapter = New vestiario.dbDataSetTableAdapters.impreseTableAdapter()
        Me.nscarpinv = New System.Windows.Forms.ComboBox()
        Me.nscarpest = New System.Windows.Forms.ComboBox()
        Me.tpantinv = New System.Windows.Forms.ComboBox()
        Me.tpantest = New System.Windows.Forms.ComboBox()
        Me.tgiubinv = New System.Windows.Forms.ComboBox()
        Me.gruppoTaglie = New System.Windows.Forms.GroupBox()
        Me.tgiubest = New System.Windows.Forms.ComboBox()
        Me.tgiaccainv = New System.Windows.Forms.ComboBox()
        Me.tgiaccaest = New System.Windows.Forms.ComboBox()
        Me.idlavoro = New System.Windows.Forms.ComboBox()
        Me.LavoriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New vestiario.dbDataSet()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.newlav_snabb = New System.Windows.Forms.ComboBox()
        Me.newlav_oreord = New System.Windows.Forms.TextBox()
        Me.ImpreseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.newlav_dass = New System.Windows.Forms.TextBox()
        Me.newlav_dnasc = New System.Windows.Forms.TextBox()
        Me.newlav_im = New System.Windows.Forms.RadioButton()
        Me.newlav_op = New System.Windows.Forms.RadioButton()
        Me.MansioniTableAdapter = New vestiario.dbDataSetTableAdapters.mansioniTableAdapter()
        Me.PosizioniTableAdapter = New vestiario.dbDataSetTableAdapters.posizioniTableAdapter()
        Me.newlav_imp = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.buttonSave = New System.Windows.Forms.Button()
        Me.MansioniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PosizioniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LavoriTableAdapter = New vestiario.dbDataSetTableAdapters.lavoriTableAdapter()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.newlav_mans = New System.Windows.Forms.ComboBox()
        Me.newlav_pos = New System.Windows.Forms.ComboBox()
        Me.newlav_lnasc = New System.Windows.Forms.TextBox()
        Me.newlav_cfisc = New System.Windows.Forms.TextBox()
        Me.newlav_prv = New System.Windows.Forms.TextBox()
        Me.newlav_ind = New System.Windows.Forms.TextBox()
        Me.newlav_cit = New System.Windows.Forms.TextBox()
        Me.newlav_cap = New System.Windows.Forms.TextBox()
        Me.newlav_anagr = New System.Windows.Forms.TextBox()
        Me.newlav_cod = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gruppoTaglie.SuspendLayout()
        CType(Me.LavoriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpreseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MansioniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosizioniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImpreseTableAdapter
        '
        Me.ImpreseTableAdapter.ClearBeforeFill = True
        '
        'nscarpinv
        '
        Me.nscarpinv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.nscarpinv.FormattingEnabled = True
        Me.nscarpinv.Items.AddRange(New Object() {"", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50"})
        Me.nscarpinv.Location = New System.Drawing.Point(208, 193)
        Me.nscarpinv.Name = "nscarpinv"
        Me.nscarpinv.Size = New System.Drawing.Size(40, 21)
        Me.nscarpinv.TabIndex = 69
        '
        'nscarpest
        '
        Me.nscarpest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.nscarpest.FormattingEnabled = True
        Me.nscarpest.Items.AddRange(New Object() {"", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50"})
        Me.nscarpest.Location = New System.Drawing.Point(121, 193)
        Me.nscarpest.Name = "nscarpest"
        Me.nscarpest.Size = New System.Drawing.Size(40, 21)
        Me.nscarpest.TabIndex = 68
        '
        'tpantinv
        '
        Me.tpantinv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tpantinv.FormattingEnabled = True
        Me.tpantinv.Items.AddRange(New Object() {"", "40", "42", "44", "46", "48", "50", "52", "54", "56", "58", "60", "62", "64", "66", "68"})
        Me.tpantinv.Location = New System.Drawing.Point(208, 166)
        Me.tpantinv.Name = "tpantinv"
        Me.tpantinv.Size = New System.Drawing.Size(40, 21)
        Me.tpantinv.TabIndex = 67
        '
        'tpantest
        '
        Me.tpantest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tpantest.FormattingEnabled = True
        Me.tpantest.Items.AddRange(New Object() {"", "40", "42", "44", "46", "48", "50", "52", "54", "56", "58", "60", "62", "64", "66", "68"})
        Me.tpantest.Location = New System.Drawing.Point(121, 166)
        Me.tpantest.Name = "tpantest"
        Me.tpantest.Size = New System.Drawing.Size(40, 21)
        Me.tpantest.TabIndex = 66
        '
        'tgiubinv
        '
        Me.tgiubinv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tgiubinv.FormattingEnabled = True
        Me.tgiubinv.Items.AddRange(New Object() {"", "40", "42", "44", "46", "48", "50", "52", "54", "56", "58", "60", "62", "64", "66", "68"})
        Me.tgiubinv.Location = New System.Drawing.Point(208, 139)
        Me.tgiubinv.Name = "tgiubinv"
        Me.tgiubinv.Size = New System.Drawing.Size(40, 21)
        Me.tgiubinv.TabIndex = 65
        '
        'gruppoTaglie
        '
        Me.gruppoTaglie.Controls.Add(Me.nscarpinv)
        Me.gruppoTaglie.Controls.Add(Me.nscarpest)
        Me.gruppoTaglie.Controls.Add(Me.tpantinv)
        Me.gruppoTaglie.Controls.Add(Me.tpantest)
        Me.gruppoTaglie.Controls.Add(Me.tgiubinv)
        Me.gruppoTaglie.Controls.Add(Me.tgiubest)
        Me.gruppoTaglie.Controls.Add(Me.tgiaccainv)
        Me.gruppoTaglie.Controls.Add(Me.tgiaccaest)
        Me.gruppoTaglie.Controls.Add(Me.idlavoro)
        Me.gruppoTaglie.Controls.Add(Me.Label23)
        Me.gruppoTaglie.Controls.Add(Me.PictureBox6)
        Me.gruppoTaglie.Controls.Add(Me.PictureBox5)
        Me.gruppoTaglie.Controls.Add(Me.Label22)
        Me.gruppoTaglie.Controls.Add(Me.Label21)
        Me.gruppoTaglie.Controls.Add(Me.Label20)
        Me.gruppoTaglie.Controls.Add(Me.Label19)
        Me.gruppoTaglie.Controls.Add(Me.Label16)
        Me.gruppoTaglie.Controls.Add(Me.Label10)
        Me.gruppoTaglie.Enabled = False
        Me.gruppoTaglie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gruppoTaglie.Location = New System.Drawing.Point(434, 69)
        Me.gruppoTaglie.Name = "gruppoTaglie"
        Me.gruppoTaglie.Size = New System.Drawing.Size(276, 296)
        Me.gruppoTaglie.TabIndex = 96
        Me.gruppoTaglie.TabStop = False
        Me.gruppoTaglie.Text = "Taglie abbigliamento"
        '
        'tgiubest
        '
        Me.tgiubest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tgiubest.FormattingEnabled = True
        Me.tgiubest.Items.AddRange(New Object() {"", "40", "42", "44", "46", "48", "50", "52", "54", "56", "58", "60", "62", "64", "66", "68"})
        Me.tgiubest.Location = New System.Drawing.Point(121, 139)
        Me.tgiubest.Name = "tgiubest"
        Me.tgiubest.Size = New System.Drawing.Size(40, 21)
        Me.tgiubest.TabIndex = 64
        '
        'tgiaccainv
        '
        Me.tgiaccainv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tgiaccainv.FormattingEnabled = True
        Me.tgiaccainv.Items.AddRange(New Object() {"", "40", "42", "44", "46", "48", "50", "52", "54", "56", "58", "60", "62", "64", "66", "68"})
        Me.tgiaccainv.Location = New System.Drawing.Point(208, 112)
        Me.tgiaccainv.Name = "tgiaccainv"
        Me.tgiaccainv.Size = New System.Drawing.Size(40, 21)
        Me.tgiaccainv.TabIndex = 63
        '
        'tgiaccaest
        '
        Me.tgiaccaest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tgiaccaest.FormattingEnabled = True
        Me.tgiaccaest.Items.AddRange(New Object() {"", "40", "42", "44", "46", "48", "50", "52", "54", "56", "58", "60", "62", "64", "66", "68"})
        Me.tgiaccaest.Location = New System.Drawing.Point(121, 112)
        Me.tgiaccaest.Name = "tgiaccaest"
        Me.tgiaccaest.Size = New System.Drawing.Size(40, 21)
        Me.tgiaccaest.TabIndex = 62
        '
        'idlavoro
        '
        Me.idlavoro.DataSource = Me.LavoriBindingSource
        Me.idlavoro.DisplayMember = "descrizione"
        Me.idlavoro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.idlavoro.FormattingEnabled = True
        Me.idlavoro.Location = New System.Drawing.Point(96, 252)
        Me.idlavoro.Name = "idlavoro"
        Me.idlavoro.Size = New System.Drawing.Size(152, 21)
        Me.idlavoro.TabIndex = 21
        Me.idlavoro.ValueMember = "idlavoro"
        '
        'LavoriBindingSource
        '
        Me.LavoriBindingSource.DataMember = "lavori"
        Me.LavoriBindingSource.DataSource = Me.DbDataSet
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(17, 255)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(50, 13)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "Tipologia"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(212, 38)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox6.TabIndex = 11
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(125, 38)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.TabIndex = 10
        Me.PictureBox5.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(203, 73)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(51, 13)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Invernale"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(123, 73)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 13)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Estivo"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(17, 199)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 13)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Scarpe"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(17, 143)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 13)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Giubbotto"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(17, 171)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(51, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Pantaloni"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(17, 114)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Giacca"
        '
        'newlav_snabb
        '
        Me.newlav_snabb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.newlav_snabb.FormattingEnabled = True
        Me.newlav_snabb.Items.AddRange(New Object() {"N", "S"})
        Me.newlav_snabb.Location = New System.Drawing.Point(96, 461)
        Me.newlav_snabb.Name = "newlav_snabb"
        Me.newlav_snabb.Size = New System.Drawing.Size(41, 21)
        Me.newlav_snabb.TabIndex = 95
        '
        'newlav_oreord
        '
        Me.newlav_oreord.Location = New System.Drawing.Point(96, 433)
        Me.newlav_oreord.Name = "newlav_oreord"
        Me.newlav_oreord.Size = New System.Drawing.Size(100, 20)
        Me.newlav_oreord.TabIndex = 94
        '
        'ImpreseBindingSource
        '
        Me.ImpreseBindingSource.DataMember = "imprese"
        Me.ImpreseBindingSource.DataSource = Me.DbDataSet
        '
        'newlav_dass
        '
        Me.newlav_dass.Location = New System.Drawing.Point(96, 321)
        Me.newlav_dass.MaxLength = 10
        Me.newlav_dass.Name = "newlav_dass"
        Me.newlav_dass.Size = New System.Drawing.Size(100, 20)
        Me.newlav_dass.TabIndex = 93
        '
        'newlav_dnasc
        '
        Me.newlav_dnasc.Location = New System.Drawing.Point(96, 293)
        Me.newlav_dnasc.MaxLength = 10
        Me.newlav_dnasc.Name = "newlav_dnasc"
        Me.newlav_dnasc.Size = New System.Drawing.Size(100, 20)
        Me.newlav_dnasc.TabIndex = 92
        '
        'newlav_im
        '
        Me.newlav_im.AutoSize = True
        Me.newlav_im.Location = New System.Drawing.Point(193, 408)
        Me.newlav_im.Name = "newlav_im"
        Me.newlav_im.Size = New System.Drawing.Size(71, 17)
        Me.newlav_im.TabIndex = 91
        Me.newlav_im.Text = "Impiegato"
        Me.newlav_im.UseVisualStyleBackColor = True
        '
        'newlav_op
        '
        Me.newlav_op.AutoSize = True
        Me.newlav_op.Checked = True
        Me.newlav_op.Location = New System.Drawing.Point(96, 408)
        Me.newlav_op.Name = "newlav_op"
        Me.newlav_op.Size = New System.Drawing.Size(62, 17)
        Me.newlav_op.TabIndex = 90
        Me.newlav_op.TabStop = True
        Me.newlav_op.Text = "Operaio"
        Me.newlav_op.UseVisualStyleBackColor = True
        '
        'MansioniTableAdapter
        '
        Me.MansioniTableAdapter.ClearBeforeFill = True
        '
        'PosizioniTableAdapter
        '
        Me.PosizioniTableAdapter.ClearBeforeFill = True
        '
        'newlav_imp
        '
        Me.newlav_imp.DataSource = Me.ImpreseBindingSource
        Me.newlav_imp.DisplayMember = "anagrafica"
        Me.newlav_imp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.newlav_imp.FormattingEnabled = True
        Me.newlav_imp.Location = New System.Drawing.Point(96, 489)
        Me.newlav_imp.Name = "newlav_imp"
        Me.newlav_imp.Size = New System.Drawing.Size(287, 21)
        Me.newlav_imp.TabIndex = 89
        Me.newlav_imp.ValueMember = "codimpresa"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(16, 464)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(73, 13)
        Me.Label18.TabIndex = 88
        Me.Label18.Text = "Abbigliamento"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(16, 436)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 13)
        Me.Label17.TabIndex = 87
        Me.Label17.Text = "Ore lav. ord."
        '
        'buttonSave
        '
        Me.buttonSave.BackColor = System.Drawing.Color.Transparent
        Me.buttonSave.FlatAppearance.BorderSize = 0
        Me.buttonSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonSave.Image = CType(resources.GetObject("buttonSave.Image"), System.Drawing.Image)
        Me.buttonSave.Location = New System.Drawing.Point(5, 5)
        Me.buttonSave.Name = "buttonSave"
        Me.buttonSave.Size = New System.Drawing.Size(40, 40)
        Me.buttonSave.TabIndex = 10
        Me.buttonSave.TabStop = False
        Me.buttonSave.UseVisualStyleBackColor = False
        '
        'MansioniBindingSource
        '
        Me.MansioniBindingSource.DataMember = "mansioni"
        Me.MansioniBindingSource.DataSource = Me.DbDataSet
        '
        'PosizioniBindingSource
        '
        Me.PosizioniBindingSource.DataMember = "posizioni"
        Me.PosizioniBindingSource.DataSource = Me.DbDataSet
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
        'LavoriTableAdapter
        '
        Me.LavoriTableAdapter.ClearBeforeFill = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 408)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(28, 13)
        Me.Label15.TabIndex = 86
        Me.Label15.Text = "Tipo"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 380)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 13)
        Me.Label14.TabIndex = 85
        Me.Label14.Text = "Mansione"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 352)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 13)
        Me.Label13.TabIndex = 84
        Me.Label13.Text = "Posizione"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 324)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 13)
        Me.Label12.TabIndex = 83
        Me.Label12.Text = "Data assunz."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 296)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 13)
        Me.Label11.TabIndex = 82
        Me.Label11.Text = "Data nascita"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.buttonSave)
        Me.Panel1.Location = New System.Drawing.Point(-1, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(741, 50)
        Me.Panel1.TabIndex = 81
        '
        'newlav_mans
        '
        Me.newlav_mans.DataSource = Me.MansioniBindingSource
        Me.newlav_mans.DisplayMember = "descrizione"
        Me.newlav_mans.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.newlav_mans.FormattingEnabled = True
        Me.newlav_mans.Location = New System.Drawing.Point(96, 377)
        Me.newlav_mans.Name = "newlav_mans"
        Me.newlav_mans.Size = New System.Drawing.Size(287, 21)
        Me.newlav_mans.TabIndex = 80
        Me.newlav_mans.ValueMember = "idmansione"
        '
        'newlav_pos
        '
        Me.newlav_pos.DataSource = Me.PosizioniBindingSource
        Me.newlav_pos.DisplayMember = "descrizione"
        Me.newlav_pos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.newlav_pos.FormattingEnabled = True
        Me.newlav_pos.Location = New System.Drawing.Point(96, 349)
        Me.newlav_pos.Name = "newlav_pos"
        Me.newlav_pos.Size = New System.Drawing.Size(182, 21)
        Me.newlav_pos.TabIndex = 70
        Me.newlav_pos.ValueMember = "idposizione"
        '
        'newlav_lnasc
        '
        Me.newlav_lnasc.Location = New System.Drawing.Point(96, 265)
        Me.newlav_lnasc.MaxLength = 30
        Me.newlav_lnasc.Name = "newlav_lnasc"
        Me.newlav_lnasc.Size = New System.Drawing.Size(142, 20)
        Me.newlav_lnasc.TabIndex = 69
        '
        'newlav_cfisc
        '
        Me.newlav_cfisc.Location = New System.Drawing.Point(96, 237)
        Me.newlav_cfisc.MaxLength = 16
        Me.newlav_cfisc.Name = "newlav_cfisc"
        Me.newlav_cfisc.Size = New System.Drawing.Size(182, 20)
        Me.newlav_cfisc.TabIndex = 68
        '
        'newlav_prv
        '
        Me.newlav_prv.Location = New System.Drawing.Point(96, 209)
        Me.newlav_prv.MaxLength = 2
        Me.newlav_prv.Name = "newlav_prv"
        Me.newlav_prv.Size = New System.Drawing.Size(28, 20)
        Me.newlav_prv.TabIndex = 67
        '
        'newlav_ind
        '
        Me.newlav_ind.Location = New System.Drawing.Point(96, 125)
        Me.newlav_ind.MaxLength = 40
        Me.newlav_ind.Name = "newlav_ind"
        Me.newlav_ind.Size = New System.Drawing.Size(287, 20)
        Me.newlav_ind.TabIndex = 64
        '
        'newlav_cit
        '
        Me.newlav_cit.Location = New System.Drawing.Point(96, 181)
        Me.newlav_cit.MaxLength = 34
        Me.newlav_cit.Name = "newlav_cit"
        Me.newlav_cit.Size = New System.Drawing.Size(287, 20)
        Me.newlav_cit.TabIndex = 66
        '
        'newlav_cap
        '
        Me.newlav_cap.Location = New System.Drawing.Point(96, 153)
        Me.newlav_cap.MaxLength = 5
        Me.newlav_cap.Name = "newlav_cap"
        Me.newlav_cap.Size = New System.Drawing.Size(70, 20)
        Me.newlav_cap.TabIndex = 65
        '
        'newlav_anagr
        '
        Me.newlav_anagr.Location = New System.Drawing.Point(96, 97)
        Me.newlav_anagr.MaxLength = 40
        Me.newlav_anagr.Name = "newlav_anagr"
        Me.newlav_anagr.Size = New System.Drawing.Size(287, 20)
        Me.newlav_anagr.TabIndex = 63
        '
        'newlav_cod
        '
        Me.newlav_cod.Location = New System.Drawing.Point(96, 69)
        Me.newlav_cod.MaxLength = 5
        Me.newlav_cod.Name = "newlav_cod"
        Me.newlav_cod.Size = New System.Drawing.Size(70, 20)
        Me.newlav_cod.TabIndex = 62
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 492)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 13)
        Me.Label9.TabIndex = 77
        Me.Label9.Text = "Impresa"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 268)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 13)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = "Luogo nascita"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 79
        Me.Label7.Text = "C. Fiscale"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 212)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "Provincia"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 183)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "Città"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 13)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "C.A.P."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Indirizzo"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "Anagrafica"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Codice"
        '
        'lavoratori_edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(736, 530)
        Me.Controls.Add(Me.gruppoTaglie)
        Me.Controls.Add(Me.newlav_snabb)
        Me.Controls.Add(Me.newlav_oreord)
        Me.Controls.Add(Me.newlav_dass)
        Me.Controls.Add(Me.newlav_dnasc)
        Me.Controls.Add(Me.newlav_im)
        Me.Controls.Add(Me.newlav_op)
        Me.Controls.Add(Me.newlav_imp)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.newlav_mans)
        Me.Controls.Add(Me.newlav_pos)
        Me.Controls.Add(Me.newlav_lnasc)
        Me.Controls.Add(Me.newlav_cfisc)
        Me.Controls.Add(Me.newlav_prv)
        Me.Controls.Add(Me.newlav_ind)
        Me.Controls.Add(Me.newlav_cit)
        Me.Controls.Add(Me.newlav_cap)
        Me.Controls.Add(Me.newlav_anagr)
        Me.Controls.Add(Me.newlav_cod)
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
        Me.Name = "lavoratori_new"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Nuovo lavoratore"
        Me.gruppoTaglie.ResumeLayout(False)
        Me.gruppoTaglie.PerformLayout()
        CType(Me.LavoriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpreseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MansioniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosizioniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImpreseTableAdapter As vestiario.dbDataSetTableAdapters.impreseTableAdapter
    Friend WithEvents nscarpinv As System.Windows.Forms.ComboBox
    Friend WithEvents nscarpest As System.Windows.Forms.ComboBox
    Friend WithEvents tpantinv As System.Windows.Forms.ComboBox
    Friend WithEvents tpantest As System.Windows.Forms.ComboBox
    Friend WithEvents tgiubinv As System.Windows.Forms.ComboBox
    Friend WithEvents gruppoTaglie As System.Windows.Forms.GroupBox
    Friend WithEvents tgiubest As System.Windows.Forms.ComboBox
    Friend WithEvents tgiaccainv As System.Windows.Forms.ComboBox
    Friend WithEvents tgiaccaest As System.Windows.Forms.ComboBox
    Friend WithEvents idlavoro As System.Windows.Forms.ComboBox
    Friend WithEvents LavoriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DbDataSet As vestiario.dbDataSet
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents newlav_snabb As System.Windows.Forms.ComboBox
    Friend WithEvents newlav_oreord As System.Windows.Forms.TextBox
    Friend WithEvents ImpreseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents newlav_dass As System.Windows.Forms.TextBox
    Friend WithEvents newlav_dnasc As System.Windows.Forms.TextBox
    Friend WithEvents newlav_im As System.Windows.Forms.RadioButton
    Friend WithEvents newlav_op As System.Windows.Forms.RadioButton
    Friend WithEvents MansioniTableAdapter As vestiario.dbDataSetTableAdapters.mansioniTableAdapter
    Friend WithEvents PosizioniTableAdapter As vestiario.dbDataSetTableAdapters.posizioniTableAdapter
    Friend WithEvents newlav_imp As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents buttonSave As System.Windows.Forms.Button
    Friend WithEvents MansioniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PosizioniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LavoriTableAdapter As vestiario.dbDataSetTableAdapters.lavoriTableAdapter
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents newlav_mans As System.Windows.Forms.ComboBox
    Friend WithEvents newlav_pos As System.Windows.Forms.ComboBox
    Friend WithEvents newlav_lnasc As System.Windows.Forms.TextBox
    Friend WithEvents newlav_cfisc As System.Windows.Forms.TextBox
    Friend WithEvents newlav_prv As System.Windows.Forms.TextBox
    Friend WithEvents newlav_ind As System.Windows.Forms.TextBox
    Friend WithEvents newlav_cit As System.Windows.Forms.TextBox
    Friend WithEvents newlav_cap As System.Windows.Forms.TextBox
    Friend WithEvents newlav_anagr As System.Windows.Forms.TextBox
    Friend WithEvents newlav_cod As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
