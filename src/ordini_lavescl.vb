' Lists every worker in lavoratori that has no row in ordinilav for the order in
' ordini.currentOrder, and lets the user print that list. Load fills the lavesclListPrint grid.
' Button1 passes that grid and a header to the print members, and prints once the dialog is
' confirmed. Button2 disposes the form.
Imports System.Data.OleDb

Public Class ordini_lavescl

    Private Sub ordini_lavescl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dbconn As New OleDbConnection(My.Settings.dbConnectionString)
        dbconn.Open()

        'ottiene i lavoratori non presenti nell'ordine
        Dim queryString As String = "SELECT codlavoratore,anagrafica,annullato,idposizione,oreabb,snabb" _
            & " FROM lavoratori WHERE lavoratori.codlavoratore" _
            & " NOT IN (SELECT ordinilav.codlavoratore FROM ordinilav WHERE ordinilav.idordine = ?" _
            & " GROUP BY ordinilav.codlavoratore)" _
            & " ORDER BY lavoratori.anagrafica"

        ' The subquery collects the worker codes of the current order, grouped so each appears
        ' once. A worker is kept only when his code is absent from that set, so an order with no
        ' workers lists every worker, sorted by anagrafica.
        Dim dbadapt As New OleDbDataAdapter(queryString, dbconn)
        ' Supplies the order id for the single positional ? inside the subquery.
        dbadapt.SelectCommand.Parameters.AddWithValue("?", ordini.currentOrder)
        Dim lavtable As New DataTable("ordiniLavTable")
        dbadapt.Fill(lavtable)

        lavesclListPrint.DataSource = lavtable

        dbconn.Close()
        ' Puts the ordini form's cursor back to the default after the grid is filled.
        ordini.Cursor = Cursors.Default
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim doc As New Drawing.Printing.PrintDocument

        doc.DocumentName = "Report Lavoratori"

        AddHandler doc.BeginPrint, AddressOf print.preparaStampa
        AddHandler doc.PrintPage, AddressOf print.inizioStampa


        ' The grid and header are set before doc.Print, so they are in place when printing starts.
        print.tabellaDaStampare = lavesclListPrint
        print.printHeader = "Elenco lavoratori esclusi dall'ordine"

        Dim finestra As New PrintDialog
        finestra.Document = doc

        Dim OK As DialogResult = finestra.ShowDialog

        ' Printing happens only when the user confirms the dialog.
        If OK = DialogResult.OK Then

            doc.Print()

        End If


    End Sub
End Class
