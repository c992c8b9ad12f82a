Imports System.Data.OleDb

Namespace dbDataSetTableAdapters

    ''' <summary>
    ''' What the table adapters share: ClearBeforeFill and a Fill that runs the adapter's SELECT on
    ''' My.Settings.dbConnectionString.
    ''' </summary>
    Public MustInherit Class dbTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' When True, which is the default, FillTable empties the table first, so each fill
        ''' replaces the rows instead of adding to them; with False the new rows join those already
        ''' there.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' Each subclass returns its own fixed SELECT here, and FillTable builds a new adapter from
        ''' it on every fill.
        ''' </summary>
        Protected MustOverride ReadOnly Property SelectText As String

        ''' <summary>
        ''' Returns the number of rows the adapter added. The connection is created closed, so
        ''' OleDbDataAdapter.Fill opens it for the read and closes it again, adds any column the
        ''' table lacks under the name the reader gives, and ends with AcceptChanges, so the loaded
        ''' rows count as unchanged.
        ''' </summary>
        Protected Function FillTable(ByVal dataTable As DataTable) As Integer
            If Me.ClearBeforeFill Then dataTable.Clear()
            Dim adapter As New OleDbDataAdapter(SelectText, New OleDbConnection(My.Settings.dbConnectionString))
            Return adapter.Fill(dataTable)
        End Function
    End Class

    Public Class impreseTableAdapter
        Inherits dbTableAdapter

        Protected Overrides ReadOnly Property SelectText As String
            Get
                ' The two descrizione columns are aliased as DescrStatus and DescrTipoimpresa, so
                ' each reaches the table under its own name. The LEFT JOINs keep a company whose
                ' idsospensione or idtipoimp matches no row, with null in the matching alias.
                Return "SELECT imprese.codimpresa, imprese.annullato, imprese.anagrafica, imprese.indirizzo, imprese.cap, imprese.citta, imprese.prov, imprese.codfisc, imprese.piva, imprese.idtipoimp, imprese.idsospensione, status.descrizione AS DescrStatus, tipoimpresa.descrizione AS DescrTipoimpresa " & _
                       "FROM (imprese LEFT JOIN status ON imprese.idsospensione = status.idsospensione) LEFT JOIN tipoimpresa ON imprese.idtipoimp = tipoimpresa.idtipoimp"
            End Get
        End Property

        ''' <summary>
        ''' The typed parameter only fixes which DataTable this adapter accepts; the work is
        ''' FillTable's.
        ''' </summary>
        Public Function Fill(ByVal dataTable As dbDataSet.impreseDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class lavoratoriTableAdapter
        Inherits dbTableAdapter

        Protected Overrides ReadOnly Property SelectText As String
            Get
                ' The LEFT JOINs keep every worker: one with no company gets a null anagrimp, and
                ' one with no taglie row gets a null lavoro. A worker appears once for each of its
                ' taglie rows; lavoratori_new deletes a worker's taglie before inserting one.
                Return "SELECT lavoratori.codlavoratore, lavoratori.codimpresa, lavoratori.annullato, lavoratori.anagrafica, lavoratori.indirizzo, lavoratori.cap, lavoratori.citta, lavoratori.prov, lavoratori.codfisc, lavoratori.luogonasc, lavoratori.datanasc, lavoratori.dataassunz, lavoratori.idposizione, lavoratori.idmansione, lavoratori.opimp, lavoratori.oreabb, lavoratori.snabb, lavoratori.updated, imprese.anagrafica AS anagrimp, lavori.descrizione AS lavoro " & _
                       "FROM (lavoratori LEFT JOIN imprese ON lavoratori.codimpresa = imprese.codimpresa) LEFT JOIN (taglie LEFT JOIN lavori ON taglie.idlavoro = lavori.idlavoro) ON lavoratori.codlavoratore = taglie.codlavoratore"
            End Get
        End Property

        Public Function Fill(ByVal dataTable As dbDataSet.lavoratoriDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class lavoriTableAdapter
        Inherits dbTableAdapter

        Protected Overrides ReadOnly Property SelectText As String
            Get
                ' lavoratori_new fills this table and then puts an empty row at index 0 above the
                ' database rows.
                Return "SELECT idlavoro, descrizione FROM lavori"
            End Get
        End Property

        Public Function Fill(ByVal dataTable As dbDataSet.lavoriDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class mansioniTableAdapter
        Inherits dbTableAdapter

        Protected Overrides ReadOnly Property SelectText As String
            Get
                Return "SELECT idmansione, descrizione FROM mansioni"
            End Get
        End Property

        Public Function Fill(ByVal dataTable As dbDataSet.mansioniDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class posizioniTableAdapter
        Inherits dbTableAdapter

        Protected Overrides ReadOnly Property SelectText As String
            Get
                Return "SELECT idposizione, descrizione, vestiario FROM posizioni"
            End Get
        End Property

        Public Function Fill(ByVal dataTable As dbDataSet.posizioniDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class statusTableAdapter
        Inherits dbTableAdapter

        Protected Overrides ReadOnly Property SelectText As String
            Get
                Return "SELECT idsospensione, descrizione FROM status"
            End Get
        End Property

        Public Function Fill(ByVal dataTable As dbDataSet.statusDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class tipoimpresaTableAdapter
        Inherits dbTableAdapter

        Protected Overrides ReadOnly Property SelectText As String
            Get
                Return "SELECT idtipoimp, descrizione FROM tipoimpresa"
            End Get
        End Property

        ''' <summary>
        ''' This Fill follows the same pattern as the other adapters: the typed table picks the
        ''' target, and FillTable clears it (if asked), reads and counts.
        ''' </summary>
        Public Function Fill(ByVal dataTable As dbDataSet.tipoimpresaDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace
