Imports System.Reflection
Imports System.Text

''' <summary>
''' Tests the orders screen: the tree of years, seasons and orders, the articles of an order with
''' their company totals, and Genera ordine. Genera ordine imports the AS400 files, fills ordinilav
''' and ordinigen, and writes the trace file and the PDFs in the ordini folder. The helpers put
''' orders and articles in with SQL and drive the tree and lists with mouse events raised through
''' reflection.
''' </summary>
Public Class OrdersTests

    ''' <summary>
    ''' The current year: the new-order dialog offers it by default, and Ordine files every order
    ''' under it.
    ''' </summary>
    Private Shared ReadOnly anno As Integer = Date.Today.Year

    Private Shared Function ApriOrdini() As vestiario.ordini
        Dim ordini = vestiario.My.MyProject.Forms.ordini
        ordini.Show()
        Return ordini
    End Function

    ''' <summary>A click on a node of the tree, as the mouse gives it.</summary>
    Private Shared Sub Clicca(ByVal ordini As vestiario.ordini, ByVal ParamArray percorso() As String)
        ' Follows the node keys from the roots down: year, then season letter, then order id.
        ' SelectedNode is set as the mouse would set it, then the protected OnNodeMouseClick is
        ' invoked through reflection, since a node has no PerformClick.
        Dim nodi As TreeNodeCollection = ordini.ordiniTree.Nodes
        Dim nodo As TreeNode = Nothing
        For Each nome As String In percorso
            nodo = nodi(nome)
            nodi = nodo.Nodes
        Next
        ordini.ordiniTree.SelectedNode = nodo
        GetType(TreeView).GetMethod("OnNodeMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ordini.ordiniTree, {New TreeNodeMouseClickEventArgs(nodo, MouseButtons.Left, 1, 0, 0)})
    End Sub

    ''' <summary>A click on a row of a list, as the mouse gives it under Mono: the list does not take the focus.</summary>
    Private Shared Sub Clic(ByVal lista As DataGridView, ByVal riga As Integer)
        ' Presses and releases inside column 1 of the row, 2 pixels in from its corner, through
        ' the protected OnMouseDown and OnMouseUp. The row must be on screen; otherwise the
        ' rectangle is empty and the click lands at 2,2.
        Dim cella As Drawing.Rectangle = lista.GetCellDisplayRectangle(1, riga, False)
        Dim mouse As New MouseEventArgs(MouseButtons.Left, 1, cella.X + 2, cella.Y + 2, 0)
        GetType(DataGridView).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lista, {mouse})
        GetType(DataGridView).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lista, {mouse})
    End Sub

    ''' <summary>The company totals that the orders screen shows.</summary>
    Private Shared Function Totali(ByVal ordini As vestiario.ordini) As IEnumerable(Of String)
        ' Each row becomes its name and total, for example "ALFA SRL 3".
        Return ordini.ordiniList.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value) & " " & CStr(r.Cells(1).Value))
    End Function

    ''' <summary>
    ''' Each article is written as idlavoro|idcapoabb|descrizione|codarticolo. For example,
    ''' "01|4|SCARPA ESTIVA|SC01" gives job '01', piece 4 (numeric, unquoted), the description and
    ''' the code. The new order's id is read back as the largest idordine.
    ''' </summary>
    Private Shared Function Ordine(ByVal stagione As String, ByVal ParamArray articoli() As String) As Integer
        Ui.Sql("INSERT INTO ordini (anno, stagione, ordn) VALUES (" & anno & ", '" & stagione & "', 1)")
        Dim id As Integer = CInt(Ui.Sql("SELECT MAX(idordine) FROM ordini").Rows(0)(0))
        For Each articolo As String In articoli
            Dim campi() As String = articolo.Split("|"c)
            Ui.Sql("INSERT INTO articoli (idordine, idlavoro, idcapoabb, descrizione, codarticolo) VALUES (" & id & ", '" & campi(0) & "', " & campi(1) & ", '" & campi(2) & "', '" & campi(3) & "')")
        Next
        Return id
    End Function

    ''' <summary>
    ''' The AS400 files that Genera ordine imports first: ALFA and BETA are active, GAMMA is cancelled,
    ''' DELTA is suspended; worker 1003 takes no clothes.
    ''' </summary>
    Private Shared Sub FileAs400()
        ' Worker 1001's sizes include two zeros, for the summer giubbotto and the winter giacca.
        ' That is why the winter test leaves out 1001's winter jacket.
        Dim cartella As String = Path.Combine(Ui.Folder, "as400")
        As400.Scrivi(cartella,
                     {As400.Impresa(101, "ALFA SRL"), As400.Impresa(102, "BETA SPA", sospensione:="  "), As400.Impresa(103, "GAMMA SNC", annullato:="C"), As400.Impresa(104, "DELTA SRL", sospensione:="05")},
                     {As400.Lavoratore(1000, 101, "ROSSI MARIO"), As400.Lavoratore(1001, 101, "BIANCHI LUCA"), As400.Lavoratore(1002, 102, "VERDI LUIGI"),
                      As400.Lavoratore(1003, 101, "NERI PAOLO", "N"), As400.Lavoratore(1004, 103, "GALLI MARCO"), As400.Lavoratore(1005, 104, "COSTA ANDREA")},
                     {As400.Taglie(1000, "01", 48, 50, 52, 42, 50, 52, 54, 43), As400.Taglie(1001, "02", 44, 46, 0, 40, 0, 48, 50, 41), As400.Taglie(1002, "01", 48, 48, 52, 45, 50, 50, 54, 45),
                      As400.Taglie(1003, "01", 48, 50, 52, 42, 50, 52, 54, 43), As400.Taglie(1004, "01", 48, 50, 52, 42, 50, 52, 54, 43), As400.Taglie(1005, "01", 48, 50, 52, 42, 50, 52, 54, 43)})
        ' Setting files_path makes Genera ordine import this folder first.
        vestiario.files_path = cartella
    End Sub

    ''' <summary>Genera ordine, with the delivery date 15 March; a day of April given first must be refused.</summary>
    Private Shared Sub Genera(ByVal ordini As vestiario.ordini, Optional ByVal giornoAprile As String = Nothing)
        Ui.OnDialog =
            Sub(form)
                If TypeOf form Is vestiario.ordini_data Then
                    Dim data = CType(form, vestiario.ordini_data)
                    ' Giving April 31 first checks the refusal. The message must be the first of
                    ' the test, since the whole list is compared.
                    If giornoAprile IsNot Nothing Then
                        data.data_gg.SelectedItem = giornoAprile
                        data.data_mm.SelectedItem = "Aprile"
                        data.Button1.PerformClick()
                        Assert.Equal({"Data di consegna errata"}, Ui.Messages)
                    End If
                    ' Day and month are chosen as items of their lists, so these strings must
                    ' match the entries exactly.
                    data.data_gg.SelectedItem = "15"
                    data.data_mm.SelectedItem = "Marzo"
                    data.Button1.PerformClick()
                End If
            End Sub
        ordini.buttonGenOrder.PerformClick()
    End Sub

    ''' <summary>The content of each page of a generated PDF: its text as (text) Tj, its images as /name Do.</summary>
    Private Shared Function PaginePdf(ByVal file As String) As String()
        ' Reads the file the generation wrote in the ordini folder of the test folder; the reader
        ' numbers pages from 1.
        Dim reader As New iTextSharp.text.pdf.PdfReader(Path.Combine(Ui.Folder, "ordini", file))
        Return Enumerable.Range(1, reader.NumberOfPages).Select(Function(pagina) Encoding.GetEncoding(1252).GetString(reader.GetPageContent(pagina))).ToArray()
    End Function

    Private Shared Function TestoPdf(ByVal file As String) As String
        Return String.Concat(PaginePdf(file))
    End Function

    <Fact>
    Public Sub NewEditAndDeleteOrdersInTheTree()
        Ui.Run(
            Sub()
                Dim ordini = ApriOrdini()
                Assert.Equal("Nessun ordine in elenco", ordini.ordiniTree.Nodes(0).Text)
                ' Season indexes 0, 0 and 1 make two summer orders and one winter order. Each
                ' takes the next number in its season, giving E1, E2 and I1.
                For Each stagione As Integer In {0, 0, 1}
                    Ui.OnDialog =
                        Sub(form)
                            Dim nuovo = CType(form, vestiario.ordini_new)
                            Assert.Equal(anno, nuovo.neword_anno.SelectedItem)
                            nuovo.neword_stag.SelectedIndex = stagione
                            nuovo.Button1.PerformClick()
                        End Sub
                    ordini.ordiniAdd.PerformClick()
                Next
                Assert.Equal({anno & "E1", anno & "E2", anno & "I1"}, Ui.Valori("SELECT anno || stagione || ordn FROM ordini ORDER BY idordine"))
                ' The tree is keyed by year, then season letter E or I, then order id, the path
                ' that Clicca follows.
                Dim annoNodo As TreeNode = ordini.ordiniTree.Nodes(anno.ToString)
                Assert.Equal({"stagione estiva", "stagione invernale"}, annoNodo.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
                Assert.Equal({"1° ordine", "2° ordine"}, annoNodo.Nodes("E").Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))

                Clicca(ordini, anno.ToString, "E", "2")
                Ui.OnDialog =
                    Sub(form)
                        Dim modifica = CType(form, vestiario.ordini_edit)
                        Assert.Equal({anno.ToString, "Estiva", "2"}, {modifica.neword_anno.Text, modifica.neword_stag.Text, modifica.neword_n.Text})
                        ' Number 1 is already taken in the season, so the first save is refused
                        ' with a message. The second save, with 5, goes through.
                        modifica.neword_n.Text = "1"
                        modifica.Button1.PerformClick()
                        modifica.neword_n.Text = "5"
                        modifica.Button1.PerformClick()
                    End Sub
                ordini.ordiniEdit.PerformClick()
                Assert.Equal({"Esiste già l'ordine n° 1 stagione Estiva dell'anno " & anno}, Ui.Messages)
                Assert.Equal(5, Ui.Sql("SELECT ordn FROM ordini WHERE idordine = 2").Rows(0)(0))
                Assert.Equal("5° ordine", ordini.ordiniTree.Nodes(anno.ToString).Nodes("E").Nodes("2").Text)

                ' Each delete asks first. An order node deletes that order, a season node the
                ' whole season, and a year node every order of the year, after which the
                ' placeholder node returns.
                Ui.Replies.Enqueue(MsgBoxResult.Yes)
                Clicca(ordini, anno.ToString, "E", "1")
                ordini.ordiniDel.PerformClick()
                Assert.Equal({2, 3}, Ui.Sql("SELECT idordine FROM ordini").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))))
                Ui.Replies.Enqueue(MsgBoxResult.Yes)
                Clicca(ordini, anno.ToString, "I")
                ordini.ordiniDel.PerformClick()
                Assert.Equal("Vuoi cancellare tutta la stagione invernale " & anno & "?", Ui.Messages.Last())
                Assert.Equal({2}, Ui.Sql("SELECT idordine FROM ordini").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))))
                Ui.Replies.Enqueue(MsgBoxResult.Yes)
                Clicca(ordini, anno.ToString)
                ordini.ordiniDel.PerformClick()
                Assert.Equal(0, Ui.Sql("SELECT * FROM ordini").Rows.Count)
                Assert.Equal("Nessun ordine in elenco", ordini.ordiniTree.Nodes(0).Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AddEditAndDeleteArticlesAndTheCompanyTotals()
        Ui.Run(
            Sub()
                ' An order with no articles, selected in the tree so that the article buttons act
                ' on it.
                Dim id As Integer = Ordine("E")
                Dim ordini = ApriOrdini()
                Clicca(ordini, anno.ToString, "E", id.ToString)
                Ui.OnDialog =
                    Sub(form)
                        Dim nuovo = CType(form, vestiario.articoli_new)
                        nuovo.codarticolo.Text = "GE01"
                        nuovo.descrizione.Text = "GIACCA ESTIVA"
                        ' Saving with no job ticked is refused. With two jobs ticked, one articoli
                        ' row is saved for each job.
                        nuovo.lavoratoriAdd.PerformClick()
                        nuovo.check_muratore.Checked = True
                        nuovo.check_meccanico.Checked = True
                        nuovo.idcapoabb.Text = "Giacca"
                        nuovo.lavoratoriAdd.PerformClick()
                    End Sub
                ordini.addArticoli.PerformClick()
                Assert.Equal({"Selezionare un lavoro"}, Ui.Messages)
                Ui.OnDialog =
                    Sub(form)
                        Dim nuovo = CType(form, vestiario.articoli_new)
                        ' Ticking the gift unticks Stradale and disables the piece choice. The
                        ' gift row is saved with job 98 and piece 0.
                        nuovo.check_stradale.Checked = True
                        nuovo.check_omaggio.Checked = True
                        Assert.False(nuovo.check_stradale.Checked Or nuovo.idcapoabb.Enabled)
                        ' Unticked, the gift gives the trades back; ticked again, it takes them.
                        nuovo.check_omaggio.Checked = False
                        Assert.True(nuovo.check_stradale.Enabled And nuovo.check_asfaltista.Enabled And nuovo.idcapoabb.Enabled)
                        nuovo.check_omaggio.Checked = True
                        nuovo.codarticolo.Text = "OM01"
                        nuovo.descrizione.Text = "CAPPELLINO"
                        nuovo.lavoratoriAdd.PerformClick()
                    End Sub
                ordini.addArticoli.PerformClick()
                ' Muratore is job 01 and Meccanico 02, and Giacca is saved as piece 1.
                Assert.Equal({"01|1|GE01", "02|1|GE01", "98|0|OM01"}, Ui.Valori("SELECT idlavoro || '|' || idcapoabb || '|' || codarticolo FROM articoli ORDER BY codarticolo, idlavoro"))
                Assert.Equal({"Omaggio", "Muratore", "Meccanico"}, Ui.Celle(ordini.articoliList, 1))

                Ui.Seleziona(ordini.articoliList, 1)
                Ui.OnDialog =
                    Sub(form)
                        Dim modifica = CType(form, vestiario.articoli_edit)
                        Assert.True(modifica.check_muratore.Checked And modifica.check_meccanico.Checked And Not modifica.check_stradale.Checked)
                        Assert.Equal({"Giacca", "GE01", "GIACCA ESTIVA"}, {modifica.idcapoabb.Text, modifica.codarticolo.Text, modifica.descrizione.Text})
                        ' Editing replaces the jobs of code GE01: 02 is dropped and Stradale, 04,
                        ' is added. The new description goes to every remaining row.
                        modifica.check_meccanico.Checked = False
                        modifica.check_stradale.Checked = True
                        modifica.descrizione.Text = "GIACCA LEGGERA"
                        modifica.lavoratoriAdd.PerformClick()
                    End Sub
                ordini.editArticoli.PerformClick()
                Assert.Equal({"01|1|GIACCA LEGGERA", "04|1|GIACCA LEGGERA"}, Ui.Valori("SELECT idlavoro || '|' || idcapoabb || '|' || descrizione FROM articoli WHERE codarticolo = 'GE01' ORDER BY idlavoro"))

                Assert.Equal({"Stradale", "Muratore", "Omaggio"}, Ui.Celle(ordini.articoliList, 1))

                ' One click on an article, with the focus elsewhere, shows its own companies and totals.
                Ui.Sql("INSERT INTO ordinigen (codimpresa, anagrafica, idordine, tipo, t5, totale, codarticolo) VALUES (101, 'ALFA SRL', " & id & ", 'VES', 3, 3, 'GE01'), (102, 'BETA SPA', " & id & ", 'VES', 2, 2, 'GE01'), (101, 'ALFA SRL', " & id & ", 'OMG', 1, 1, 'OM01')")
                ' With the focus on the tree, a single click on row 2, the gift, is enough to show
                ' only the totals for OM01.
                ordini.ordiniTree.Focus()
                Clic(ordini.articoliList, 2)
                Assert.Equal({"ALFA SRL 1"}, Totali(ordini))
                ' A refused delete shows the first article; one click on the one before shows its own again.
                ordini.delArticoli.Focus()
                Ui.Replies.Enqueue(MsgBoxResult.No)
                ordini.delArticoli.PerformClick()
                ' Refusing leaves the rows in place and shows the totals of row 0, GE01: ALFA 3
                ' and BETA 2.
                Assert.Equal({"ALFA SRL 3", "BETA SPA 2"}, Totali(ordini))
                Clic(ordini.articoliList, 2)
                Assert.Equal({"ALFA SRL 1"}, Totali(ordini))
                Clic(ordini.articoliList, 1)
                Assert.Equal({"ALFA SRL 3", "BETA SPA 2"}, Totali(ordini))
                Assert.True(ordini.ButtonPDFazi.Enabled)

                ' After a delete one article stays selected, and the next delete takes that one.
                ' The button takes the focus, as a click on it does.
                ordini.delArticoli.Focus()
                Ui.Replies.Enqueue(MsgBoxResult.Yes)
                ' Row 1, Muratore, was selected by the last click, so it is the article the
                ' question names.
                ordini.delArticoli.PerformClick()
                Assert.Equal("Proseguire con l'eliminazione di Giacca per Muratore?", Ui.Messages.Last())
                Assert.Equal({"Stradale", "Omaggio"}, Ui.Celle(ordini.articoliList, 1))
                Assert.Single(ordini.articoliList.SelectedRows.Cast(Of DataGridViewRow))
                Ui.Replies.Enqueue(MsgBoxResult.Yes)
                ' Stradale is the row left selected after the first delete.
                ordini.delArticoli.PerformClick()
                Assert.Equal("Proseguire con l'eliminazione di Giacca per Stradale?", Ui.Messages.Last())
                Assert.Equal({"Omaggio"}, Ui.Celle(ordini.articoliList, 1))
                Assert.Equal({"OM01"}, Ui.Valori("SELECT codarticolo FROM articoli"))
            End Sub)
    End Sub

    <Fact>
    Public Sub GenerateFillsTheTablesWritesTheFilesAndAsksBeforeDoingItAgain()
        Ui.Run(
            Sub()
                FileAs400()
                Dim id As Integer = Ordine("E", "01|1|GIACCA ESTIVA|GE01", "02|1|GIACCA ESTIVA|GE01", "01|4|SCARPA ESTIVA|SC01", "98|0|CAPPELLINO|OM01")
                Dim ordini = ApriOrdini()
                Clicca(ordini, anno.ToString, "E", id.ToString)
                ' Row 2 is selected before generating, and the generation should leave exactly one
                ' article selected.
                Ui.Seleziona(ordini.articoliList, 2)
                ' A delivery day that the month lacks is refused, and the dialog waits for another.
                Genera(ordini, "31")
                Assert.Equal("Ordine generato con sucesso", Ui.Messages.Last())
                ' One article stays selected, and the company totals are its own.
                Dim scelto As DataGridViewRow = Assert.Single(ordini.articoliList.SelectedRows.Cast(Of DataGridViewRow))
                Assert.Equal(Ui.Valori("SELECT anagrafica || ' ' || totale FROM ordinigen WHERE codarticolo = '" & scelto.Cells(3).Value & "' ORDER BY anagrafica").Cast(Of String), Totali(ordini))
                ' Only companies 101 and 102 appear: GAMMA is cancelled, DELTA is suspended and
                ' NERI takes no clothes; BETA's blank suspension counts as active. Each worker
                ' gets the articles of his job plus the job-98 gift with size 0. 1000 takes jacket
                ' 48 and shoes 42; 1001, job 02, takes jacket 44 and no shoes.
                Assert.Equal({"1000 GE01 48 VES", "1000 OM01 0 OMG", "1000 SC01 42 CAL", "1001 GE01 44 VES", "1001 OM01 0 OMG", "1002 GE01 48 VES", "1002 OM01 0 OMG", "1002 SC01 45 CAL"},
                             Ui.Valori("SELECT codlavoratore || ' ' || codarticolo || ' ' || taglia || ' ' || tipo FROM ordinilav JOIN articoli USING (idarticolo) ORDER BY 1"))
                ' Each size goes to its own column: jacket 48 in t5 and 44 in t3, shoe 42 in t7,
                ' while gifts are counted in t1. totale is the number of workers.
                Assert.Equal({"101 GE01 0 0 1 0 1 0 0 2", "101 OM01 2 0 0 0 0 0 0 2", "101 SC01 0 0 0 0 0 0 1 1", "102 GE01 0 0 0 0 1 0 0 1", "102 OM01 1 0 0 0 0 0 0 1", "102 SC01 0 0 0 0 0 0 0 1"},
                             Ui.Valori("SELECT codimpresa || ' ' || codarticolo || ' ' || t1 || ' ' || t2 || ' ' || t3 || ' ' || t4 || ' ' || t5 || ' ' || t6 || ' ' || t7 || ' ' || totale FROM ordinigen ORDER BY 1"))
                ' BETA's shoe size 45 lands in t10, a column the line above leaves out.
                Assert.Equal(1, Ui.Sql("SELECT t10 FROM ordinigen WHERE codimpresa = 102 AND codarticolo = 'SC01'").Rows(0)(0))

                Dim tracciato As String = Path.Combine(Ui.Folder, "ordini", "ord" & id.ToString.PadLeft(6, "0"c) & "_trac.txt")
                Dim righe() As String = File.ReadAllLines(tracciato)
                Dim primo As String = Ui.Sql("SELECT MIN(idordinegen) FROM ordinigen WHERE codimpresa = 101").Rows(0)(0).ToString.PadLeft(6, "0"c)
                ' The A line of a company holds its code padded to seven digits, then name,
                ' address and city in fixed widths. Today's date follows as ddMMyy, then the
                ' company's first idordinegen padded to six, then two spaces.
                Assert.Equal("A0000101" & "ALFA SRL".PadRight(80) & "VIA ROMA 1".PadRight(35) & "20100" & "MILANO".PadRight(30) & "MI" & Date.Today.ToString("ddMMyy") & primo & "  ", righe(0))
                ' Each B line has fifteen three-character size columns, blank for zero and 001 for
                ' one. Then come three spaces, the total in five digits, the type and the article
                ' code in ten. Here GE01 has 001 in t3 and t5.
                Assert.Equal("B0000101" & "      001   001" & New String(" "c, 30) & "   00002VES" & "GE01".PadRight(10), righe(1))
                ' The gift line leaves the size columns and the type blank and keeps only its
                ' total.
                Assert.Equal("B0000101" & New String(" "c, 45) & "   00002   " & "OM01".PadRight(10), righe(2))
                Assert.Equal("B0000101" & New String(" "c, 18) & "001" & New String(" "c, 24) & "   00001CAL" & "SC01".PadRight(10), righe(3))
                Assert.StartsWith("A0000102BETA SPA", righe(4))
                ' One A line and three B lines for each of the two companies.
                Assert.Equal(8, righe.Length)

                Dim pagineAziende() As String = PaginePdf("ord" & id.ToString.PadLeft(6, "0"c) & "_gen.pdf")
                Dim aziende As String = String.Concat(pagineAziende)
                Assert.Contains("(ALFA SRL)", aziende)
                Assert.Contains("(Ordine Stag. n: 1)", aziende)
                ' Each company's page, the last one's too, carries the footer image.
                Assert.Equal(3, pagineAziende.Length)
                Assert.All(pagineAziende.Skip(1), Sub(p) Assert.Contains(" Do Q", p))
                Assert.Contains("(BETA SPA)", aziende)
                Assert.Contains("(ROSSI MARIO)", aziende)
                Assert.Contains("(tgl. 42)", aziende)
                Dim schede As String = TestoPdf("ord" & id.ToString.PadLeft(6, "0"c) & "_sch.pdf")
                ' The cards carry the delivery date chosen in Genera, 15 March of the current
                ' year.
                Assert.Contains("(15/03/" & anno & ")", schede)
                Assert.Contains("(VERDI LUIGI)", schede)

                ' Emptying the trace shows whether the next generation rewrites it.
                File.WriteAllText(tracciato, "")
                Genera(ordini)
                ' Without a Yes given, the question is refused and the trace stays empty. After a
                ' Yes, the files and ordinilav are rebuilt, with 8 rows again rather than added to
                ' the old ones.
                Assert.Equal("Questo ordine è già stato generato. Si desiderare generarlo nuovamente sovrascrivendolo?", Ui.Messages.Last())
                Assert.Equal("", File.ReadAllText(tracciato))
                Ui.Replies.Enqueue(MsgBoxResult.Yes)
                Genera(ordini)
                Assert.Equal(8, File.ReadAllLines(tracciato).Length)
                Assert.Equal(8, Ui.Sql("SELECT * FROM ordinilav").Rows.Count)
                ' The first page has no header, though the last generation ended on BETA SPA.
                Assert.DoesNotContain("Spedizione", PaginePdf("ord" & id.ToString.PadLeft(6, "0"c) & "_gen.pdf")(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub TheWinterSizesGoToTheirColumnsAndASizeZeroIsLeftOut()
        Ui.Run(
            Sub()
                FileAs400()
                ' Winter sizes land in their columns: jacket 50 in t6, giubbotto 54 in t8,
                ' trousers 48 in t5, and shoes 43 in t8 and 45 in t10. Worker 1001, job 02, gets
                ' the trousers but not the winter jacket, whose size is 0.
                Dim id As Integer = Ordine("I", "01|1|GIACCA INVERNALE|GI01", "02|1|GIACCA INVERNALE|GI01", "02|2|PANTALONI|PI01", "01|3|GIUBBOTTO|GB01", "01|4|SCARPA INVERNALE|SC01")
                Dim ordini = ApriOrdini()
                Clicca(ordini, anno.ToString, "I", id.ToString)
                Genera(ordini)
                Assert.Equal({"1000 GB01 54", "1000 GI01 50", "1000 SC01 43", "1001 PI01 48", "1002 GB01 54", "1002 GI01 50", "1002 SC01 45"},
                             Ui.Valori("SELECT codlavoratore || ' ' || codarticolo || ' ' || taglia FROM ordinilav JOIN articoli USING (idarticolo) ORDER BY 1"))
                Assert.Equal({"101 GB01 t8", "101 GI01 t6", "101 PI01 t5", "101 SC01 t8", "102 GB01 t8", "102 GI01 t6", "102 SC01 t10"},
                             Ui.Valori("SELECT codimpresa || ' ' || codarticolo || ' ' || CASE 1 WHEN t5 THEN 't5' WHEN t6 THEN 't6' WHEN t8 THEN 't8' WHEN t10 THEN 't10' END FROM ordinigen ORDER BY 1"))
            End Sub)
    End Sub

    <Fact>
    Public Sub TheGeneratedFilesOpenAndTheSummaryAndListsShowTheOrder()
        Ui.Run(
            Sub()
                FileAs400()
                Dim id As Integer = Ordine("E", "01|1|GIACCA ESTIVA|GE01", "02|1|GIACCA ESTIVA|GE01", "01|4|SCARPA ESTIVA|SC01")
                Dim ordini = ApriOrdini()
                Clicca(ordini, anno.ToString, "E", id.ToString)
                Genera(ordini)
                Dim nome As String = "ord" & id.ToString.PadLeft(6, "0"c)
                ' Each button opens its file with a program that adds a line to aperture.log. They
                ' run without being waited for, so the test waits for four lines and sorts them by
                ' program and file ending.
                ordini.ButtonPDFazi.PerformClick()
                ordini.ButtonPDFlav.PerformClick()
                ordini.buttonTXT.PerformClick()
                ordini.taglieButton.PerformClick()
                Dim aperture As String = Path.Combine(Ui.Folder, "aperture.log")
                Ui.WaitFor(Function() File.Exists(aperture) AndAlso File.ReadAllLines(aperture).Length = 4)
                Dim cartella As String = Path.Combine(Ui.Folder, "ordini") & Path.DirectorySeparatorChar
                Assert.Equal({"AcroRd32.exe (sostituto): apertura di " & cartella & nome & "_gen.pdf", "AcroRd32.exe (sostituto): apertura di " & cartella & nome & "_sch.pdf",
                              "AcroRd32.exe (sostituto): apertura di " & cartella & nome & "_tgl.pdf", "notepad.exe (sostituto): apertura di " & cartella & nome & "_trac.txt"},
                             File.ReadAllLines(aperture).OrderBy(Function(r) r.Substring(0, 3) & r.Substring(r.Length - 7)))
                Dim riepilogo As String = TestoPdf(nome & "_tgl.pdf")
                Assert.Contains("(cod. GE01 - GIACCA ESTIVA", riepilogo)
                ' The summary lists the sizes taken for GE01, 44 and 48, before the total column.
                Assert.Matches("\(44\)[^(]*\(48\)[^(]*\(Tot\)", riepilogo)

                Ui.OnDialog =
                    Sub(form)
                        If TypeOf form Is vestiario.ordini_implist Then
                            Dim imprese = CType(form, vestiario.ordini_implist)
                            ' The company summary counts the workers in the order: two for ALFA,
                            ' one for BETA.
                            Assert.Equal({"ALFA SRL 2", "BETA SPA 1"}, imprese.impreseListPrint.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value))
                            imprese.Button2.PerformClick()
                        ElseIf TypeOf form Is vestiario.ordini_lavescl Then
                            Dim esclusi = CType(form, vestiario.ordini_lavescl)
                            ' The excluded workers are DELTA's suspended 1005, GAMMA's cancelled
                            ' 1004, and 1003, who takes no clothes.
                            Assert.Equal({1005, 1004, 1003}, esclusi.lavesclListPrint.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(0).Value)))
                            ' The printed list is converted with pdftotext so that its title can
                            ' be checked.
                            Dim stampa As String = Ui.Esegui("pdftotext", "-layout """ & Ui.Stampa(esclusi.Button1) & """ -")
                            Assert.StartsWith("Elenco lavoratori esclusi dall'ordine", stampa.TrimStart())
                            esclusi.Button2.PerformClick()
                        End If
                    End Sub
                ordini.riepImpButton.PerformClick()
                ordini.riepEsclButton.PerformClick()
            End Sub)
    End Sub
End Class
