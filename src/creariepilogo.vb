' Builds a PDF summary of sizes for the current order while the form loads, then closes the form.
' It reads the order header over OleDb, then runs a grouped query that returns, for each article
' and size, a count of order lines, sorted by article code so that all rows for one code arrive
' together. Each article gets a bold description paragraph followed by two 17-column tables, one
' of grey size labels and one of quantities, ending with a total cell and blank filler cells. The
' file is written under the ordini folder and opened with showPdf.
Imports System.Data.OleDb
Imports System.IO
Imports iTextSharp.text.pdf
Imports iTextSharp.text


Public Class creariepilogo

    ''' <summary>
    ''' Returns True as an Object once the steps finish; the Load handler ignores the value, and the
    ''' form closes itself whether or not a PDF was written.
    ''' </summary>
    Private Function generaRiepilogoTaglie()

        Dim currid As Integer = ordini.currentOrder

        ' An id of zero or less means no order is selected, so no query runs and no file is made.
        If currid > 0 Then

        Dim cella As PdfPCell
        Dim frase As Phrase
        Dim dbConnection As New System.Data.OleDb.OleDbConnection(My.Settings.dbConnectionString)
        dbConnection.Open()
        Dim sqlstr As String


        ' leggo la testata dell'ordine e memorizzo l'intestazione
        ' ---------------------------------------------------------------------------------
        Dim dbCommand As OleDbCommand
        Dim dbReader As OleDbDataReader
        sqlstr = "SELECT * FROM ordini WHERE idordine = " & currid
        dbCommand = New System.Data.OleDb.OleDbCommand(sqlstr, dbConnection)
        dbReader = dbCommand.ExecuteReader()
        Dim intestazioneordine As String = ""
        If dbReader.Read() Then
            Dim stagione As String
            ' Any stagione value other than "E" prints as Inverno; if no order row is found, the
            ' header line stays empty.
            If dbReader("stagione") = "E" Then
                stagione = "Estate"
            Else
                stagione = "Inverno"
            End If
            intestazioneordine = "Ordine n. " & dbReader("ordn") & " - Stagione " & stagione & " - Anno " & dbReader("anno") & " - Data generazione " & dbReader("dataora")
        End If
        dbReader.Close()
        ' ---------------------------------------------------------------------------------

        Dim colonne As Integer
        Dim contacol As Integer

        ' Count(ordinilav.taglia) counts the order lines for each article and size, so somma is a
        ' number of pieces rather than a stored quantity. Ordering by codarticolo keeps each
        ' article's rows together, which the code-change test in the loop depends on. Because tipo
        ' is also grouped, one size can come back in more than one row.
        sqlstr = "SELECT articoli.codarticolo, ordinilav.taglia, Count(ordinilav.taglia) AS somma, articoli.descrizione, ordinilav.tipo" & _
                  " FROM ordinilav LEFT JOIN articoli ON ordinilav.idarticolo = articoli.idarticolo" & _
                  " WHERE(((ordinilav.idordine) = " & currid & "))" & _
                  " GROUP BY articoli.codarticolo, ordinilav.taglia, articoli.descrizione, ordinilav.tipo" & _
                  " ORDER BY articoli.codarticolo, ordinilav.taglia"
        dbCommand = New System.Data.OleDb.OleDbCommand(sqlstr, dbConnection)
        dbReader = dbCommand.ExecuteReader()

        ' file di exp grafica con pdf
        ' -------------------------------------------------------------------------------------------
        Dim doc As New Document(PageSize.A4, 20, 20, 20, 20)
        Dim destinazione As String
        ' For order 42 this gives ordini/ord000042_tgl.pdf, relative to the working directory, and
        ' FileMode.Create overwrites any earlier file. The showPdf call rebuilds the same path, so
        ' change both together.
        destinazione = "ordini/ord" & currid.ToString.PadLeft(6, "0") & "_tgl.pdf"
        Dim writer As PdfWriter
        writer = PdfWriter.GetInstance(doc, New FileStream(destinazione, FileMode.Create))
        Dim frasetta As Paragraph = Nothing
        Dim myColor As BaseColor
        cella = Nothing
        frase = Nothing
        ' Each article gets a pair of tables with this many columns: table holds the labels and
        ' sizes, and table2 holds the matching quantities, cell by cell.
        colonne = 17
        Dim table As New PdfPTable(colonne)
        table.WidthPercentage = 100
        table.SpacingBefore = 5

        Dim table2 As New PdfPTable(colonne)
        table2.WidthPercentage = 100
        table2.SpacingAfter = 10

        Dim cellaVuota As New PdfPCell
        cellaVuota.Border = 0
        cellaVuota.BackgroundColor = New BaseColor(255, 255, 255)

        ' inizio stampa pdf
        ' ------------------------------------------------------------------
        myColor = New BaseColor(220, 220, 220)
        Dim coddamettere As String = ""
        contacol = 0
        Dim totqtaart As Integer = 0
        Dim i, x As Integer
        doc.Open()

        ' intestazione documento
        ' -----------------------------------------------------------------------------
        frasetta = New Paragraph("RIEPILOGO TAGLIE ARTICOLI", New iTextSharp.text.Font(FontFactory.GetFont("ARIAL", 10, iTextSharp.text.Font.BOLD)))
        frasetta.SpacingAfter = 3
        doc.Add(frasetta)
        frasetta = New Paragraph(intestazioneordine, New iTextSharp.text.Font(FontFactory.GetFont("ARIAL", 8)))
        frasetta.SpacingAfter = 25
        doc.Add(frasetta)
        While dbReader.Read()

            ' coddamettere starts empty, so the first row opens an article without printing a
            ' total; after that, each new code first closes the previous article.
            If coddamettere <> dbReader("codarticolo") Then

                ' scrivo la riga col totale articoli
                If coddamettere <> "" Then
                    frasetta = New Paragraph("Tot", New iTextSharp.text.Font(FontFactory.GetFont("ARIAL", 8, iTextSharp.text.Font.BOLD)))
                    cella = New PdfPCell(frasetta)
                    cella.BackgroundColor = myColor
                    table.AddCell(cella)
                    frasetta = New Paragraph(totqtaart, New iTextSharp.text.Font(FontFactory.GetFont("ARIAL", 8, iTextSharp.text.Font.NORMAL)))
                    cella = New PdfPCell(frasetta)
                    table2.AddCell(cella)

                    ' Adds blank cells to both tables; for an article with 3 sizes, contacol is 3
                    ' and i runs from 3 to 15, adding 13 blanks to each table.
                    If contacol < colonne - 1 Then
                        For i = contacol To colonne - 2
                            table.AddCell(cellaVuota)
                            table2.AddCell(cellaVuota)
                        Next
                    End If
                    doc.Add(table)
                    doc.Add(table2)
                    ' New tables are needed because the finished ones were already added to the
                    ' document; contacol and totqtaart also restart for the next article.
                    table = New PdfPTable(colonne)
                    table.WidthPercentage = 100
                    table.SpacingBefore = 5

                    table2 = New PdfPTable(colonne)
                    table2.WidthPercentage = 100
                    table2.SpacingAfter = 10

                    contacol = 0
                    totqtaart = 0
                End If


                'stampo la descrizione del nuovo articolo
                frasetta = New Paragraph("cod. " & dbReader("codarticolo") & " - " & dbReader("descrizione") & vbNewLine, New iTextSharp.text.Font(FontFactory.GetFont("ARIAL", 8, iTextSharp.text.Font.BOLD)))
                doc.Add(frasetta)

                frasetta = New Paragraph("Taglia", New iTextSharp.text.Font(FontFactory.GetFont("ARIAL", 8, iTextSharp.text.Font.BOLD)))
                cella = New PdfPCell(frasetta)

                cella.BackgroundColor = myColor
                table.AddCell(cella)

                frasetta = New Paragraph("Qta", New iTextSharp.text.Font(FontFactory.GetFont("ARIAL", 8, iTextSharp.text.Font.BOLD)))
                cella = New PdfPCell(frasetta)
                table2.AddCell(cella)

                coddamettere = dbReader("codarticolo")

            End If

            ' Each reader row adds one size column, and its count is added to the running article
            ' total.
            frasetta = New Paragraph(dbReader("taglia"), New iTextSharp.text.Font(FontFactory.GetFont("ARIAL", 8, iTextSharp.text.Font.BOLD)))
            cella = New PdfPCell(frasetta)
            cella.BackgroundColor = myColor
            table.AddCell(cella)

            frasetta = New Paragraph(dbReader("somma"), New iTextSharp.text.Font(FontFactory.GetFont("ARIAL", 8, iTextSharp.text.Font.NORMAL)))
            cella = New PdfPCell(frasetta)
            table2.AddCell(cella)
            totqtaart = totqtaart + dbReader("somma")
            contacol = contacol + 1

        End While

        ' The loop prints a total only when the code changes, so the last article is closed here;
        ' if the query returned no rows, only the heading paragraphs are printed.
        If coddamettere <> "" Then
            'stampo le ultime righe 
            frasetta = New Paragraph("Tot", New iTextSharp.text.Font(FontFactory.GetFont("ARIAL", 8, iTextSharp.text.Font.BOLD)))
            cella = New PdfPCell(frasetta)
            cella.BackgroundColor = myColor
            table.AddCell(cella)
            frasetta = New Paragraph(totqtaart, New iTextSharp.text.Font(FontFactory.GetFont("ARIAL", 8, iTextSharp.text.Font.NORMAL)))
            cella = New PdfPCell(frasetta)
            table2.AddCell(cella)

            If contacol < colonne - 1 Then
                For x = contacol To colonne - 2
                    table.AddCell(cellaVuota)
                    table2.AddCell(cellaVuota)
                Next
            End If

            doc.Add(table)
            doc.Add(table2)

        End If
        ' Closing the document finishes the file before showPdf opens it.
        doc.Close()


        dbConnection.Close()

        showPdf("ordini/ord" & currid.ToString.PadLeft(6, "0") & "_tgl.pdf")

        End If

        ' Runs even when no order was selected, so the form never stays open after loading.
        Me.Close()
        ordini.Cursor = Cursors.Default
        Return True


    End Function

    Private Sub creariepilogo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
     
        generaRiepilogoTaglie()
    End Sub
End Class
