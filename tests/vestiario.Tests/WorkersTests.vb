''' <summary>
''' Drives the workers forms end to end inside Ui.Run. Each test seeds the lavoratori, taglie,
''' imprese and order tables through Ui.Sql, opens the list form, waits for its status count, then
''' clicks buttons and works the modal windows from a Ui.OnDialog handler. Answers to confirmation
''' prompts are queued in Ui.Replies before the click that raises them. The messages shown are read
''' back from Ui.Messages by position. Results are checked on screen and by querying the tables, so
''' a worker and its sizes row are verified to be created, changed and removed together.
''' </summary>
Public Class WorkersTests

    ''' <summary>
    ''' Shows the list form through its default instance and returns only when the status label
    ''' reports the expected count. For example, righe = 3 waits for "Lavoratori presenti: 3", so
    ''' the grid is loaded before any row is selected or clicked.
    ''' </summary>
    Private Shared Function ApriLavoratori(ByVal righe As Integer) As vestiario.lavoratori
        Dim lavoratori = vestiario.My.MyProject.Forms.lavoratori
        lavoratori.Show()
        Ui.WaitFor(Function() lavoratori.lavoratoriStatusLabel.Text = "Lavoratori presenti: " & righe)
        Return lavoratori
    End Function

    ''' <summary>
    ''' Seeds one worker under company 101 plus a sizes row of work type '02', with garment sizes 44
    ''' to 54 and shoe sizes 40 and 41. The edit test reads exactly these values back. No company
    ''' row is inserted here, so tests that need the company name add it first.
    ''' </summary>
    Private Shared Sub Aggiungi(ByVal codice As Integer, ByVal nome As String, ByVal codfisc As String)
        Ui.Sql("INSERT INTO lavoratori (codlavoratore, codimpresa, anagrafica, indirizzo, cap, citta, prov, codfisc, luogonasc, datanasc, dataassunz, idposizione, idmansione, opimp, oreabb, snabb) " &
               "VALUES (" & codice & ", 101, '" & nome & "', 'VIA ROMA 1', '20100', 'MILANO', 'MI', '" & codfisc & "', 'MILANO', '15/01/1980', '', '00', '', 'I', 7.5, 'S')")
        Ui.Sql("INSERT INTO taglie (codlavoratore, idlavoro, tgiaccaest, tgiaccainv, tpantest, tpantinv, tgiubest, tgiubinv, nscarpest, nscarpinv) VALUES (" & codice & ", '02', 44, 46, 48, 50, 52, 54, 40, 41)")
    End Sub

    ''' <summary>The checks that lavoratori_new and lavoratori_edit share, each with its message.</summary>
    Private Shared Sub ProvaControlli(ByVal cod As TextBox, ByVal anagr As TextBox, ByVal cfisc As TextBox, ByVal cap As TextBox, ByVal prv As TextBox,
                                      ByVal dnasc As TextBox, ByVal dass As TextBox, ByVal ore As TextBox, ByVal snabb As ComboBox, ByVal idlavoro As ComboBox, ByVal salva As Button)
        ' Positions in campi and buoni match the first element of each probe: 0 code, 1 name, 2
        ' fiscal code, 3 CAP, 4 province, 5 birth date, 6 hire date, 7 ordinary hours.
        Dim campi() As TextBox = {cod, anagr, cfisc, cap, prv, dnasc, dass, ore}
        ' Only code and name are filled in the valid set, so these blanks must pass the checks;
        ' otherwise a probe would raise more than its one message.
        Dim buoni() As String = {"2000", "VERDI LUIGI", "", "", "", "", "", ""}
        ' Each probe puts one bad value into one field and keeps the rest valid, so each save
        ' stops on exactly one message. The CAP is tried twice, too short and with a letter, and a
        ' blank name counts as missing.
        For Each prova As String() In {({"0", "abc"}), ({"0", "0"}), ({"1", " "}), ({"2", "ABC"}), ({"3", "123"}), ({"3", "12a45"}), ({"4", "MIL"}), ({"5", "31/02/1980"}), ({"6", "1/3/2010"}), ({"7", "otto"})}
            For i As Integer = 0 To campi.Length - 1
                ' For the probe {"5", "31/02/1980"} only the birth date gets the impossible date;
                ' every other box gets its value from buoni.
                campi(i).Text = If(i = CInt(prova(0)), prova(1), buoni(i))
            Next
            salva.PerformClick()
        Next
        For i As Integer = 0 To campi.Length - 1
            campi(i).Text = buoni(i)
        Next
        ' With every field valid, choosing S and the first work type still fails, giving the last
        ' expected message, which asks for sizes and clothing type.
        snabb.SelectedItem = "S"
        idlavoro.SelectedIndex = 0
        salva.PerformClick()
        ' Ten probes plus the final save give eleven messages, in the same order as the probes.
        Assert.Equal({"Codice deve essere un numero", "Codice deve essere maggiore di zero", "Inserire l'anagrafica", "Inserire il Codice fiscale correttamente",
                      "Inserire il C.A.P. correttamente", "Inserire il C.A.P. correttamente", "Inserire la Provincia correttamente", "Data di nascita errata (gg/mm/aaaa)",
                      "Data di assunzione errata (gg/mm/aaaa)", "Ore lav. ord. deve essere un numero",
                      "Selezionare taglie e tipologia di abbigliamento nel riquadro ""Taglie abbigliamento"""}, Ui.Messages)
        ' Cleared so the caller's later assertions index Ui.Messages from zero.
        Ui.Messages.Clear()
    End Sub

    <Fact>
    Public Sub AddChecksTheInputAndInsertsTheWorkerWithAndWithoutSizes()
        Ui.Run(
            Sub()
                Ui.Sql("INSERT INTO imprese (codimpresa, anagrafica) VALUES (101, 'ALFA SRL')")
                Aggiungi(1000, "ROSSI MARIO", "RSSMRA80A01F205X")
                Dim lavoratori = ApriLavoratori(1)
                ' Queued before the dialog opens; it answers the duplicate fiscal code prompt
                ' raised by the second save in the handler.
                Ui.Replies.Enqueue(MsgBoxResult.Yes)
                ' Runs when the add click opens lavoratori_new; the assertions after the click run
                ' once the dialog has closed.
                Ui.OnDialog =
                    Sub(form)
                        Dim nuovo = CType(form, vestiario.lavoratori_new)
                        ProvaControlli(nuovo.newlav_cod, nuovo.newlav_anagr, nuovo.newlav_cfisc, nuovo.newlav_cap, nuovo.newlav_prv, nuovo.newlav_dnasc, nuovo.newlav_dass, nuovo.newlav_oreord, nuovo.newlav_snabb, nuovo.idlavoro, nuovo.buttonSave)
                        nuovo.idlavoro.SelectedValue = "03"
                        nuovo.tgiaccaest.SelectedItem = "50"
                        nuovo.nscarpinv.SelectedItem = "43"
                        ' Code 1000 belongs to the seeded worker, so this save only produces
                        ' Messages(0) and the dialog stays open for the next attempt.
                        nuovo.newlav_cod.Text = "1000"
                        nuovo.buttonSave.PerformClick()
                        nuovo.newlav_cod.Text = "2000"
                        nuovo.newlav_cfisc.Text = "RSSMRA80A01F205X"
                        ' Hours are typed with a decimal comma and are stored as 6.5 in oreabb.
                        nuovo.newlav_oreord.Text = "6,5"
                        nuovo.newlav_im.Checked = True
                        nuovo.newlav_imp.SelectedValue = 101
                        nuovo.buttonSave.PerformClick()
                    End Sub
                lavoratori.lavoratoriAdd.PerformClick()
                Assert.Equal("Il codice inserito è già utilizzato!", Ui.Messages(0))
                Assert.Equal("Sono già presenti lavoratori con questo Codice fiscale:" & vbNewLine & vbNewLine & "- ROSSI MARIO" & vbNewLine & vbNewLine & "Si desidera proseguire ugualmente?", Ui.Messages(1))
                Assert.Equal({2000, 101, "VERDI LUIGI", "I", 6.5, "S", True}, Ui.Sql("SELECT codlavoratore, codimpresa, anagrafica, opimp, oreabb, snabb, updated FROM lavoratori WHERE codlavoratore = 2000").Rows(0).ItemArray)
                ' Sizes left unselected are stored as 0, as tgiaccainv shows, while the chosen 50
                ' and 43 are stored as numbers.
                Assert.Equal({"03", 50, 0, 43}, Ui.Sql("SELECT idlavoro, tgiaccaest, tgiaccainv, nscarpinv FROM taglie WHERE codlavoratore = 2000").Rows(0).ItemArray)
                Assert.Equal("Lavoratori presenti: 2", lavoratori.lavoratoriStatusLabel.Text)

                Ui.OnDialog =
                    Sub(form)
                        Dim nuovo = CType(form, vestiario.lavoratori_new)
                        nuovo.newlav_cod.Text = "3000"
                        nuovo.newlav_anagr.Text = "BIANCHI LUCA"
                        ' With S/N set to N and no work type chosen, saving succeeds and writes no
                        ' taglie row, which the row count below confirms.
                        nuovo.newlav_snabb.SelectedItem = "N"
                        nuovo.buttonSave.PerformClick()
                    End Sub
                lavoratori.lavoratoriAdd.PerformClick()
                Assert.Equal(0, Ui.Sql("SELECT * FROM taglie WHERE codlavoratore = 3000").Rows.Count)
                Assert.Equal("Lavoratori presenti: 3", lavoratori.lavoratoriStatusLabel.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditShowsEverySizeLocksAndSavesNewSizesAndCode()
        Ui.Run(
            Sub()
                Ui.Sql("INSERT INTO imprese (codimpresa, anagrafica) VALUES (101, 'ALFA SRL')")
                Aggiungi(1000, "ROSSI MARIO", "RSSMRA80A01F205X")
                Aggiungi(1001, "VERDI LUIGI", "VRDLGU80A01F205X")
                Dim lavoratori = ApriLavoratori(2)
                Ui.OnDialog =
                    Sub(form)
                        Dim modifica = CType(form, vestiario.lavoratori_edit)
                        ' The edit dialog opens on the first row, worker 1000. It shows codes as
                        ' text: position '00' reads In forza, work type '02' reads Meccanico, and
                        ' hours use a decimal comma.
                        Assert.Equal({"1000", "ROSSI MARIO", "RSSMRA80A01F205X", "15/01/1980", "7,5", "S", "ALFA SRL", "In forza", "Meccanico"},
                                     {modifica.newlav_cod.Text, modifica.newlav_anagr.Text, modifica.newlav_cfisc.Text, modifica.newlav_dnasc.Text, modifica.newlav_oreord.Text,
                                      modifica.newlav_snabb.Text, modifica.newlav_imp.Text, modifica.newlav_pos.Text, modifica.idlavoro.Text})
                        Assert.True(modifica.newlav_im.Checked)
                        Assert.Equal({"44", "46", "48", "50", "52", "54", "40", "41"}, {modifica.tgiaccaest.Text, modifica.tgiaccainv.Text, modifica.tpantest.Text, modifica.tpantinv.Text,
                                                                                         modifica.tgiubest.Text, modifica.tgiubinv.Text, modifica.nscarpest.Text, modifica.nscarpinv.Text})
                        ' Save starts disabled. Each click on buttonLocked flips the locked flag
                        ' in both lavoratori and taglie; the first click sets it TRUE and enables
                        ' Save and Delete.
                        Assert.False(modifica.buttonSave.Enabled)
                        modifica.buttonLocked.PerformClick()
                        Assert.True(modifica.buttonSave.Enabled And modifica.buttonDel.Enabled)
                        Assert.Equal({True, True}, Ui.Sql("SELECT lavoratori.locked, taglie.locked FROM lavoratori JOIN taglie USING (codlavoratore) WHERE codlavoratore = 1000").Rows(0).ItemArray)
                        modifica.buttonLocked.PerformClick()
                        Assert.Equal({False, False}, Ui.Sql("SELECT lavoratori.locked, taglie.locked FROM lavoratori JOIN taglie USING (codlavoratore) WHERE codlavoratore = 1000").Rows(0).ItemArray)
                        ' The third click sets the flag back to TRUE so the saves that follow can
                        ' run.
                        modifica.buttonLocked.PerformClick()
                        ProvaControlli(modifica.newlav_cod, modifica.newlav_anagr, modifica.newlav_cfisc, modifica.newlav_cap, modifica.newlav_prv, modifica.newlav_dnasc, modifica.newlav_dass, modifica.newlav_oreord, modifica.newlav_snabb, modifica.idlavoro, modifica.buttonSave)
                        modifica.idlavoro.SelectedValue = "01"
                        modifica.tpantinv.SelectedItem = "58"
                        ' 1001 belongs to VERDI LUIGI, so this save gives the duplicate code
                        ' message.
                        modifica.newlav_cod.Text = "1001"
                        modifica.buttonSave.PerformClick()
                        ' Code 1100 is free, but VERDI's fiscal code triggers the confirmation;
                        ' the Yes queued next lets the save go through.
                        modifica.newlav_cod.Text = "1100"
                        modifica.newlav_cfisc.Text = "VRDLGU80A01F205X"
                        Ui.Replies.Enqueue(MsgBoxResult.Yes)
                        modifica.buttonSave.PerformClick()
                    End Sub
                lavoratori.lavoratoriEdit.PerformClick()
                Assert.Equal({"Il codice inserito è già utilizzato!", "Sono già presenti lavoratori con questo Codice fiscale:" & vbNewLine & vbNewLine & "- VERDI LUIGI" & vbNewLine & vbNewLine & "Si desidera proseguire ugualmente?"}, Ui.Messages)
                ' The name comes from ProvaControlli's valid values. The count stays at 2, so the
                ' edit replaced worker 1000 rather than adding a new one.
                Assert.Equal({1100, "VERDI LUIGI", True}, Ui.Sql("SELECT codlavoratore, anagrafica, updated FROM lavoratori WHERE codlavoratore = 1100").Rows(0).ItemArray)
                ' The sizes row follows the new code: the new work type and tpantinv 58 are saved,
                ' while the untouched tgiaccaest keeps 44.
                Assert.Equal({1100, "01", 44, 58}, Ui.Sql("SELECT codlavoratore, idlavoro, tgiaccaest, tpantinv FROM taglie WHERE codlavoratore IN (1000, 1100)").Rows(0).ItemArray)
                Assert.Equal("Lavoratori presenti: 2", lavoratori.lavoratoriStatusLabel.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteFromTheListAndFromTheEditWindowTakesTheSizesToo()
        Ui.Run(
            Sub()
                Aggiungi(1000, "ROSSI MARIO", "")
                Aggiungi(1001, "VERDI LUIGI", "")
                Aggiungi(1002, "BIANCHI LUCA", "")
                Dim lavoratori = ApriLavoratori(3)
                ' Row index 1 is VERDI LUIGI, the second seeded worker; the queued Yes confirms
                ' the deletion prompt.
                Ui.Seleziona(lavoratori.lavoratoriList, 1)
                Ui.Replies.Enqueue(MsgBoxResult.Yes)
                lavoratori.lavoratoriDel.PerformClick()
                Assert.Equal("Proseguire con l'eliminazione di VERDI LUIGI?", Ui.Messages(0))
                Assert.Equal({"ROSSI MARIO", "BIANCHI LUCA"}, Ui.Celle(lavoratori.lavoratoriList, 1))
                Assert.Equal("Lavoratori presenti: 2", lavoratori.lavoratoriStatusLabel.Text)

                ' Matches the state in which the edit test found Delete enabled. After the first
                ' deletion, row index 1 is BIANCHI LUCA.
                Ui.Sql("UPDATE lavoratori SET locked = TRUE")
                Ui.Seleziona(lavoratori.lavoratoriList, 1)
                Ui.Replies.Enqueue(MsgBoxResult.Yes)
                Ui.OnDialog = Sub(form) CType(form, vestiario.lavoratori_edit).buttonDel.PerformClick()
                lavoratori.lavoratoriEdit.PerformClick()
                ' Both ways of deleting removed the sizes row too, leaving only worker 1000 in
                ' each table.
                Assert.Equal({1000}, Ui.Valori("SELECT codlavoratore FROM lavoratori"))
                Assert.Equal({1000}, Ui.Valori("SELECT codlavoratore FROM taglie"))
                Assert.Equal({"ROSSI MARIO"}, Ui.Celle(lavoratori.lavoratoriList, 1))
            End Sub)
    End Sub

    <Fact>
    Public Sub SearchByNameAndFiscalCodeThenReset()
        Ui.Run(
            Sub()
                Aggiungi(1000, "ROSSI MARIO", "RSSMRA80A01F205X")
                Aggiungi(1001, "ROSSI LUCA", "RSSLCU85B02F205Y")
                Aggiungi(1002, "VERDI LUIGI", "VRDLGU80A01F205X")
                Dim lavoratori = ApriLavoratori(3)
                lavoratori.lavoratoriSearch.PerformClick()
                ' The search window is not modal: it is reached through its default instance after
                ' the click returns, and it filters the list form directly.
                Dim ricerca = vestiario.My.MyProject.Forms.lavoratori_search
                ' Lowercase input matches both ROSSI rows, so the name match ignores case.
                ricerca.impsearch_anag.Text = "rossi"
                ricerca.btn_searchimp.PerformClick()
                Assert.Equal(2, lavoratori.lavoratoriList.RowCount)
                ' The name filter stays in place, so B02 narrows the two ROSSI rows to the one
                ' whose fiscal code contains it.
                ricerca.impsearch_piva.Text = "B02"
                ricerca.btn_searchimp.PerformClick()
                Assert.Equal({"ROSSI LUCA"}, Ui.Celle(lavoratori.lavoratoriList, 1))
                ' Button2 clears the filters and brings all three workers back.
                ricerca.Button2.PerformClick()
                Assert.Equal(3, lavoratori.lavoratoriList.RowCount)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheWorkersOrdersAndTheirPreview()
        Ui.Run(
            Sub()
                Ui.Sql("INSERT INTO imprese (codimpresa, anagrafica) VALUES (101, 'ALFA SRL')")
                Aggiungi(1000, "ROSSI MARIO", "")
                ' Season 'I' is displayed as Inverno, and ordn 2 appears as the last column of the
                ' order rows.
                Ui.Sql("INSERT INTO ordini (idordine, anno, stagione, ordn) VALUES (1, 2026, 'I', 2)")
                Ui.Sql("INSERT INTO articoli (idarticolo, idordine, idlavoro, idcapoabb, descrizione, codarticolo) VALUES (7, 1, '02', 1, 'GIACCA INVERNALE', 'GI01'), (8, 1, '02', 4, 'SCARPA INVERNALE', 'SC01')")
                ' The last row's order is gone.
                Ui.Sql("INSERT INTO ordinilav (idordine, idarticolo, codlavoratore, codimpresa, taglia, tipo) VALUES (1, 7, 1000, 101, 46, 'VES'), (1, 8, 1000, 101, 41, 'CAL'), (9, 0, 1000, 101, 48, 'VES')")
                Dim lavoratori = ApriLavoratori(1)
                Dim pagine As Integer = 0
                ' One handler serves all three nested dialogs and tells them apart by type. pagine
                ' is set inside it and read after the edit click returns.
                Ui.OnDialog =
                    Sub(form)
                        If TypeOf form Is vestiario.lavoratori_edit Then
                            ' Button5 opens the orders window, whose handler branch runs to the
                            ' end before Button2 is clicked on the edit window.
                            CType(form, vestiario.lavoratori_edit).Button5.PerformClick()
                            CType(form, vestiario.lavoratori_edit).Button2.PerformClick()
                        ElseIf TypeOf form Is vestiario.lavoratori_ordini Then
                            Dim ordini = CType(form, vestiario.lavoratori_ordini)
                            Assert.EndsWith(" ROSSI MARIO", ordini.Text)
                            ' The third row has no matching order or article, yet it is still
                            ' listed with name, size and company, while article, year, season and
                            ' number stay blank.
                            Assert.Equal({"ROSSI MARIO GI01 GIACCA INVERNALE 46 ALFA SRL 2026 Inverno 2", "ROSSI MARIO SC01 SCARPA INVERNALE 41 ALFA SRL 2026 Inverno 2", "ROSSI MARIO   48 ALFA SRL   "},
                                         Ui.Righe(ordini.impOrdiniList))
                            ' Button1 opens the print preview, whose pages are counted in the
                            ' branch below, before Button2 is clicked.
                            ordini.Button1.PerformClick()
                            ordini.Button2.PerformClick()
                        ElseIf TypeOf form Is PrintPreviewDialog Then
                            pagine = Ui.PagineAnteprima(CType(form, PrintPreviewDialog))
                        End If
                    End Sub
                lavoratori.lavoratoriEdit.PerformClick()
                ' All three order rows fit on a single preview page.
                Assert.Equal(1, pagine)
            End Sub)
    End Sub
End Class
