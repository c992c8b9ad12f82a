''' <summary>
''' Drives the company screens through their buttons and checks the tables and lists they leave
''' behind. Each test puts rows straight into the tables with SQL and opens the list, waiting until
''' its status label shows the count. Each dialog the list opens is handled in the OnDialog
''' callback, which fills fields and clicks buttons. Answers to confirmation questions are enqueued
''' before the click that asks them. The messages shown are then compared in order, along with the
''' database rows and list cells.
''' </summary>
Public Class CompaniesTests

    Private Shared Function ApriImprese(ByVal righe As Integer) As vestiario.imprese
        Dim imprese = vestiario.My.MyProject.Forms.imprese
        imprese.Show()
        ' Returns only once the status label reports righe companies, so the list is loaded before
        ' any row is selected or clicked.
        Ui.WaitFor(Function() imprese.impreseStatusLabel.Text = "Imprese presenti: " & righe)
        Return imprese
    End Function

    ''' <summary>
    ''' Puts a company straight into the table with type '1' and suspension '00', the codes the edit
    ''' test reads back as Artigiana and Attiva. The VAT number defaults to empty.
    ''' </summary>
    Private Shared Sub Aggiungi(ByVal codice As Integer, ByVal nome As String, Optional ByVal piva As String = "")
        Ui.Sql("INSERT INTO imprese (codimpresa, annullato, anagrafica, indirizzo, cap, citta, prov, codfisc, piva, idtipoimp, idsospensione) " &
               "VALUES (" & codice & ", '', '" & nome & "', 'VIA ROMA 1', '20100', 'MILANO', 'MI', '', '" & piva & "', '1', '00')")
    End Sub

    <Fact>
    Public Sub AddRefusesBadInputAndAsksBeforeADuplicateVatNumber()
        Ui.Run(
            Sub()
                Aggiungi(101, "ALFA SRL", "12345678901")
                Dim imprese = ApriImprese(1)
                ' The first answer refuses the eighth attempt at the question about a shared VAT
                ' number. The second accepts the ninth, identical attempt, so two of the nine
                ' messages are that question.
                Ui.Replies.Enqueue(MsgBoxResult.No)
                Ui.Replies.Enqueue(MsgBoxResult.Yes)
                Ui.OnDialog =
                    Sub(form)
                        Dim nuova = CType(form, vestiario.imprese_new)
                        ' Each attempt gives code, name, VAT number, fiscal code, CAP and
                        ' province. Each of the first seven breaks one field, in the order of the
                        ' expected messages. A name of one blank counts as missing.
                        For Each prova As String() In {({"abc", "NUOVA SRL", "", "", "", ""}), ({"102", " ", "", "", "", ""}), ({"102", "NUOVA SRL", "123", "", "", ""}),
                                                       ({"102", "NUOVA SRL", "", "ABC", "", ""}), ({"102", "NUOVA SRL", "", "", "2010", ""}), ({"102", "NUOVA SRL", "", "", "", "MIL"}),
                                                       ({"101", "NUOVA SRL", "", "", "", ""}), ({"102", "NUOVA SRL", "12345678901", "", "", ""}), ({"102", "NUOVA SRL", "12345678901", "", "", ""})}
                            nuova.newimp_cod.Text = prova(0)
                            nuova.newimp_anagr.Text = prova(1)
                            nuova.newimp_piva.Text = prova(2)
                            nuova.newimp_cfisc.Text = prova(3)
                            nuova.newimp_cap.Text = prova(4)
                            nuova.newimp_prv.Text = prova(5)
                            nuova.Button1.PerformClick()
                        Next
                    End Sub
                ' The add dialog opens from this click and runs every attempt before the
                ' assertions below.
                imprese.impreseAdd.PerformClick()

                Assert.Equal({"Codice deve essere un numero", "Inserire l'anagrafica", "Inserire la Partita IVA correttamente", "Inserire il Codice fiscale correttamente",
                              "Inserire il C.A.P. correttamente", "Inserire la Provincia correttamente", "Il codice inserito è già utilizzato!"}, Ui.Messages.Take(7))
                Assert.StartsWith("Sono già presenti imprese con questa Partita IVA", Ui.Messages(7))
                ' The question lists each company already holding the number after a dash, here
                ' ALFA SRL.
                Assert.Contains("- ALFA SRL", Ui.Messages(7))
                Assert.Equal(9, Ui.Messages.Count)
                ' Only the accepted attempt saves a row, and that row is flagged as updated.
                Assert.Equal({102, "NUOVA SRL", True}, Ui.Sql("SELECT codimpresa, anagrafica, updated FROM imprese WHERE codimpresa = 102").Rows(0).ItemArray)
                Assert.Equal("Imprese presenti: 2", imprese.impreseStatusLabel.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditShowsTheCompanyLocksItAndSavesANewCode()
        Ui.Run(
            Sub()
                Ui.Sql("INSERT INTO tipoimpresa VALUES ('1', 'Artigiana')")
                Aggiungi(101, "ALFA SRL", "12345678901")
                Aggiungi(102, "BETA SPA")
                Dim imprese = ApriImprese(2)
                Ui.OnDialog =
                    Sub(form)
                        Dim modifica = CType(form, vestiario.imprese_edit)
                        ' The edit window opens on ALFA, the first row. Type code '1' shows as its
                        ' tipoimpresa name and suspension '00' as Attiva.
                        Assert.Equal({"101", "ALFA SRL", "12345678901", "Artigiana", "Attiva"}, {modifica.newimp_cod.Text, modifica.newimp_anagr.Text, modifica.newimp_piva.Text, modifica.newimp_tipo.Text, modifica.newimp_status.Text})
                        Assert.False(modifica.buttonSave.Enabled)
                        ' Save and Delete start disabled. The lock button sets locked in the table
                        ' and enables both.
                        modifica.buttonLocked.PerformClick()
                        Assert.True(modifica.buttonSave.Enabled And modifica.buttonDel.Enabled)
                        Assert.Equal(True, Ui.Sql("SELECT locked FROM imprese").Rows(0)(0))
                        Dim campi() As TextBox = {modifica.newimp_cod, modifica.newimp_anagr, modifica.newimp_piva, modifica.newimp_cfisc, modifica.newimp_cap, modifica.newimp_prv}
                        Dim buoni() As String = {"111", "ALFA NUOVA SRL", "12345678901", "", "", ""}
                        ' Each pair gives the index of the field to spoil and its bad value; the
                        ' other fields take the good values. Code "0" gives the zero-code message
                        ' and "102" the duplicate one. Index 9 matches no field, so the last click
                        ' saves.
                        For Each prova As String() In {({"0", "abc"}), ({"0", "0"}), ({"1", " "}), ({"2", "123"}), ({"3", "ABC"}), ({"4", "123"}), ({"5", "MIL"}), ({"0", "102"}), ({"9", ""})}
                            For i As Integer = 0 To campi.Length - 1
                                campi(i).Text = If(i = CInt(prova(0)), prova(1), buoni(i))
                            Next
                            modifica.buttonSave.PerformClick()
                        Next
                    End Sub
                imprese.impreseEdit.PerformClick()
                Assert.Equal({"Codice deve essere un numero", "Codice deve essere maggiore di zero", "Inserire l'anagrafica", "Inserire la Partita IVA correttamente",
                              "Inserire il Codice fiscale correttamente", "Inserire il C.A.P. correttamente", "Inserire la Provincia correttamente", "Il codice inserito è già utilizzato!"}, Ui.Messages)

                ' The code changes from 101 to 111, while type, suspension and the lock set above
                ' are kept.
                Assert.Equal({111, "ALFA NUOVA SRL", "1", "00", True}, Ui.Sql("SELECT codimpresa, anagrafica, idtipoimp, idsospensione, locked FROM imprese WHERE anagrafica LIKE 'ALFA%'").Rows(0).ItemArray)
                Assert.Equal("ALFA NUOVA SRL", imprese.impreseList.Rows(0).Cells(1).Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteFromTheListAndFromTheEditWindow()
        Ui.Run(
            Sub()
                Aggiungi(101, "ALFA SRL")
                Aggiungi(102, "BETA SPA")
                Aggiungi(103, "GAMMA SNC")
                Dim imprese = ApriImprese(3)
                ' Row 1 is BETA SPA, the company named in the confirmation.
                Ui.Seleziona(imprese.impreseList, 1)
                Ui.Replies.Enqueue(MsgBoxResult.Yes)
                imprese.impreseDel.PerformClick()
                Assert.Equal("Proseguire con l'eliminazione di BETA SPA?", Ui.Messages(0))
                Assert.Equal({"ALFA SRL", "GAMMA SNC"}, Ui.Celle(imprese.impreseList, 1))
                Assert.Equal("Imprese presenti: 2", imprese.impreseStatusLabel.Text)

                ' GAMMA is marked locked, the state in which the edit test found Delete enabled,
                ' so the edit window's delete button can be clicked at once. After the first
                ' deletion GAMMA is row 1.
                Ui.Sql("UPDATE imprese SET locked = TRUE WHERE codimpresa = 103")
                Ui.Seleziona(imprese.impreseList, 1)
                Ui.Replies.Enqueue(MsgBoxResult.Yes)
                Ui.OnDialog = Sub(form) CType(form, vestiario.imprese_edit).buttonDel.PerformClick()
                imprese.impreseEdit.PerformClick()
                ' The delete from the edit window also takes a Yes, and it leaves only ALFA in
                ' both table and list.
                Assert.Equal({101}, Ui.Valori("SELECT codimpresa FROM imprese"))
                Assert.Equal({"ALFA SRL"}, Ui.Celle(imprese.impreseList, 1))

                ' Its exit button brings back the main window.
                imprese.Button2.PerformClick()
                Assert.True(vestiario.My.MyProject.Forms.home.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub SearchByNameAndByVatOrFiscalCodeThenReset()
        Ui.Run(
            Sub()
                Aggiungi(101, "ALFA SRL", "12345678901")
                Aggiungi(102, "BETA SPA", "98765432101")
                Aggiungi(103, "ALFABETA SNC", "55555555555")
                ' A company with neither VAT number nor fiscal code.
                Ui.Sql("INSERT INTO imprese (codimpresa, anagrafica) VALUES (104, 'ALFA NORD SRL')")
                Dim imprese = ApriImprese(4)
                imprese.impreseSearch.PerformClick()
                Dim ricerca = vestiario.My.MyProject.Forms.imprese_search
                ' The name search matches part of the name regardless of case. "alfa" finds ALFA
                ' SRL, ALFABETA SNC and ALFA NORD SRL, the last although it has no VAT number or
                ' fiscal code.
                ricerca.impsearch_anag.Text = "alfa"
                ricerca.btn_searchimp.PerformClick()
                Assert.Equal(3, imprese.impreseList.RowCount)
                ' The name filter stays filled, so a row must match both filters: only ALFABETA
                ' carries 555.
                ricerca.impsearch_piva.Text = "555"
                ricerca.btn_searchimp.PerformClick()
                Assert.Equal("ALFABETA SNC", imprese.impreseList.Rows(0).Cells(1).Value)
                Assert.Equal(1, imprese.impreseList.RowCount)
                ' A quote or a brace is searched as typed.
                ricerca.impsearch_piva.Text = "555'"
                ricerca.btn_searchimp.PerformClick()
                Assert.Equal(0, imprese.impreseList.RowCount)
                ricerca.impsearch_piva.Text = ""
                ricerca.impsearch_anag.Text = "alfa {"
                ricerca.btn_searchimp.PerformClick()
                Assert.Equal(0, imprese.impreseList.RowCount)
                ' Button2 clears the search and all four rows come back.
                ricerca.Button2.PerformClick()
                Assert.Equal(4, imprese.impreseList.RowCount)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheCompanysWorkersAndTheArticlesDeliveredToIt()
        Ui.Run(
            Sub()
                Aggiungi(101, "ALFA SRL")
                Aggiungi(102, "BETA SPA")
                Ui.Sql("INSERT INTO mansioni VALUES ('01', 'Manovale')")
                ' VERDI has a position that the table lacks.
                Ui.Sql("INSERT INTO lavoratori (codlavoratore, codimpresa, anagrafica, dataassunz, idposizione, idmansione) VALUES (1000, 101, 'ROSSI MARIO', '01/03/2010', '00', '01'), (1001, 103, 'BIANCHI LUCA', '', '00', '01'), (1002, 101, 'VERDI LUIGI', '', '05', '01')")
                Ui.Sql("INSERT INTO ordini (idordine, anno, stagione, ordn) VALUES (1, 2026, 'E', 1)")
                Ui.Sql("INSERT INTO articoli (idordine, idlavoro, idcapoabb, descrizione, codarticolo) VALUES (1, '01', 1, 'GIACCA ESTIVA', 'GE01'), (1, '02', 1, 'GIACCA ESTIVA', 'GE01'), (1, '01', 4, 'SCARPA ESTIVA', 'SC01')")
                ' The last row's order is gone.
                Ui.Sql("INSERT INTO ordinigen (codimpresa, anagrafica, idordine, tipo, t5, totale, codarticolo) VALUES (101, 'ALFA SRL', 1, 'VES', 3, 3, 'GE01'), (101, 'ALFA SRL', 1, 'CAL', 2, 2, 'SC01'), (101, 'ALFA SRL', 9, 'VES', 4, 4, 'GE09')")
                Dim imprese = ApriImprese(2)
                Dim pagine As Integer = 0
                Ui.OnDialog =
                    Sub(form)
                        ' The edit dialog opens the workers list with Button4, then the delivered
                        ' articles with showOrders, and closes with Button2. Each nested dialog
                        ' comes through this same callback.
                        If TypeOf form Is vestiario.imprese_edit Then
                            Dim modifica = CType(form, vestiario.imprese_edit)
                            modifica.Button4.PerformClick()
                            modifica.showOrders.PerformClick()
                            modifica.Button2.PerformClick()
                        ElseIf TypeOf form Is vestiario.imprese_lavoratori Then
                            Dim lavoratori = CType(form, vestiario.imprese_lavoratori)
                            Assert.Equal("Lavoratori di ALFA SRL", lavoratori.Text)
                            ' ROSSI's row shows the hire date, position '00' as In forza and job
                            ' '01' by its mansioni name. VERDI is still listed, although position
                            ' '05' has no match.
                            Assert.Equal({"ROSSI MARIO", "01/03/2010", "In forza", "Manovale"}, Enumerable.Range(1, 4).Select(Function(i) lavoratori.lavoratoriList.Rows(0).Cells(i).Value))
                            Assert.Equal({"ROSSI MARIO", "VERDI LUIGI"}, Ui.Celle(lavoratori.lavoratoriList, 1))
                            lavoratori.Button2.PerformClick()
                        ElseIf TypeOf form Is vestiario.imprese_ordini Then
                            Dim ordini = CType(form, vestiario.imprese_ordini)
                            ' A row whose order exists shows article code, description, total,
                            ' year, season E as Estate and order number. The row for the missing
                            ' order 9 keeps only the name and the total.
                            Assert.Equal({"ALFA SRL GE01 GIACCA ESTIVA 3 2026 Estate 1", "ALFA SRL SC01 SCARPA ESTIVA 2 2026 Estate 1", "ALFA SRL   4   "},
                                         Ui.Righe(ordini.impOrdiniList))
                            ' Button1 prints the list, and the page count of its preview is taken
                            ' when the PrintPreviewDialog comes through this callback.
                            ordini.Button1.PerformClick()
                            ordini.Button2.PerformClick()
                        ElseIf TypeOf form Is PrintPreviewDialog Then
                            pagine = Ui.PagineAnteprima(CType(form, PrintPreviewDialog))
                        End If
                    End Sub
                imprese.impreseEdit.PerformClick()
                ' The delivered articles fit on one page.
                Assert.Equal(1, pagine)

                ' A company with no workers: the edit button of its list does nothing.
                Ui.Seleziona(imprese.impreseList, 1)
                Ui.OnDialog =
                    Sub(form)
                        If TypeOf form Is vestiario.imprese_edit Then
                            CType(form, vestiario.imprese_edit).Button4.PerformClick()
                            CType(form, vestiario.imprese_edit).Button2.PerformClick()
                        ElseIf TypeOf form Is vestiario.imprese_lavoratori Then
                            Dim lavoratori = CType(form, vestiario.imprese_lavoratori)
                            Assert.Equal(0, lavoratori.lavoratoriList.RowCount)
                            ' With the list empty, its edit button opens nothing and shows no
                            ' message.
                            lavoratori.impreseEdit.PerformClick()
                            lavoratori.Button2.PerformClick()
                        End If
                    End Sub
                imprese.impreseEdit.PerformClick()
                Assert.Empty(Ui.Messages)
            End Sub)
    End Sub
End Class
