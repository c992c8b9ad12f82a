Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ordinilavRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codlavoratore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinilav.codlavoratoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codlavoratore' nella tabella 'ordinilav' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinilav.codlavoratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codimpresa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinilav.codimpresaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codimpresa' nella tabella 'ordinilav' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinilav.codimpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tgiaccaest() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinilav.tgiaccaestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tgiaccaest' nella tabella 'ordinilav' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinilav.tgiaccaestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tgiaccainv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinilav.tgiaccainvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tgiaccainv' nella tabella 'ordinilav' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinilav.tgiaccainvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tgiubest() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinilav.tgiubestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tgiubest' nella tabella 'ordinilav' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinilav.tgiubestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tgiubinv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinilav.tgiubinvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tgiubinv' nella tabella 'ordinilav' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinilav.tgiubinvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tpantest() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinilav.tpantestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tpantest' nella tabella 'ordinilav' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinilav.tpantestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tpantinv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinilav.tpantinvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tpantinv' nella tabella 'ordinilav' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinilav.tpantinvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nscarpest() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinilav.nscarpestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'nscarpest' nella tabella 'ordinilav' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinilav.nscarpestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nscarpinv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinilav.nscarpinvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'nscarpinv' nella tabella 'ordinilav' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinilav.nscarpinvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property articoliRow() As articoliRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{09830E48-EB7A-496D-ABE8-0F663D1BDC43}")),articoliRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{09830E48-EB7A-496D-ABE8-0F663D1BDC43}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidarticoloNull() As Boolean
            Return Me.IsNull(Me.tableordinilav.idarticoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidarticoloNull()
            Me(Me.tableordinilav.idarticoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodlavoratoreNull() As Boolean
            Return Me.IsNull(Me.tableordinilav.codlavoratoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodlavoratoreNull()
            Me(Me.tableordinilav.codlavoratoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodimpresaNull() As Boolean
            Return Me.IsNull(Me.tableordinilav.codimpresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodimpresaNull()
            Me(Me.tableordinilav.codimpresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstgiaccaestNull() As Boolean
            Return Me.IsNull(Me.tableordinilav.tgiaccaestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettgiaccaestNull()
            Me(Me.tableordinilav.tgiaccaestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstgiaccainvNull() As Boolean
            Return Me.IsNull(Me.tableordinilav.tgiaccainvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettgiaccainvNull()
            Me(Me.tableordinilav.tgiaccainvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstgiubestNull() As Boolean
            Return Me.IsNull(Me.tableordinilav.tgiubestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettgiubestNull()
            Me(Me.tableordinilav.tgiubestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstgiubinvNull() As Boolean
            Return Me.IsNull(Me.tableordinilav.tgiubinvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettgiubinvNull()
            Me(Me.tableordinilav.tgiubinvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstpantestNull() As Boolean
            Return Me.IsNull(Me.tableordinilav.tpantestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettpantestNull()
            Me(Me.tableordinilav.tpantestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstpantinvNull() As Boolean
            Return Me.IsNull(Me.tableordinilav.tpantinvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettpantinvNull()
            Me(Me.tableordinilav.tpantinvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnscarpestNull() As Boolean
            Return Me.IsNull(Me.tableordinilav.nscarpestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnscarpestNull()
            Me(Me.tableordinilav.nscarpestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnscarpinvNull() As Boolean
            Return Me.IsNull(Me.tableordinilav.nscarpinvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnscarpinvNull()
            Me(Me.tableordinilav.nscarpinvColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ordinigenRow
        Inherits Global.System.Data.DataRow
        
        Private tableordinigen As ordinigenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableordinigen = CType(Me.Table,ordinigenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idordinegen() As Integer
            Get
                Return CType(Me(Me.tableordinigen.idordinegenColumn),Integer)
            End Get
            Set
                Me(Me.tableordinigen.idordinegenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codimpresa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.codimpresaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codimpresa' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.codimpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property anagrafica() As String
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.anagraficaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'anagrafica' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.anagraficaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.indirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'indirizzo' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.indirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cap() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.capColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cap' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.capColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property citta() As String
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.cittaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'citta' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.cittaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prov() As String
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.provColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prov' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'data' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idordine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.idordineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'idordine' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.idordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.tipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tipo' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.tipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.t1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 't1' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.t1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.t2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 't2' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.t2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.t3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 't3' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.t3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.t4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 't4' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.t4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.t5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 't5' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.t5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.t6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 't6' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.t6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.t7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 't7' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.t7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.t8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 't8' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.t8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.t9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 't9' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.t9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.t10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 't10' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.t10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.t11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 't11' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.t11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.t12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 't12' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.t12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.t13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 't13' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.t13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t14() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.t14Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 't14' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.t14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t15() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.t15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 't15' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.t15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codarticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableordinigen.codarticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codarticolo' nella tabella 'ordinigen' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinigen.codarticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property impreseRow() As impreseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("imprese_ordinigen")),impreseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("imprese_ordinigen"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ordiniRow() As ordiniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ordini_ordinigen")),ordiniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ordini_ordinigen"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodimpresaNull() As Boolean
            Return Me.IsNull(Me.tableordinigen.codimpresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodimpresaNull()
            Me(Me.tableordinigen.codimpresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsanagraficaNull() As Boolean
            Return Me.IsNull(Me.tableordinigen.anagraficaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetanagraficaNull()
            Me(Me.tableordinigen.anagraficaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsindirizzoNull() As Boolean
            Return Me.IsNull(Me.tableordinigen.indirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetindirizzoNull()
            Me(Me.tableordinigen.indirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
