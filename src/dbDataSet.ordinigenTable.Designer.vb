Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ordinilavDataTable
        Inherits Global.System.Data.TypedTableBase(Of ordinilavRow)
        
        Public Event ordinilavRowChanging As ordinilavRowChangeEventHandler
        
        Public Event ordinilavRowChanged As ordinilavRowChangeEventHandler
        
        Public Event ordinilavRowDeleting As ordinilavRowChangeEventHandler
        
        Public Event ordinilavRowDeleted As ordinilavRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ordinilavRow
            Get
                Return CType(Me.Rows(index),ordinilavRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddordinilavRow(ByVal row As ordinilavRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddordinilavRow(ByVal _parentarticoliRowBy_09830E48_EB7A_496D_ABE8_0F663D1BDC43_ As articoliRow, ByVal codlavoratore As Integer, ByVal codimpresa As Integer, ByVal tgiaccaest As Integer, ByVal tgiaccainv As Integer, ByVal tgiubest As Integer, ByVal tgiubinv As Integer, ByVal tpantest As Integer, ByVal tpantinv As Integer, ByVal nscarpest As Integer, ByVal nscarpinv As Integer) As ordinilavRow
            Dim rowordinilavRow As ordinilavRow = CType(Me.NewRow,ordinilavRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, codlavoratore, codimpresa, tgiaccaest, tgiaccainv, tgiubest, tgiubinv, tpantest, tpantinv, nscarpest, nscarpinv}
            If (Not (_parentarticoliRowBy_09830E48_EB7A_496D_ABE8_0F663D1BDC43_) Is Nothing) Then
                columnValuesArray(1) = _parentarticoliRowBy_09830E48_EB7A_496D_ABE8_0F663D1BDC43_(0)
            End If
            rowordinilavRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowordinilavRow)
            Return rowordinilavRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidordinelav(ByVal idordinelav As Integer) As ordinilavRow
            Return CType(Me.Rows.Find(New Object() {idordinelav}),ordinilavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ordinilavDataTable = CType(MyBase.Clone,ordinilavDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ordinilavDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidordinelav = MyBase.Columns("idordinelav")
            Me.columnidarticolo = MyBase.Columns("idarticolo")
            Me.columncodlavoratore = MyBase.Columns("codlavoratore")
            Me.columncodimpresa = MyBase.Columns("codimpresa")
            Me.columntgiaccaest = MyBase.Columns("tgiaccaest")
            Me.columntgiaccainv = MyBase.Columns("tgiaccainv")
            Me.columntgiubest = MyBase.Columns("tgiubest")
            Me.columntgiubinv = MyBase.Columns("tgiubinv")
            Me.columntpantest = MyBase.Columns("tpantest")
            Me.columntpantinv = MyBase.Columns("tpantinv")
            Me.columnnscarpest = MyBase.Columns("nscarpest")
            Me.columnnscarpinv = MyBase.Columns("nscarpinv")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidordinelav = New Global.System.Data.DataColumn("idordinelav", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidordinelav)
            Me.columnidarticolo = New Global.System.Data.DataColumn("idarticolo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidarticolo)
            Me.columncodlavoratore = New Global.System.Data.DataColumn("codlavoratore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodlavoratore)
            Me.columncodimpresa = New Global.System.Data.DataColumn("codimpresa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodimpresa)
            Me.columntgiaccaest = New Global.System.Data.DataColumn("tgiaccaest", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntgiaccaest)
            Me.columntgiaccainv = New Global.System.Data.DataColumn("tgiaccainv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntgiaccainv)
            Me.columntgiubest = New Global.System.Data.DataColumn("tgiubest", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntgiubest)
            Me.columntgiubinv = New Global.System.Data.DataColumn("tgiubinv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntgiubinv)
            Me.columntpantest = New Global.System.Data.DataColumn("tpantest", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntpantest)
            Me.columntpantinv = New Global.System.Data.DataColumn("tpantinv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntpantinv)
            Me.columnnscarpest = New Global.System.Data.DataColumn("nscarpest", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnscarpest)
            Me.columnnscarpinv = New Global.System.Data.DataColumn("nscarpinv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnscarpinv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidordinelav}, true))
            Me.columnidordinelav.AutoIncrement = true
            Me.columnidordinelav.AutoIncrementSeed = -1
            Me.columnidordinelav.AutoIncrementStep = -1
            Me.columnidordinelav.AllowDBNull = false
            Me.columnidordinelav.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewordinilavRow() As ordinilavRow
            Return CType(Me.NewRow,ordinilavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ordinilavRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ordinilavRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ordinilavRowChanged(Me, New ordinilavRowChangeEvent(CType(e.Row,ordinilavRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ordinilavRowChanging(Me, New ordinilavRowChangeEvent(CType(e.Row,ordinilavRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ordinilavRowDeleted(Me, New ordinilavRowChangeEvent(CType(e.Row,ordinilavRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ordinilavRowDeleting(Me, New ordinilavRowChangeEvent(CType(e.Row,ordinilavRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveordinilavRow(ByVal row As ordinilavRow)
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
            attribute2.FixedValue = "ordinilavDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ordinigenDataTable
        Inherits Global.System.Data.TypedTableBase(Of ordinigenRow)
        
        Private columnidordinegen As Global.System.Data.DataColumn
        
        Private columncodimpresa As Global.System.Data.DataColumn
        
        Private columnanagrafica As Global.System.Data.DataColumn
        
        Private columnindirizzo As Global.System.Data.DataColumn
        
        Private columncap As Global.System.Data.DataColumn
        
        Private columncitta As Global.System.Data.DataColumn
        
        Private columnprov As Global.System.Data.DataColumn
        
        Private columndata As Global.System.Data.DataColumn
        
        Private columnidordine As Global.System.Data.DataColumn
        
        Private columntipo As Global.System.Data.DataColumn
        
        Private columnt1 As Global.System.Data.DataColumn
        
        Private columnt2 As Global.System.Data.DataColumn
        
        Private columnt3 As Global.System.Data.DataColumn
        
        Private columnt4 As Global.System.Data.DataColumn
        
        Private columnt5 As Global.System.Data.DataColumn
        
        Private columnt6 As Global.System.Data.DataColumn
        
        Private columnt7 As Global.System.Data.DataColumn
        
        Private columnt8 As Global.System.Data.DataColumn
        
        Private columnt9 As Global.System.Data.DataColumn
        
        Private columnt10 As Global.System.Data.DataColumn
        
        Private columnt11 As Global.System.Data.DataColumn
        
        Private columnt12 As Global.System.Data.DataColumn
        
        Private columnt13 As Global.System.Data.DataColumn
        
        Private columnt14 As Global.System.Data.DataColumn
        
        Private columnt15 As Global.System.Data.DataColumn
        
        Private columncodarticolo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ordinigen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idordinegenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidordinegen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codimpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodimpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property anagraficaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanagrafica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property indirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property capColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncitta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property provColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idordineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidordine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property t15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnt15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codarticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodarticolo
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ordinigenRow
            Get
                Return CType(Me.Rows(index),ordinigenRow)
            End Get
        End Property
        
        Public Event ordinigenRowChanging As ordinigenRowChangeEventHandler
        
        Public Event ordinigenRowChanged As ordinigenRowChangeEventHandler
        
        Public Event ordinigenRowDeleting As ordinigenRowChangeEventHandler
        
        Public Event ordinigenRowDeleted As ordinigenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddordinigenRow(ByVal row As ordinigenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddordinigenRow(ByVal parentimpreseRowByimprese_ordinigen As impreseRow, ByVal anagrafica As String, ByVal indirizzo As String, ByVal cap As Integer, ByVal citta As String, ByVal prov As String, ByVal data As Date, ByVal parentordiniRowByordini_ordinigen As ordiniRow, ByVal tipo As String, ByVal t1 As Integer, ByVal t2 As Integer, ByVal t3 As Integer, ByVal t4 As Integer, ByVal t5 As Integer, ByVal t6 As Integer, ByVal t7 As Integer, ByVal t8 As Integer, ByVal t9 As Integer, ByVal t10 As Integer, ByVal t11 As Integer, ByVal t12 As Integer, ByVal t13 As Integer, ByVal t14 As Integer, ByVal t15 As Integer, ByVal codarticolo As String) As ordinigenRow
            Dim rowordinigenRow As ordinigenRow = CType(Me.NewRow,ordinigenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, anagrafica, indirizzo, cap, citta, prov, data, Nothing, tipo, t1, t2, t3, t4, t5, t6, t7, t8 _
                        , t9, t10, t11, t12, t13, t14, t15, codarticolo}
            If (Not (parentimpreseRowByimprese_ordinigen) Is Nothing) Then
                columnValuesArray(1) = parentimpreseRowByimprese_ordinigen(0)
            End If
            If (Not (parentordiniRowByordini_ordinigen) Is Nothing) Then
                columnValuesArray(8) = parentordiniRowByordini_ordinigen(0)
            End If
            rowordinigenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowordinigenRow)
            Return rowordinigenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidordinegen(ByVal idordinegen As Integer) As ordinigenRow
            Return CType(Me.Rows.Find(New Object() {idordinegen}),ordinigenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ordinigenDataTable = CType(MyBase.Clone,ordinigenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ordinigenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidordinegen = MyBase.Columns("idordinegen")
            Me.columncodimpresa = MyBase.Columns("codimpresa")
            Me.columnanagrafica = MyBase.Columns("anagrafica")
            Me.columnindirizzo = MyBase.Columns("indirizzo")
            Me.columncap = MyBase.Columns("cap")
            Me.columncitta = MyBase.Columns("citta")
            Me.columnprov = MyBase.Columns("prov")
            Me.columndata = MyBase.Columns("data")
            Me.columnidordine = MyBase.Columns("idordine")
            Me.columntipo = MyBase.Columns("tipo")
            Me.columnt1 = MyBase.Columns("t1")
            Me.columnt2 = MyBase.Columns("t2")
            Me.columnt3 = MyBase.Columns("t3")
            Me.columnt4 = MyBase.Columns("t4")
            Me.columnt5 = MyBase.Columns("t5")
            Me.columnt6 = MyBase.Columns("t6")
            Me.columnt7 = MyBase.Columns("t7")
            Me.columnt8 = MyBase.Columns("t8")
            Me.columnt9 = MyBase.Columns("t9")
            Me.columnt10 = MyBase.Columns("t10")
            Me.columnt11 = MyBase.Columns("t11")
            Me.columnt12 = MyBase.Columns("t12")
            Me.columnt13 = MyBase.Columns("t13")
            Me.columnt14 = MyBase.Columns("t14")
            Me.columnt15 = MyBase.Columns("t15")
            Me.columncodarticolo = MyBase.Columns("codarticolo")
        End Sub
        
    End Class
    
End Class
