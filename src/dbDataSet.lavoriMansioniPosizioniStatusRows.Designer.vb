Option Strict Off
Option Explicit On

Partial Public Class dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lavoratoriRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property citta() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.cittaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'citta' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.cittaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prov() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.provColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prov' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.provColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codfisc() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.codfiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codfisc' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.codfiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property luogonasc() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.luogonascColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'luogonasc' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.luogonascColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datanasc() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.datanascColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'datanasc' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.datanascColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dataassunz() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.dataassunzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dataassunz' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.dataassunzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idposizione() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.idposizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'idposizione' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.idposizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idmansione() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.idmansioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'idmansione' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.idmansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opimp() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.opimpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'opimp' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.opimpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oreabb() As Double
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.oreabbColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'oreabb' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.oreabbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property snabb() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.snabbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'snabb' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.snabbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property updated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.updatedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'updated' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.updatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property anagrimp() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.anagrimpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'anagrimp' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.anagrimpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lavoro() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavoratori.lavoroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'lavoro' nella tabella 'lavoratori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavoratori.lavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property impreseRow() As impreseRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("impreselavoratori")),impreseRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("impreselavoratori"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mansioniRow() As mansioniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("mansionilavoratori")),mansioniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("mansionilavoratori"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property posizioniRow() As posizioniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("posizionilavoratori")),posizioniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("posizionilavoratori"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodimpresaNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.codimpresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodimpresaNull()
            Me(Me.tablelavoratori.codimpresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsannullatoNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.annullatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetannullatoNull()
            Me(Me.tablelavoratori.annullatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsanagraficaNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.anagraficaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetanagraficaNull()
            Me(Me.tablelavoratori.anagraficaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsindirizzoNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.indirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetindirizzoNull()
            Me(Me.tablelavoratori.indirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscapNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.capColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcapNull()
            Me(Me.tablelavoratori.capColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscittaNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.cittaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcittaNull()
            Me(Me.tablelavoratori.cittaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprovNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.provColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprovNull()
            Me(Me.tablelavoratori.provColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodfiscNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.codfiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodfiscNull()
            Me(Me.tablelavoratori.codfiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsluogonascNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.luogonascColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetluogonascNull()
            Me(Me.tablelavoratori.luogonascColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatanascNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.datanascColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatanascNull()
            Me(Me.tablelavoratori.datanascColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataassunzNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.dataassunzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataassunzNull()
            Me(Me.tablelavoratori.dataassunzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidposizioneNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.idposizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidposizioneNull()
            Me(Me.tablelavoratori.idposizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidmansioneNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.idmansioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidmansioneNull()
            Me(Me.tablelavoratori.idmansioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsopimpNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.opimpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetopimpNull()
            Me(Me.tablelavoratori.opimpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoreabbNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.oreabbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoreabbNull()
            Me(Me.tablelavoratori.oreabbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssnabbNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.snabbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsnabbNull()
            Me(Me.tablelavoratori.snabbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsupdatedNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.updatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetupdatedNull()
            Me(Me.tablelavoratori.updatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsanagrimpNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.anagrimpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetanagrimpNull()
            Me(Me.tablelavoratori.anagrimpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslavoroNull() As Boolean
            Return Me.IsNull(Me.tablelavoratori.lavoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlavoroNull()
            Me(Me.tablelavoratori.lavoroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettaglieRows() As taglieRow()
            If (Me.Table.ChildRelations("imprese_taglie") Is Nothing) Then
                Return New taglieRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("imprese_taglie")),taglieRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class lavoriRow
        Inherits Global.System.Data.DataRow
        
        Private tablelavori As lavoriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelavori = CType(Me.Table,lavoriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idlavoro() As String
            Get
                Return CType(Me(Me.tablelavori.idlavoroColumn),String)
            End Get
            Set
                Me(Me.tablelavori.idlavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tablelavori.descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione' nella tabella 'lavori' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelavori.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taglieRow() As taglieRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("taglie_lavori")),taglieRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("taglie_lavori"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tablelavori.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tablelavori.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class mansioniRow
        Inherits Global.System.Data.DataRow
        
        Private tablemansioni As mansioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemansioni = CType(Me.Table,mansioniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idmansione() As String
            Get
                Return CType(Me(Me.tablemansioni.idmansioneColumn),String)
            End Get
            Set
                Me(Me.tablemansioni.idmansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tablemansioni.descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione' nella tabella 'mansioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemansioni.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tablemansioni.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tablemansioni.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetlavoratoriRows() As lavoratoriRow()
            If (Me.Table.ChildRelations("mansionilavoratori") Is Nothing) Then
                Return New lavoratoriRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("mansionilavoratori")),lavoratoriRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class posizioniRow
        Inherits Global.System.Data.DataRow
        
        Private tableposizioni As posizioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableposizioni = CType(Me.Table,posizioniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idposizione() As String
            Get
                Return CType(Me(Me.tableposizioni.idposizioneColumn),String)
            End Get
            Set
                Me(Me.tableposizioni.idposizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableposizioni.descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione' nella tabella 'posizioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableposizioni.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vestiario() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableposizioni.vestiarioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'vestiario' nella tabella 'posizioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableposizioni.vestiarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableposizioni.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tableposizioni.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvestiarioNull() As Boolean
            Return Me.IsNull(Me.tableposizioni.vestiarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvestiarioNull()
            Me(Me.tableposizioni.vestiarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetlavoratoriRows() As lavoratoriRow()
            If (Me.Table.ChildRelations("posizionilavoratori") Is Nothing) Then
                Return New lavoratoriRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("posizionilavoratori")),lavoratoriRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class statusRow
        Inherits Global.System.Data.DataRow
        
        Private tablestatus As statusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestatus = CType(Me.Table,statusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idsospensione() As String
            Get
                Return CType(Me(Me.tablestatus.idsospensioneColumn),String)
            End Get
            Set
                Me(Me.tablestatus.idsospensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione' nella tabella 'status' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tablestatus.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tablestatus.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetimpreseRows() As impreseRow()
            If (Me.Table.ChildRelations("statusimprese") Is Nothing) Then
                Return New impreseRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("statusimprese")),impreseRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class taglieRow
        Inherits Global.System.Data.DataRow
        
        Private tabletaglie As taglieDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletaglie = CType(Me.Table,taglieDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codlavoratore() As Integer
            Get
                Return CType(Me(Me.tabletaglie.codlavoratoreColumn),Integer)
            End Get
            Set
                Me(Me.tabletaglie.codlavoratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property annullato() As String
            Get
                Try 
                    Return CType(Me(Me.tabletaglie.annullatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'annullato' nella tabella 'taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaglie.annullatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idlavoro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletaglie.idlavoroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'idlavoro' nella tabella 'taglie' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaglie.idlavoroColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
