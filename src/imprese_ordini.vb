Public Class imprese_ordini
    Dim strheader
    Private Sub imprese_ordini_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' definisce la connessione
        Dim conn As New OleDb.OleDbConnection(My.Settings.dbConnectionString)

        ' The company id comes from imprese_edit.currentImp and is read once, when the window
        ' loads.
        Dim nImpresa As Integer = imprese_edit.currentImp

        conn.Open()

        ' RIGHT JOIN keeps every ordinigen row of the company, even with no matching order, so
        ' anno, stagione and ordn can be empty. Each row takes its own article, once however many
        ' trades share the code.
        Dim sqlstr As String = "SELECT DISTINCT " & _
            "ordinigen.anagrafica, " & _
            "articoli.codarticolo, " & _
            "articoli.descrizione, " & _
            "ordinigen.totale, " & _
            "ordini.anno, " & _
            "ordini.stagione, " & _
            "ordini.ordn " & _
        "FROM " & _
            "(ordini " & _
        "RIGHT JOIN ordinigen " & _
        "ON ordini.idordine = ordinigen.idordine) " & _
        "LEFT JOIN articoli " & _
        "ON ordini.idordine = articoli.idordine AND ordinigen.codarticolo = articoli.codarticolo " & _
        "WHERE " & _
            "ordinigen.codimpresa=" & nImpresa & " " & _
        "ORDER BY " & _
            "ordini.anno DESC, " & _
            "ordini.ordn DESC, " & _
            "articoli.descrizione"
        
        Dim oleDbAdap As New OleDb.OleDbDataAdapter(sqlstr, conn) 'crea le tabelle

        Dim Articoli As New DataTable("articoliTable")

        oleDbAdap.Fill(Articoli) 'riempi la tabella

        impOrdiniList.DataSource = Articoli 'prendi i dati dalla tabella Articoli e caricali nel datagrid

        Dim i As Integer
        ' Cells(5) is the Stagione column by its position in the designer, so adding or moving
        ' columns there changes this index. Any code other than "E" is shown as "Inverno"; a row
        ' with no order keeps it empty.
        For i = 0 To impOrdiniList.Rows.Count - 1
            Dim stagione As String
            stagione = Convert.ToString(impOrdiniList.Rows(i).Cells(5).Value)
            If stagione = "E" Then
                stagione = "Estate"
            ElseIf stagione <> "" Then
                stagione = "Inverno"
            End If
            impOrdiniList.Rows(i).Cells(5).Value = stagione
        Next

        ' Start the script that prepares the top header in the window
        Dim cm As New OleDb.OleDbCommand(sqlstr, conn)
        Dim dr As OleDb.OleDbDataReader
        dr = cm.ExecuteReader
        If (dr.Read) Then
            strheader = dr("anagrafica")
            Me.Text += " " & strheader
        End If
        conn.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim docPrint As New System.Drawing.Printing.PrintDocument
        Dim frmpre As New Windows.Forms.PrintPreviewDialog

        docPrint.DocumentName = "Articoli consegnati"
        AddHandler docPrint.BeginPrint, AddressOf print.preparaStampa
        AddHandler docPrint.PrintPage, AddressOf print.inizioStampa

        ' The print handlers read these shared values, so they are set before the preview dialog
        ' renders the pages.
        print.tabellaDaStampare = impOrdiniList
        print.printHeader = "Articoli consegnati ai lavoratori dell'impresa " & strheader
        frmpre.Document = docPrint
        frmpre.ShowDialog()
    End Sub
End Class
