Option Strict Off
Option Explicit On

Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class taglieRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tgiaccaest() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletaglie.tgiaccaestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tgiaccaest' nella tabella 'taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaglie.tgiaccaestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tgiaccainv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletaglie.tgiaccainvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tgiaccainv' nella tabella 'taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaglie.tgiaccainvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tpantest() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletaglie.tpantestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tpantest' nella tabella 'taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaglie.tpantestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tpantinv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletaglie.tpantinvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tpantinv' nella tabella 'taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaglie.tpantinvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tgiubest() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletaglie.tgiubestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tgiubest' nella tabella 'taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaglie.tgiubestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tgiubinv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletaglie.tgiubinvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tgiubinv' nella tabella 'taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaglie.tgiubinvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nscarpest() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletaglie.nscarpestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'nscarpest' nella tabella 'taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaglie.nscarpestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nscarpinv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletaglie.nscarpinvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'nscarpinv' nella tabella 'taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaglie.nscarpinvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lavoratoriRow() As lavoratoriRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("imprese_taglie")),lavoratoriRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("imprese_taglie"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsannullatoNull() As Boolean
            Return Me.IsNull(Me.tabletaglie.annullatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetannullatoNull()
            Me(Me.tabletaglie.annullatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidlavoroNull() As Boolean
            Return Me.IsNull(Me.tabletaglie.idlavoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidlavoroNull()
            Me(Me.tabletaglie.idlavoroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstgiaccaestNull() As Boolean
            Return Me.IsNull(Me.tabletaglie.tgiaccaestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettgiaccaestNull()
            Me(Me.tabletaglie.tgiaccaestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstgiaccainvNull() As Boolean
            Return Me.IsNull(Me.tabletaglie.tgiaccainvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettgiaccainvNull()
            Me(Me.tabletaglie.tgiaccainvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstpantestNull() As Boolean
            Return Me.IsNull(Me.tabletaglie.tpantestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettpantestNull()
            Me(Me.tabletaglie.tpantestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstpantinvNull() As Boolean
            Return Me.IsNull(Me.tabletaglie.tpantinvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettpantinvNull()
            Me(Me.tabletaglie.tpantinvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstgiubestNull() As Boolean
            Return Me.IsNull(Me.tabletaglie.tgiubestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettgiubestNull()
            Me(Me.tabletaglie.tgiubestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstgiubinvNull() As Boolean
            Return Me.IsNull(Me.tabletaglie.tgiubinvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettgiubinvNull()
            Me(Me.tabletaglie.tgiubinvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnscarpestNull() As Boolean
            Return Me.IsNull(Me.tabletaglie.nscarpestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnscarpestNull()
            Me(Me.tabletaglie.nscarpestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnscarpinvNull() As Boolean
            Return Me.IsNull(Me.tabletaglie.nscarpinvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnscarpinvNull()
            Me(Me.tabletaglie.nscarpinvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetlavoriRows() As lavoriRow()
            If (Me.Table.ChildRelations("taglie_lavori") Is Nothing) Then
                Return New lavoriRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("taglie_lavori")),lavoriRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tipoimpresaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletipoimpresa As tipoimpresaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletipoimpresa = CType(Me.Table,tipoimpresaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idtipoimp() As String
            Get
                Return CType(Me(Me.tabletipoimpresa.idtipoimpColumn),String)
            End Get
            Set
                Me(Me.tabletipoimpresa.idtipoimpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tabletipoimpresa.descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione' nella tabella 'tipoimpresa' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletipoimpresa.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tabletipoimpresa.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tabletipoimpresa.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetimpreseRows() As impreseRow()
            If (Me.Table.ChildRelations("tipoimpresaimprese") Is Nothing) Then
                Return New impreseRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tipoimpresaimprese")),impreseRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class articoliRow
        Inherits Global.System.Data.DataRow
        
        Private tablearticoli As articoliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearticoli = CType(Me.Table,articoliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idarticolo() As Integer
            Get
                Return CType(Me(Me.tablearticoli.idarticoloColumn),Integer)
            End Get
            Set
                Me(Me.tablearticoli.idarticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idordine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearticoli.idordineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'idordine' nella tabella 'articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearticoli.idordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idlavoro() As String
            Get
                Try 
                    Return CType(Me(Me.tablearticoli.idlavoroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'idlavoro' nella tabella 'articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearticoli.idlavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcapoabb() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearticoli.idcapoabbColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'idcapoabb' nella tabella 'articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearticoli.idcapoabbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tablearticoli.descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione' nella tabella 'articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearticoli.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codarticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tablearticoli.codarticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codarticolo' nella tabella 'articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearticoli.codarticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property capoabbigliamentoRow() As capoabbigliamentoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{F3BEC76E-FF03-4CFE-AC39-DC241CDF1E46}")),capoabbigliamentoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{F3BEC76E-FF03-4CFE-AC39-DC241CDF1E46}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ordinigenRow() As ordinigenRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ordinigen_articoli")),ordinigenRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ordinigen_articoli"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidordineNull() As Boolean
            Return Me.IsNull(Me.tablearticoli.idordineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidordineNull()
            Me(Me.tablearticoli.idordineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidlavoroNull() As Boolean
            Return Me.IsNull(Me.tablearticoli.idlavoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidlavoroNull()
            Me(Me.tablearticoli.idlavoroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcapoabbNull() As Boolean
            Return Me.IsNull(Me.tablearticoli.idcapoabbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcapoabbNull()
            Me(Me.tablearticoli.idcapoabbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tablearticoli.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tablearticoli.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodarticoloNull() As Boolean
            Return Me.IsNull(Me.tablearticoli.codarticoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodarticoloNull()
            Me(Me.tablearticoli.codarticoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetordinilavRows() As ordinilavRow()
            If (Me.Table.ChildRelations("{09830E48-EB7A-496D-ABE8-0F663D1BDC43}") Is Nothing) Then
                Return New ordinilavRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{09830E48-EB7A-496D-ABE8-0F663D1BDC43}")),ordinilavRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class capoabbigliamentoRow
        Inherits Global.System.Data.DataRow
        
        Private tablecapoabbigliamento As capoabbigliamentoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecapoabbigliamento = CType(Me.Table,capoabbigliamentoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcapoabb() As Integer
            Get
                Return CType(Me(Me.tablecapoabbigliamento.idcapoabbColumn),Integer)
            End Get
            Set
                Me(Me.tablecapoabbigliamento.idcapoabbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tablecapoabbigliamento.descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione' nella tabella 'capoabbigliamento' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecapoabbigliamento.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecapoabbigliamento.tipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tipo' nella tabella 'capoabbigliamento' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecapoabbigliamento.tipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tablecapoabbigliamento.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tablecapoabbigliamento.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipoNull() As Boolean
            Return Me.IsNull(Me.tablecapoabbigliamento.tipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipoNull()
            Me(Me.tablecapoabbigliamento.tipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetarticoliRows() As articoliRow()
            If (Me.Table.ChildRelations("{F3BEC76E-FF03-4CFE-AC39-DC241CDF1E46}") Is Nothing) Then
                Return New articoliRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{F3BEC76E-FF03-4CFE-AC39-DC241CDF1E46}")),articoliRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ordiniRow
        Inherits Global.System.Data.DataRow
        
        Private tableordini As ordiniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableordini = CType(Me.Table,ordiniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idordine() As Integer
            Get
                Return CType(Me(Me.tableordini.idordineColumn),Integer)
            End Get
            Set
                Me(Me.tableordini.idordineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property anno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordini.annoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'anno' nella tabella 'ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordini.annoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stagione() As String
            Get
                Try 
                    Return CType(Me(Me.tableordini.stagioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stagione' nella tabella 'ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordini.stagioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ordn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordini.ordnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ordn' nella tabella 'ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordini.ordnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dataora() As Date
            Get
                Try 
                    Return CType(Me(Me.tableordini.dataoraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dataora' nella tabella 'ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordini.dataoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsannoNull() As Boolean
            Return Me.IsNull(Me.tableordini.annoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetannoNull()
            Me(Me.tableordini.annoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstagioneNull() As Boolean
            Return Me.IsNull(Me.tableordini.stagioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstagioneNull()
            Me(Me.tableordini.stagioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsordnNull() As Boolean
            Return Me.IsNull(Me.tableordini.ordnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetordnNull()
            Me(Me.tableordini.ordnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataoraNull() As Boolean
            Return Me.IsNull(Me.tableordini.dataoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataoraNull()
            Me(Me.tableordini.dataoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetordinigenRows() As ordinigenRow()
            If (Me.Table.ChildRelations("ordini_ordinigen") Is Nothing) Then
                Return New ordinigenRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ordini_ordinigen")),ordinigenRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ordinilavRow
        Inherits Global.System.Data.DataRow
        
        Private tableordinilav As ordinilavDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableordinilav = CType(Me.Table,ordinilavDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idordinelav() As Integer
            Get
                Return CType(Me(Me.tableordinilav.idordinelavColumn),Integer)
            End Get
            Set
                Me(Me.tableordinilav.idordinelavColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idarticolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableordinilav.idarticoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'idarticolo' nella tabella 'ordinilav' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableordinilav.idarticoloColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
