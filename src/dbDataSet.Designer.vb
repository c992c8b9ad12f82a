'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dbDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableimprese As impreseDataTable
    
    Private tablelavoratori As lavoratoriDataTable
    
    Private tablelavori As lavoriDataTable
    
    Private tablemansioni As mansioniDataTable
    
    Private tableposizioni As posizioniDataTable
    
    Private tablestatus As statusDataTable
    
    Private tabletaglie As taglieDataTable
    
    Private tabletipoimpresa As tipoimpresaDataTable
    
    Private tablearticoli As articoliDataTable
    
    Private tablecapoabbigliamento As capoabbigliamentoDataTable
    
    Private tableordini As ordiniDataTable
    
    Private tableordinilav As ordinilavDataTable
    
    Private tableordinigen As ordinigenDataTable
    
    Private relationstatusimprese As Global.System.Data.DataRelation
    
    Private relationtipoimpresaimprese As Global.System.Data.DataRelation
    
    Private relationimpreselavoratori As Global.System.Data.DataRelation
    
    Private relationmansionilavoratori As Global.System.Data.DataRelation
    
    Private relationposizionilavoratori As Global.System.Data.DataRelation
    
    Private relationtaglie_lavori As Global.System.Data.DataRelation
    
    Private relationimprese_taglie As Global.System.Data.DataRelation
    
    Private _relation_F3BEC76E_FF03_4CFE_AC39_DC241CDF1E46_ As Global.System.Data.DataRelation
    
    Private _relation_09830E48_EB7A_496D_ABE8_0F663D1BDC43_ As Global.System.Data.DataRelation
    
    Private relationordinigen_articoli As Global.System.Data.DataRelation
    
    Private relationimprese_ordinigen As Global.System.Data.DataRelation
    
    Private relationordini_ordinigen As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("imprese")) Is Nothing) Then
                MyBase.Tables.Add(New impreseDataTable(ds.Tables("imprese")))
            End If
            If (Not (ds.Tables("lavoratori")) Is Nothing) Then
                MyBase.Tables.Add(New lavoratoriDataTable(ds.Tables("lavoratori")))
            End If
            If (Not (ds.Tables("lavori")) Is Nothing) Then
                MyBase.Tables.Add(New lavoriDataTable(ds.Tables("lavori")))
            End If
            If (Not (ds.Tables("mansioni")) Is Nothing) Then
                MyBase.Tables.Add(New mansioniDataTable(ds.Tables("mansioni")))
            End If
            If (Not (ds.Tables("posizioni")) Is Nothing) Then
                MyBase.Tables.Add(New posizioniDataTable(ds.Tables("posizioni")))
            End If
            If (Not (ds.Tables("status")) Is Nothing) Then
                MyBase.Tables.Add(New statusDataTable(ds.Tables("status")))
            End If
            If (Not (ds.Tables("taglie")) Is Nothing) Then
                MyBase.Tables.Add(New taglieDataTable(ds.Tables("taglie")))
            End If
            If (Not (ds.Tables("tipoimpresa")) Is Nothing) Then
                MyBase.Tables.Add(New tipoimpresaDataTable(ds.Tables("tipoimpresa")))
            End If
            If (Not (ds.Tables("articoli")) Is Nothing) Then
                MyBase.Tables.Add(New articoliDataTable(ds.Tables("articoli")))
            End If
            If (Not (ds.Tables("capoabbigliamento")) Is Nothing) Then
                MyBase.Tables.Add(New capoabbigliamentoDataTable(ds.Tables("capoabbigliamento")))
            End If
            If (Not (ds.Tables("ordini")) Is Nothing) Then
                MyBase.Tables.Add(New ordiniDataTable(ds.Tables("ordini")))
            End If
            If (Not (ds.Tables("ordinilav")) Is Nothing) Then
                MyBase.Tables.Add(New ordinilavDataTable(ds.Tables("ordinilav")))
            End If
            If (Not (ds.Tables("ordinigen")) Is Nothing) Then
                MyBase.Tables.Add(New ordinigenDataTable(ds.Tables("ordinigen")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property imprese() As impreseDataTable
        Get
            Return Me.tableimprese
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lavoratori() As lavoratoriDataTable
        Get
            Return Me.tablelavoratori
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lavori() As lavoriDataTable
        Get
            Return Me.tablelavori
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mansioni() As mansioniDataTable
        Get
            Return Me.tablemansioni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property posizioni() As posizioniDataTable
        Get
            Return Me.tableposizioni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property status() As statusDataTable
        Get
            Return Me.tablestatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property taglie() As taglieDataTable
        Get
            Return Me.tabletaglie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tipoimpresa() As tipoimpresaDataTable
        Get
            Return Me.tabletipoimpresa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property articoli() As articoliDataTable
        Get
            Return Me.tablearticoli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property capoabbigliamento() As capoabbigliamentoDataTable
        Get
            Return Me.tablecapoabbigliamento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ordini() As ordiniDataTable
        Get
            Return Me.tableordini
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ordinilav() As ordinilavDataTable
        Get
            Return Me.tableordinilav
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ordinigen() As ordinigenDataTable
        Get
            Return Me.tableordinigen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dbDataSet = CType(MyBase.Clone,dbDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("imprese")) Is Nothing) Then
                MyBase.Tables.Add(New impreseDataTable(ds.Tables("imprese")))
            End If
            If (Not (ds.Tables("lavoratori")) Is Nothing) Then
                MyBase.Tables.Add(New lavoratoriDataTable(ds.Tables("lavoratori")))
            End If
            If (Not (ds.Tables("lavori")) Is Nothing) Then
                MyBase.Tables.Add(New lavoriDataTable(ds.Tables("lavori")))
            End If
            If (Not (ds.Tables("mansioni")) Is Nothing) Then
                MyBase.Tables.Add(New mansioniDataTable(ds.Tables("mansioni")))
            End If
            If (Not (ds.Tables("posizioni")) Is Nothing) Then
                MyBase.Tables.Add(New posizioniDataTable(ds.Tables("posizioni")))
            End If
            If (Not (ds.Tables("status")) Is Nothing) Then
                MyBase.Tables.Add(New statusDataTable(ds.Tables("status")))
            End If
            If (Not (ds.Tables("taglie")) Is Nothing) Then
                MyBase.Tables.Add(New taglieDataTable(ds.Tables("taglie")))
            End If
            If (Not (ds.Tables("tipoimpresa")) Is Nothing) Then
                MyBase.Tables.Add(New tipoimpresaDataTable(ds.Tables("tipoimpresa")))
            End If
            If (Not (ds.Tables("articoli")) Is Nothing) Then
                MyBase.Tables.Add(New articoliDataTable(ds.Tables("articoli")))
            End If
            If (Not (ds.Tables("capoabbigliamento")) Is Nothing) Then
                MyBase.Tables.Add(New capoabbigliamentoDataTable(ds.Tables("capoabbigliamento")))
            End If
            If (Not (ds.Tables("ordini")) Is Nothing) Then
                MyBase.Tables.Add(New ordiniDataTable(ds.Tables("ordini")))
            End If
            If (Not (ds.Tables("ordinilav")) Is Nothing) Then
                MyBase.Tables.Add(New ordinilavDataTable(ds.Tables("ordinilav")))
            End If
            If (Not (ds.Tables("ordinigen")) Is Nothing) Then
                MyBase.Tables.Add(New ordinigenDataTable(ds.Tables("ordinigen")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableimprese = CType(MyBase.Tables("imprese"),impreseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableimprese) Is Nothing) Then
                Me.tableimprese.InitVars
            End If
        End If
        Me.tablelavoratori = CType(MyBase.Tables("lavoratori"),lavoratoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelavoratori) Is Nothing) Then
                Me.tablelavoratori.InitVars
            End If
        End If
        Me.tablelavori = CType(MyBase.Tables("lavori"),lavoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelavori) Is Nothing) Then
                Me.tablelavori.InitVars
            End If
        End If
        Me.tablemansioni = CType(MyBase.Tables("mansioni"),mansioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemansioni) Is Nothing) Then
                Me.tablemansioni.InitVars
            End If
        End If
        Me.tableposizioni = CType(MyBase.Tables("posizioni"),posizioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableposizioni) Is Nothing) Then
                Me.tableposizioni.InitVars
            End If
        End If
        Me.tablestatus = CType(MyBase.Tables("status"),statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestatus) Is Nothing) Then
                Me.tablestatus.InitVars
            End If
        End If
        Me.tabletaglie = CType(MyBase.Tables("taglie"),taglieDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletaglie) Is Nothing) Then
                Me.tabletaglie.InitVars
            End If
        End If
        Me.tabletipoimpresa = CType(MyBase.Tables("tipoimpresa"),tipoimpresaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletipoimpresa) Is Nothing) Then
                Me.tabletipoimpresa.InitVars
            End If
        End If
        Me.tablearticoli = CType(MyBase.Tables("articoli"),articoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tablearticoli) Is Nothing) Then
                Me.tablearticoli.InitVars
            End If
        End If
        Me.tablecapoabbigliamento = CType(MyBase.Tables("capoabbigliamento"),capoabbigliamentoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecapoabbigliamento) Is Nothing) Then
                Me.tablecapoabbigliamento.InitVars
            End If
        End If
        Me.tableordini = CType(MyBase.Tables("ordini"),ordiniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableordini) Is Nothing) Then
                Me.tableordini.InitVars
            End If
        End If
        Me.tableordinilav = CType(MyBase.Tables("ordinilav"),ordinilavDataTable)
        If (initTable = true) Then
            If (Not (Me.tableordinilav) Is Nothing) Then
                Me.tableordinilav.InitVars
            End If
        End If
        Me.tableordinigen = CType(MyBase.Tables("ordinigen"),ordinigenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableordinigen) Is Nothing) Then
                Me.tableordinigen.InitVars
            End If
        End If
        Me.relationstatusimprese = Me.Relations("statusimprese")
        Me.relationtipoimpresaimprese = Me.Relations("tipoimpresaimprese")
        Me.relationimpreselavoratori = Me.Relations("impreselavoratori")
        Me.relationmansionilavoratori = Me.Relations("mansionilavoratori")
        Me.relationposizionilavoratori = Me.Relations("posizionilavoratori")
        Me.relationtaglie_lavori = Me.Relations("taglie_lavori")
        Me.relationimprese_taglie = Me.Relations("imprese_taglie")
        Me._relation_F3BEC76E_FF03_4CFE_AC39_DC241CDF1E46_ = Me.Relations("{F3BEC76E-FF03-4CFE-AC39-DC241CDF1E46}")
        Me._relation_09830E48_EB7A_496D_ABE8_0F663D1BDC43_ = Me.Relations("{09830E48-EB7A-496D-ABE8-0F663D1BDC43}")
        Me.relationordinigen_articoli = Me.Relations("ordinigen_articoli")
        Me.relationimprese_ordinigen = Me.Relations("imprese_ordinigen")
        Me.relationordini_ordinigen = Me.Relations("ordini_ordinigen")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dbDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dbDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableimprese = New impreseDataTable()
        MyBase.Tables.Add(Me.tableimprese)
        Me.tablelavoratori = New lavoratoriDataTable()
        MyBase.Tables.Add(Me.tablelavoratori)
        Me.tablelavori = New lavoriDataTable()
        MyBase.Tables.Add(Me.tablelavori)
        Me.tablemansioni = New mansioniDataTable()
        MyBase.Tables.Add(Me.tablemansioni)
        Me.tableposizioni = New posizioniDataTable()
        MyBase.Tables.Add(Me.tableposizioni)
        Me.tablestatus = New statusDataTable()
        MyBase.Tables.Add(Me.tablestatus)
        Me.tabletaglie = New taglieDataTable()
        MyBase.Tables.Add(Me.tabletaglie)
        Me.tabletipoimpresa = New tipoimpresaDataTable()
        MyBase.Tables.Add(Me.tabletipoimpresa)
        Me.tablearticoli = New articoliDataTable()
        MyBase.Tables.Add(Me.tablearticoli)
        Me.tablecapoabbigliamento = New capoabbigliamentoDataTable()
        MyBase.Tables.Add(Me.tablecapoabbigliamento)
        Me.tableordini = New ordiniDataTable()
        MyBase.Tables.Add(Me.tableordini)
        Me.tableordinilav = New ordinilavDataTable()
        MyBase.Tables.Add(Me.tableordinilav)
        Me.tableordinigen = New ordinigenDataTable()
        MyBase.Tables.Add(Me.tableordinigen)
        Me.relationstatusimprese = New Global.System.Data.DataRelation("statusimprese", New Global.System.Data.DataColumn() {Me.tablestatus.idsospensioneColumn}, New Global.System.Data.DataColumn() {Me.tableimprese.idsospensioneColumn}, false)
        Me.Relations.Add(Me.relationstatusimprese)
        Me.relationtipoimpresaimprese = New Global.System.Data.DataRelation("tipoimpresaimprese", New Global.System.Data.DataColumn() {Me.tabletipoimpresa.idtipoimpColumn}, New Global.System.Data.DataColumn() {Me.tableimprese.idtipoimpColumn}, false)
        Me.Relations.Add(Me.relationtipoimpresaimprese)
        Me.relationimpreselavoratori = New Global.System.Data.DataRelation("impreselavoratori", New Global.System.Data.DataColumn() {Me.tableimprese.codimpresaColumn}, New Global.System.Data.DataColumn() {Me.tablelavoratori.codimpresaColumn}, false)
        Me.Relations.Add(Me.relationimpreselavoratori)
        Me.relationmansionilavoratori = New Global.System.Data.DataRelation("mansionilavoratori", New Global.System.Data.DataColumn() {Me.tablemansioni.idmansioneColumn}, New Global.System.Data.DataColumn() {Me.tablelavoratori.idmansioneColumn}, false)
        Me.Relations.Add(Me.relationmansionilavoratori)
        Me.relationposizionilavoratori = New Global.System.Data.DataRelation("posizionilavoratori", New Global.System.Data.DataColumn() {Me.tableposizioni.idposizioneColumn}, New Global.System.Data.DataColumn() {Me.tablelavoratori.idposizioneColumn}, false)
        Me.Relations.Add(Me.relationposizionilavoratori)
        Me.relationtaglie_lavori = New Global.System.Data.DataRelation("taglie_lavori", New Global.System.Data.DataColumn() {Me.tabletaglie.idlavoroColumn}, New Global.System.Data.DataColumn() {Me.tablelavori.idlavoroColumn}, false)
        Me.Relations.Add(Me.relationtaglie_lavori)
        Me.relationimprese_taglie = New Global.System.Data.DataRelation("imprese_taglie", New Global.System.Data.DataColumn() {Me.tablelavoratori.codlavoratoreColumn}, New Global.System.Data.DataColumn() {Me.tabletaglie.codlavoratoreColumn}, false)
        Me.Relations.Add(Me.relationimprese_taglie)
        Me._relation_F3BEC76E_FF03_4CFE_AC39_DC241CDF1E46_ = New Global.System.Data.DataRelation("{F3BEC76E-FF03-4CFE-AC39-DC241CDF1E46}", New Global.System.Data.DataColumn() {Me.tablecapoabbigliamento.idcapoabbColumn}, New Global.System.Data.DataColumn() {Me.tablearticoli.idcapoabbColumn}, false)
        Me.Relations.Add(Me._relation_F3BEC76E_FF03_4CFE_AC39_DC241CDF1E46_)
        Me._relation_09830E48_EB7A_496D_ABE8_0F663D1BDC43_ = New Global.System.Data.DataRelation("{09830E48-EB7A-496D-ABE8-0F663D1BDC43}", New Global.System.Data.DataColumn() {Me.tablearticoli.idarticoloColumn}, New Global.System.Data.DataColumn() {Me.tableordinilav.idarticoloColumn}, false)
        Me.Relations.Add(Me._relation_09830E48_EB7A_496D_ABE8_0F663D1BDC43_)
        Me.relationordinigen_articoli = New Global.System.Data.DataRelation("ordinigen_articoli", New Global.System.Data.DataColumn() {Me.tableordinigen.codarticoloColumn}, New Global.System.Data.DataColumn() {Me.tablearticoli.codarticoloColumn}, false)
        Me.Relations.Add(Me.relationordinigen_articoli)
        Me.relationimprese_ordinigen = New Global.System.Data.DataRelation("imprese_ordinigen", New Global.System.Data.DataColumn() {Me.tableimprese.codimpresaColumn}, New Global.System.Data.DataColumn() {Me.tableordinigen.codimpresaColumn}, false)
        Me.Relations.Add(Me.relationimprese_ordinigen)
        Me.relationordini_ordinigen = New Global.System.Data.DataRelation("ordini_ordinigen", New Global.System.Data.DataColumn() {Me.tableordini.idordineColumn}, New Global.System.Data.DataColumn() {Me.tableordinigen.idordineColumn}, false)
        Me.Relations.Add(Me.relationordini_ordinigen)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeimprese() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializelavoratori() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializelavori() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemansioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeposizioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializestatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetaglie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetipoimpresa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializearticoli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecapoabbigliamento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeordini() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeordinilav() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeordinigen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
