' Shows each anagrafica with the count of distinct workers linked to the order in
' ordini.currentOrder, and lets the user print that list. Load fills the impreseListPrint grid
' from the database. Button1 hands that same grid and a header to the print members, and prints
' once the dialog is confirmed. Button2 disposes the form.
Imports System.Data.OleDb

Public Class ordini_implist

    Private Sub ordini_implist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dbconn As New OleDbConnection(My.Settings.dbConnectionString)
        dbconn.Open()

        'estrae ogni dipendente presente nell'ordine una sola volta
        Dim queryString As String = "SELECT anagrafica,COUNT(anagrafica) AS ndip" _
            & " FROM ( Select anagrafica" _
            & " FROM(ordinigen) LEFT JOIN ordinilav ON ordinigen.codimpresa = ordinilav.codimpresa " _
            & " WHERE (ordinilav.idordine = ?)" _
            & " GROUP BY codlavoratore, anagrafica ORDER BY anagrafica) AS lavoratori" _
            & " GROUP BY anagrafica ORDER BY anagrafica"

        ' The inner query groups by codlavoratore and anagrafica to keep one row per worker, and
        ' the outer COUNT then counts those rows per anagrafica: two workers who each appear on
        ' three rows under the same anagrafica give ndip = 2, not 6.
        Dim dbadapt As New OleDbDataAdapter(queryString, dbconn)
        ' OleDb placeholders are positional, so this single parameter supplies the order id
        ' compared with ordinilav.idordine.
        dbadapt.SelectCommand.Parameters.AddWithValue("?", ordini.currentOrder)
        Dim impstable As New DataTable("ordiniTable")
        dbadapt.Fill(impstable)

        impreseListPrint.DataSource = impstable

        dbconn.Close()
        ' Puts the cursor on the ordini form back to the default once the list is loaded.
        ordini.Cursor = Cursors.Default
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim doc As New Drawing.Printing.PrintDocument

        doc.DocumentName = "Report Imprese"

        ' A new PrintDocument is built on every click, so these handlers are attached once per
        ' print.
        AddHandler doc.BeginPrint, AddressOf print.preparaStampa
        AddHandler doc.PrintPage, AddressOf print.inizioStampa


        ' The grid and header are assigned before doc.Print is called.
        print.tabellaDaStampare = impreseListPrint
        print.printHeader = "Imprese presenti nell'ordine"

        Dim finestra As New PrintDialog
        finestra.Document = doc

        Dim OK As DialogResult = finestra.ShowDialog

        ' Cancelling the dialog leaves the document unprinted.
        If OK = DialogResult.OK Then

            doc.Print()

        End If
    End Sub
End Class
