Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Printing

Public Class lavoratori_ordini
    ''' <summary>
    ''' Holds the worker name read in Load. It is reused in the print header and stays empty if the
    ''' worker has no orders.
    ''' </summary>
    Dim strheader As String = ""

    Private Sub lavoratori_ordini_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim vCn As OleDbConnection
        vCn = New OleDbConnection(My.Settings.dbConnectionString)

        Dim idlav As Integer = lavoratori_edit.currentLav

        ' apre la connessione al database
        vCn.Open()

        ' Popola il datagrid con gli ordini associati al lavoratore selezionato
        Dim query As String = "SELECT lavoratori.anagrafica AS lavanagr, articoli.codarticolo, articoli.descrizione, ordinilav.taglia, imprese.anagrafica AS impresa, ordini.anno, ordini.stagione, ordini.ordn FROM (((ordinilav LEFT JOIN imprese ON ordinilav.codimpresa = imprese.codimpresa) LEFT JOIN articoli ON ordinilav.idarticolo = articoli.idarticolo) LEFT JOIN ordini ON ordinilav.idordine = ordini.idordine) LEFT JOIN lavoratori ON ordinilav.codlavoratore = lavoratori.codlavoratore WHERE ordinilav.codlavoratore = " & idlav & " ORDER BY ordini.anno DESC, ordini.ordn DESC, articoli.descrizione"
        Dim vDaDoc As OleDbDataAdapter
        vDaDoc = New OleDbDataAdapter(query, vCn)
        
        Dim vTable As System.Data.DataTable = New System.Data.DataTable("articoliTable")
        vDaDoc.Fill(vTable)

        ' Grid columns bind by DataPropertyName to the query's column names and aliases (lavanagr,
        ' impresa). Renaming one in the SQL leaves its column blank.
        impOrdiniList.DataSource = vTable

        ' Formatta la stagione
        For y As Integer = 0 To impOrdiniList.Rows.Count - 1
            ' Cells(6) is the Stagione column, counting the hidden lavanagr column at index 0.
            ' Only "E" becomes "Estate"; every other value is shown as "Inverno", and a row with
            ' no order keeps it empty.
            Dim tmpstagione As String = Convert.ToString(impOrdiniList.Rows(y).Cells(6).Value)
            If tmpstagione = "E" Then
                tmpstagione = "Estate"
            ElseIf tmpstagione <> "" Then
                tmpstagione = "Inverno"
            End If
            impOrdiniList.Rows(y).Cells(6).Value = tmpstagione
        Next

        ' The same query runs again only to read the worker name from its first row. With no
        ' orders, Read returns False and the title keeps no name.
        Dim vCmd2 As OleDbCommand
        vCmd2 = New OleDbCommand(query, vCn)

        Dim vDr As OleDbDataReader
        vDr = vCmd2.ExecuteReader()
        If (vDr.Read()) Then
            ' modifica il titolo con il nome del lavoratore
            strheader = vDr.Item("lavanagr")
            Me.Text = Me.Text & " " & strheader
        End If
        vCn.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Stampa del contenuto della tabella

        Dim stampa As New PrintDocument
        stampa.DocumentName = "Articoli consegnati"
        ' The handlers read tabellaDaStampare and printHeader. Both are set before ShowDialog,
        ' which is when the preview renders the pages.
        AddHandler stampa.BeginPrint, AddressOf print.preparaStampa
        AddHandler stampa.PrintPage, AddressOf print.inizioStampa

        print.tabellaDaStampare = Me.impOrdiniList
        print.printHeader = "Articoli consegnati a " & strheader

        Dim previewDialog As New PrintPreviewDialog 'Dichiaro la finestra di anteprima

        previewDialog.Document = stampa 'Associo il documento
        previewDialog.ShowDialog() 'Mostro il Dialog

    End Sub
End Class
