Imports iTextSharp.text
Imports iTextSharp.text.pdf

''' <summary>
''' Page event helper that draws the shipping header at the top of every new page, before that
''' page's content.
''' </summary>
Public Class itsEvents

    Inherits PdfPageEventHelper


    Public Overrides Sub OnStartPage(ByVal writer As PdfWriter, ByVal doc As Document)

        ' se l'intestazione del form per la creazione ordine non è impostata esco subito
        If creaordine.header_ragsoc = "" Then
            Exit Sub
        End If
      
        ' disegno l'intestazione 
        Dim cell As PdfPCell
        Dim table2 As New PdfPTable(2)
        ' The 400:100 ratio gives the text column 80% and the detail column 20% of the page width.
        table2.SetWidths(New Integer() {400, 100})
        table2.WidthPercentage = 100
        table2.SpacingAfter = 30
        Dim myFont As iTextSharp.text.Font = FontFactory.GetFont("ARIAL", 10)
        Dim miafrase As New Phrase("Spedizione abbigliamento e scarpe antinfortunistiche per i dipendenti della ditta: ", myFont)
        cell = New PdfPCell(miafrase)
        cell.Border = 0
        table2.AddCell(cell)

        myFont = FontFactory.GetFont("ARIAL", 9)
        miafrase = New Phrase(creaordine.header_dett, myFont)
        cell = New PdfPCell(miafrase)
        cell.HorizontalAlignment = Element.ALIGN_RIGHT
        ' The detail cell spans the title, company name and address rows, so those three cells
        ' stack in the left column.
        cell.Rowspan = 3
        cell.Border = 0
        table2.AddCell(cell)

        myFont = FontFactory.GetFont("ARIAL", 14, Font.BOLD)
        miafrase = New Phrase(creaordine.header_ragsoc, myFont)
        cell = New PdfPCell(miafrase)
        cell.Border = 0
        table2.AddCell(cell)

        myFont = FontFactory.GetFont("ARIAL", 10)
        miafrase = New Phrase(creaordine.header_indirizzo, myFont)
        cell = New PdfPCell(miafrase)
        cell.Border = 0
        ' The served PDF library does not stretch the spanned rows to the detail cell's five
        ' lines: the address row is made tall enough for the last ones.
        cell.MinimumHeight = 17
        table2.AddCell(cell)

        doc.Add(table2)

    End Sub


End Class
