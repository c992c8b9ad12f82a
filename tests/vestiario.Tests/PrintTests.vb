Imports System.Drawing.Printing

''' <summary>
''' Checks the printing of the workers list (page count, PDF content and layout) and the about box
''' and exit question of the home form.
''' </summary>
Public Class PrintTests

    Private Shared Sub Lavoratori(ByVal quanti As Integer)
        For i As Integer = 1 To quanti
            ' Arithmetic binds tighter than the & concatenation, so for i = 7 this inserts code
            ' 1007 named 'LAVORATORE 007'; the three-digit padding keeps one name from being part
            ' of another, which the count at the PDF check relies on.
            Ui.Sql("INSERT INTO lavoratori (codlavoratore, codimpresa, anagrafica, dataassunz) VALUES (" & 1000 + i & ", 101, 'LAVORATORE " & i.ToString("000") & "', '01/03/2010')")
        Next
    End Sub

    ''' <summary>The pages that the print module gives for the workers list, handed on as the screens do.</summary>
    Private Shared Function Pagine(ByVal lista As DataGridView) As Integer
        Dim stampa As New PrintDocument()
        ' These are the handlers the screens hook up, and they read the module fields set below,
        ' which must therefore be set before Print.
        AddHandler stampa.BeginPrint, AddressOf vestiario.print.preparaStampa
        AddHandler stampa.PrintPage, AddressOf vestiario.print.inizioStampa
        vestiario.print.tabellaDaStampare = lista
        vestiario.print.printHeader = "Report Lavoratori"
        ' A preview controller renders each page to an image instead of a printer, so Print
        ' returns once every page is drawn and the pages can be counted.
        Dim anteprima As New PreviewPrintController()
        stampa.PrintController = anteprima
        stampa.Print()
        Return anteprima.GetPreviewPageInfo().Length
    End Function

    <Fact>
    Public Sub AShortListTakesOnePageALongOneAsManyAsItNeeds()
        Ui.Run(
            Sub()
                Lavoratori(3)
                ' The default instance; after Close disposes it, reading it again below gives a
                ' fresh form that loads the rows present at that time.
                Dim lista = vestiario.My.MyProject.Forms.lavoratori
                lista.Show()
                ' The status label shows the count only once loading has ended, so it marks when
                ' the grid is ready to print.
                Ui.WaitFor(Function() lista.lavoratoriStatusLabel.Text = "Lavoratori presenti: 3")
                Assert.Equal(1, Pagine(lista.lavoratoriList))
                lista.Close()

                ' Without this the second list would hold 153 rows, not 150.
                Ui.Sql("DELETE FROM lavoratori")
                Lavoratori(150)
                lista = vestiario.My.MyProject.Forms.lavoratori
                lista.Show()
                Ui.WaitFor(Function() lista.lavoratoriStatusLabel.Text = "Lavoratori presenti: 150")
                Dim lunga As Integer = Pagine(lista.lavoratoriList)
                ' Only a range is checked: 150 rows must spill past at least one page break.
                Assert.InRange(lunga, 2, 4)
                ' A second print of the same grid must give the same count, so nothing left in the
                ' print module by one run may change the next.
                Assert.Equal(lunga, Pagine(lista.lavoratoriList))
            End Sub)
    End Sub

    ''' <summary>
    ''' The rows of a printed page (72 dpi: a pixel a point) that a grey or black line crosses for
    ''' more than half the page, each with the first and last pixel of that line.
    ''' </summary>
    Private Shared Function Linee(ByVal pdf As String, ByVal pagina As Integer) As List(Of Integer())
        Dim immagine As String = Path.Combine(Ui.Folder, "pagina")
        ' -singlefile writes exactly pagina.pgm, without a page suffix.
        Ui.Esegui("pdftoppm", "-r 72 -gray -singlefile -f " & pagina & " -l " & pagina & " """ & pdf & """ """ & immagine & """")
        Dim dati() As Byte = File.ReadAllBytes(immagine & ".pgm")
        ' The PGM header: P5, width, height and maximum, each followed by one blank.
        Dim campi() As String = Text.Encoding.ASCII.GetString(dati, 0, 20).Split({" "c, ChrW(10)}, 5)
        Dim larghezza As Integer = CInt(campi(1))
        ' Each separator is one byte, so "P5 595 842 255" (14 bytes) plus the trailing blank puts
        ' the first pixel at 15.
        Dim inizio As Integer = String.Join(" ", campi.Take(4)).Length + 1
        Dim trovate As New List(Of Integer())
        For y As Integer = 0 To CInt(campi(2)) - 1
            Dim primo As Integer = -1
            For x As Integer = 0 To larghezza - 1
                ' A pixel of 192 or more counts as background and breaks the dark run.
                If dati(inizio + y * larghezza + x) >= 192 Then
                    primo = -1
                ElseIf primo < 0 Then
                    primo = x
                ElseIf x - primo > larghezza / 2 Then
                    ' Follow the run to its last dark pixel, so the line's right end is reported.
                    Dim ultimo As Integer = x
                    While ultimo + 1 < larghezza AndAlso dati(inizio + y * larghezza + ultimo + 1) < 192
                        ultimo += 1
                    End While
                    ' A line that falls across two pixel rows counts once.
                    If trovate.Count = 0 OrElse trovate.Last()(0) <> y - 1 Then trovate.Add({y, primo, ultimo})
                    ' One line per pixel row is enough.
                    Exit For
                End If
            Next
        Next
        Return trovate
    End Function

    <Fact>
    Public Sub TheListPrintedToThePdfPrinterHoldsTheHeaderAndEveryRowOnPagesLaidOutAlike()
        Ui.Run(
            Sub()
                Lavoratori(150)
                Dim lista = vestiario.My.MyProject.Forms.lavoratori
                lista.Show()
                Ui.WaitFor(Function() lista.lavoratoriStatusLabel.Text = "Lavoratori presenti: 150")
                ' Presses OK in the print dialog and returns the new PDF once the printer has
                ' finished writing it.
                Dim pdf As String = Ui.Stampa(lista.lavoratoriPrint)
                ' Form feeds separate the pages in pdftotext output; the blank piece after the
                ' last one is dropped.
                Dim pagine() As String = Ui.Esegui("pdftotext", "-layout """ & pdf & """ -").Split(ChrW(12)).Where(Function(p) p.Trim() <> "").ToArray()
                Assert.InRange(pagine.Length, 3, 4)
                Assert.All(pagine, Sub(p) Assert.StartsWith("Report Lavoratori", p.TrimStart()))
                For i As Integer = 1 To 150
                    ' Each name on exactly one page: no row is lost or repeated at a page break.
                    Assert.Equal(1, pagine.Sum(Function(p) If(p.Contains("LAVORATORE " & i.ToString("000")), 1, 0)))
                Next

                ' Every page has the first one's title, in the same place and size, and the rule
                ' between the column headings and the first row, from margin to margin.
                Dim parole = Ui.Esegui("pdftotext", "-bbox """ & pdf & """ -").Split({"<page "}, StringSplitOptions.None).Skip(1).Select(
                    Function(p) Text.RegularExpressions.Regex.Matches(p, "xMin=""([\d.]+)"" yMin=""([\d.]+)"" xMax=""([\d.]+)"" yMax=""([\d.]+)"">([^<]*)<").Cast(Of Text.RegularExpressions.Match).Select(
                        Function(m) New With {.Testo = m.Groups(5).Value, .Box = Enumerable.Range(1, 4).Select(Function(g) Math.Round(Double.Parse(m.Groups(g).Value, Globalization.CultureInfo.InvariantCulture))).ToArray()}).ToList()).ToList()
                ' Page 1's title box (xMin, yMin, xMax, yMax, rounded) is the reference for every
                ' page.
                Dim titolo() As Double = parole(0).First(Function(w) w.Testo = "Report").Box
                For pagina As Integer = 1 To parole.Count
                    Dim testi = parole(pagina - 1)
                    Assert.Equal(titolo, testi.First(Function(w) w.Testo = "Report").Box)
                    ' The bottom edge of the column headings.
                    Dim intestazioni As Double = testi.First(Function(w) w.Testo = "Codice").Box(3)
                    ' The first word whose top lies below the headings, i.e. the top of the first
                    ' row.
                    Dim primaRiga As Double = testi.First(Function(w) w.Box(1) > intestazioni).Box(1)
                    Dim rigo As Integer() = Assert.Single(Linee(pdf, pagina))
                    ' The +1 allows for the rounding of the boxes.
                    Assert.InRange(rigo(0), intestazioni, primaRiga + 1)
                    ' The rule starts at the left margin, taken as the title's left edge.
                    Assert.InRange(rigo(1), titolo(0) - 2, titolo(0) + 1)
                    ' 595 points is the page width, so the rule ends at the same margin on the
                    ' right; a title at x 50 needs an end between 543 and 547.
                    Assert.InRange(rigo(2), 595 - titolo(0) - 2, 595 - titolo(0) + 2)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub TheAboutBoxShowsTheProgramAndExitAsksFirst()
        Ui.Run(
            Sub()
                Dim home = vestiario.My.MyProject.Forms.home
                home.Show()
                Dim testi As String() = Nothing
                ' The dialog's texts are copied out before OK closes it.
                Ui.OnDialog =
                    Sub(form)
                        Dim info = CType(form, vestiario.infos)
                        testi = {info.LabelProductName.Text, info.LabelVersion.Text, info.LabelDescription.Text}
                        info.OKButton.PerformClick()
                    End Sub
                ' The dialog is modal, so the click returns only after OnDialog has pressed OK.
                home.InformazioniToolStripMenuItem.PerformClick()
                Assert.Equal("Gestione vestiario", testi(0))
                Assert.StartsWith("Versione 1.0", testi(1))
                Assert.NotEmpty(testi(2))

                ' No keeps the program open; the next question gets Yes.
                Ui.Replies.Enqueue(MsgBoxResult.No)
                home.EsciToolStripMenuItem.PerformClick()
                Assert.False(home.IsDisposed)
                Ui.Replies.Enqueue(MsgBoxResult.Yes)
                home.EsciToolStripMenuItem.PerformClick()
                Assert.True(home.IsDisposed)
                ' The same question was asked on both clicks.
                Assert.Equal({"Uscire dal software di gestione vestiario?", "Uscire dal software di gestione vestiario?"}, Ui.Messages)
            End Sub)
    End Sub
End Class
