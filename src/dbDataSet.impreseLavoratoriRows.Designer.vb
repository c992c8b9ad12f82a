Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ordinigenDataTable
        Inherits Global.System.Data.TypedTableBase(Of ordinigenRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidordinegen = New Global.System.Data.DataColumn("idordinegen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidordinegen)
            Me.columncodimpresa = New Global.System.Data.DataColumn("codimpresa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodimpresa)
            Me.columnanagrafica = New Global.System.Data.DataColumn("anagrafica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanagrafica)
            Me.columnindirizzo = New Global.System.Data.DataColumn("indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindirizzo)
            Me.columncap = New Global.System.Data.DataColumn("cap", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncap)
            Me.columncitta = New Global.System.Data.DataColumn("citta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncitta)
            Me.columnprov = New Global.System.Data.DataColumn("prov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprov)
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata)
            Me.columnidordine = New Global.System.Data.DataColumn("idordine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidordine)
            Me.columntipo = New Global.System.Data.DataColumn("tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo)
            Me.columnt1 = New Global.System.Data.DataColumn("t1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt1)
            Me.columnt2 = New Global.System.Data.DataColumn("t2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt2)
            Me.columnt3 = New Global.System.Data.DataColumn("t3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt3)
            Me.columnt4 = New Global.System.Data.DataColumn("t4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt4)
            Me.columnt5 = New Global.System.Data.DataColumn("t5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt5)
            Me.columnt6 = New Global.System.Data.DataColumn("t6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt6)
            Me.columnt7 = New Global.System.Data.DataColumn("t7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt7)
            Me.columnt8 = New Global.System.Data.DataColumn("t8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt8)
            Me.columnt9 = New Global.System.Data.DataColumn("t9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt9)
            Me.columnt10 = New Global.System.Data.DataColumn("t10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt10)
            Me.columnt11 = New Global.System.Data.DataColumn("t11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt11)
            Me.columnt12 = New Global.System.Data.DataColumn("t12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt12)
            Me.columnt13 = New Global.System.Data.DataColumn("t13", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt13)
            Me.columnt14 = New Global.System.Data.DataColumn("t14", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt14)
            Me.columnt15 = New Global.System.Data.DataColumn("t15", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt15)
            Me.columncodarticolo = New Global.System.Data.DataColumn("codarticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodarticolo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidordinegen}, true))
            Me.columnidordinegen.AutoIncrement = true
            Me.columnidordinegen.AutoIncrementSeed = -1
            Me.columnidordinegen.AutoIncrementStep = -1
            Me.columnidordinegen.AllowDBNull = false
            Me.columnidordinegen.Unique = true
            Me.columnanagrafica.MaxLength = 50
            Me.columnindirizzo.MaxLength = 50
            Me.columncitta.MaxLength = 50
            Me.columnprov.MaxLength = 2
            Me.columntipo.MaxLength = 3
            Me.columncodarticolo.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewordinigenRow() As ordinigenRow
            Return CType(Me.NewRow,ordinigenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ordinigenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ordinigenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ordinigenRowChangedEvent) Is Nothing) Then
                RaiseEvent ordinigenRowChanged(Me, New ordinigenRowChangeEvent(CType(e.Row,ordinigenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ordinigenRowChangingEvent) Is Nothing) Then
                RaiseEvent ordinigenRowChanging(Me, New ordinigenRowChangeEvent(CType(e.Row,ordinigenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ordinigenRowDeletedEvent) Is Nothing) Then
                RaiseEvent ordinigenRowDeleted(Me, New ordinigenRowChangeEvent(CType(e.Row,ordinigenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ordinigenRowDeletingEvent) Is Nothing) Then
                RaiseEvent ordinigenRowDeleting(Me, New ordinigenRowChangeEvent(CType(e.Row,ordinigenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveordinigenRow(ByVal row As ordinigenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dbDataSet = New dbDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ordinigenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class impreseRow
        Inherits Global.System.Data.DataRow
        
        Private tableimprese As impreseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableimprese = CType(Me.Table,impreseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codimpresa() As Integer
            Get
                Return CType(Me(Me.tableimprese.codimpresaColumn),Integer)
            End Get
            Set
                Me(Me.tableimprese.codimpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property annullato() As String
            Get
                Try 
                    Return CType(Me(Me.tableimprese.annullatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'annullato' nella tabella 'imprese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimprese.annullatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property anagrafica() As String
            Get
                Try 
                    Return CType(Me(Me.tableimprese.anagraficaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'anagrafica' nella tabella 'imprese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimprese.anagraficaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableimprese.indirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'indirizzo' nella tabella 'imprese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimprese.indirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cap() As String
            Get
                Try 
                    Return CType(Me(Me.tableimprese.capColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cap' nella tabella 'imprese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimprese.capColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property citta() As String
            Get
                Try 
                    Return CType(Me(Me.tableimprese.cittaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'citta' nella tabella 'imprese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimprese.cittaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prov() As String
            Get
                Try 
                    Return CType(Me(Me.tableimprese.provColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prov' nella tabella 'imprese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimprese.provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codfisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableimprese.codfiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codfisc' nella tabella 'imprese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimprese.codfiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property piva() As String
            Get
                Try 
                    Return CType(Me(Me.tableimprese.pivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'piva' nella tabella 'imprese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimprese.pivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idtipoimp() As String
            Get
                Try 
                    Return CType(Me(Me.tableimprese.idtipoimpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'idtipoimp' nella tabella 'imprese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimprese.idtipoimpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idsospensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableimprese.idsospensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'idsospensione' nella tabella 'imprese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimprese.idsospensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableimprese.DescrStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrStatus' nella tabella 'imprese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimprese.DescrStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescrTipoimpresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableimprese.DescrTipoimpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrTipoimpresa' nella tabella 'imprese' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableimprese.DescrTipoimpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property statusRow() As statusRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("statusimprese")),statusRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("statusimprese"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipoimpresaRow() As tipoimpresaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tipoimpresaimprese")),tipoimpresaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tipoimpresaimprese"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsannullatoNull() As Boolean
            Return Me.IsNull(Me.tableimprese.annullatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetannullatoNull()
            Me(Me.tableimprese.annullatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsanagraficaNull() As Boolean
            Return Me.IsNull(Me.tableimprese.anagraficaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetanagraficaNull()
            Me(Me.tableimprese.anagraficaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsindirizzoNull() As Boolean
            Return Me.IsNull(Me.tableimprese.indirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetindirizzoNull()
            Me(Me.tableimprese.indirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscapNull() As Boolean
            Return Me.IsNull(Me.tableimprese.capColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcapNull()
            Me(Me.tableimprese.capColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscittaNull() As Boolean
            Return Me.IsNull(Me.tableimprese.cittaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcittaNull()
            Me(Me.tableimprese.cittaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprovNull() As Boolean
            Return Me.IsNull(Me.tableimprese.provColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprovNull()
            Me(Me.tableimprese.provColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodfiscNull() As Boolean
            Return Me.IsNull(Me.tableimprese.codfiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodfiscNull()
            Me(Me.tableimprese.codfiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspivaNull() As Boolean
            Return Me.IsNull(Me.tableimprese.pivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpivaNull()
            Me(Me.tableimprese.pivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidtipoimpNull() As Boolean
            Return Me.IsNull(Me.tableimprese.idtipoimpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidtipoimpNull()
            Me(Me.tableimprese.idtipoimpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidsospensioneNull() As Boolean
            Return Me.IsNull(Me.tableimprese.idsospensioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidsospensioneNull()
            Me(Me.tableimprese.idsospensioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrStatusNull() As Boolean
            Return Me.IsNull(Me.tableimprese.DescrStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrStatusNull()
            Me(Me.tableimprese.DescrStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrTipoimpresaNull() As Boolean
            Return Me.IsNull(Me.tableimprese.DescrTipoimpresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrTipoimpresaNull()
            Me(Me.tableimprese.DescrTipoimpresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetlavoratoriRows() As lavoratoriRow()
            If (Me.Table.ChildRelations("impreselavoratori") Is Nothing) Then
                Return New lavoratoriRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("impreselavoratori")),lavoratoriRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetordinigenRows() As ordinigenRow()
            If (Me.Table.ChildRelations("imprese_ordinigen") Is Nothing) Then
                Return New ordinigenRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("imprese_ordinigen")),ordinigenRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lavoratoriRow
        Inherits Global.System.Data.DataRow
        
        Private tablelavoratori As lavoratoriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelavoratori = CType(Me.Table,lavoratoriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codlavoratore() As Integer
            Get
                Return CType(Me(Me.tablelavoratori.codlavoratoreColumn),Integer)
            End Get
            Set
                Me(Me.tablelavoratori.codlavoratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codimpresa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.codimpresaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codimpresa' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.codimpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property annullato() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.annullatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'annullato' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.annullatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property anagrafica() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.anagraficaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'anagrafica' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.anagraficaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.indirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'indirizzo' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.indirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cap() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.capColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cap' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.capColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
