Imports System.Data.OleDb
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html

Public Class creaordine
    ''' <summary>
    ''' Company header fields shared between methods: generaSchedeOrdine sets them each time the
    ''' company changes, and addMateriale reads header_ragsoc, header_dett and header_stagione for
    ''' every worker sheet it builds for that company.
    ''' </summary>
    Public header_ragsoc As String
    Public header_indirizzo As String
    Public header_dett As String
    Public header_stagione As String
    ''' <summary>
    ''' Fields for the current worker, set by generaSchedeOrdine when a new worker code appears and
    ''' read by addMateriale. addMateriale must run for the previous worker before these fields are
    ''' overwritten, which is why the flush at the worker change comes before the new values are
    ''' read.
    ''' </summary>
    Public lav_anagr, lav_mans As String
    Public lav_nasc As String
    Public lav_cod, lav_codimp As Integer


    ''' <summary>
    ''' Generation does not run inside Load. The timer lets the form show first, and its Tick
    ''' handler then runs ord2db once. The progress bar starts from zero.
    ''' </summary>
    Private Sub creaordine_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        importa.Close()
        importTimer.Enabled = True
        importTimer.Start()
        importProgress.Value = 0
    End Sub

    ''' <summary>
    ''' Every exit from the generation goes through here. A non-empty msg is shown as a critical
    ''' error first. The orders list is then refreshed with populateOrdini, enabl is called, and
    ''' this form closes.
    ''' </summary>
    Private Sub stopImport(Optional msg As String = "")
        If msg <> "" Then
            MsgBox(msg, vbCritical, "Errore!")
        End If
        ordini.populateOrdini()
        enabl()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The timer is stopped before the long work so that Tick cannot fire again and start a second
    ''' ord2db on the same order.
    ''' </summary>
    Private Sub importTimer_Tick(sender As Object, e As EventArgs) Handles importTimer.Tick
        importTimer.Stop()
        importTimer.Enabled = False
        ord2db()

    End Sub

    ''' <summary>
    ''' Rebuilds one order. It first removes the order's old ordinilav and ordinigen rows and its
    ''' four output files. It then writes one ordinilav row per worker and sized article, and rolls
    ''' those rows up into ordinigen, one row per company and article with counts per size column.
    ''' Finally it calls generaFileOrdine, which writes the text file and then calls
    ''' generaSchedeOrdine for the PDFs. Each table is read back by the step after it, so the order
    ''' of steps matters.
    ''' </summary>
    Private Sub ord2db()
        Dim codimpresa, anno, numeroOrdine, ordn, idarticolo, codlavoratore As Integer
        Dim stagione, codarticolo As String
        Dim dataora, tipo, descrizioneCapo As String
        Dim varNum As Integer
        Dim sql As String
        Dim dataReader1, dataReader2 As OleDbDataReader
        Dim command As OleDbCommand
        Dim misura, curLav As Integer
        ' Work happens only when the article grid has rows and an order is selected. Both sides
        ' are evaluated because And does not short-circuit.
        If ordini.articoliList.RowCount > 0 And ordini.currentOrder > 0 Then
            numeroOrdine = ordini.currentOrder

            Dim con As New OleDbConnection(My.MySettings.Default.dbConnectionString)
            Dim trovato1 As Boolean = False
            con.Open()
            'CODICE PER CONTROLLARE SE IL LAVORATORE E' GIA' INSERITO O MENO
            sql = "SELECT COUNT(*) AS totale FROM ordinilav WHERE idordine = " & numeroOrdine
            command = New OleDbCommand(sql, con)
            dataReader1 = command.ExecuteReader
            If dataReader1.Read Then
                If dataReader1("totale") > 0 Then
                    trovato1 = True
                End If
            End If


            ' The order's season (stagione) is read here. Later it decides whether summer or
            ' winter size columns are used for every worker.
            sql = "SELECT * FROM ordini WHERE idordine = " & numeroOrdine
            command = New OleDbCommand(sql, con)
            dataReader1 = command.ExecuteReader

            If dataReader1.Read Then
                anno = dataReader1("anno")
                stagione = dataReader1("stagione")
                ordn = dataReader1("ordn")
                dataora = dataReader1("dataora")
            Else
                ' With no order row there is nothing to build. The method ends before any delete
                ' runs.
                stopImport("Impossibile trovare l'ordine")
                con.Close()
                Exit Sub
            End If
            If trovato1 Then
                ' Answering No leaves the existing rows and files untouched.
                If MsgBox("Questo ordine è già stato generato. Si desiderare generarlo nuovamente sovrascrivendolo?", vbYesNo, "Attenzione!") = vbNo Then
                    stopImport()
                    con.Close()
                    Exit Sub
                End If

            End If
            'ELIMINAZIONE ELEMENTI PRECEDENTI DELL'ORDINE DALLE TABELLE ORDINI LAV E ORDINI GEN
            sql = "DELETE * FROM ordinilav WHERE idordine = " & numeroOrdine
            ' Both tables must be emptied for this order before regenerating. ordinigen is filled
            ' by UPDATE-then-INSERT, so old rows left in place would match the UPDATE and keep
            ' their stale counts.
            command = New OleDbCommand(sql, con)
            command.ExecuteNonQuery()

            sql = "DELETE FROM ordinigen WHERE idordine = " & numeroOrdine
            command = New OleDbCommand(sql, con)
            command.ExecuteNonQuery()
            'ELIMINAZIONE FILE PRECEDENTI DEPOSITATI

            If IO.File.Exists("ordini/ord" + numeroOrdine.ToString.PadLeft(6, "0") + "_trac.txt") Then
                IO.File.Delete("ordini/ord" + numeroOrdine.ToString.PadLeft(6, "0") + "_trac.txt")
            End If

            If IO.File.Exists("ordini/ord" + numeroOrdine.ToString.PadLeft(6, "0") + "_gen.pdf") Then
                IO.File.Delete("ordini/ord" + numeroOrdine.ToString.PadLeft(6, "0") + "_gen.pdf")
            End If

            If IO.File.Exists("ordini/ord" + numeroOrdine.ToString.PadLeft(6, "0") + "_sch.pdf") Then
                IO.File.Delete("ordini/ord" + numeroOrdine.ToString.PadLeft(6, "0") + "_sch.pdf")
            End If

            If IO.File.Exists("ordini/ord" + numeroOrdine.ToString.PadLeft(6, "0") + "_tgl.pdf") Then
                IO.File.Delete("ordini/ord" + numeroOrdine.ToString.PadLeft(6, "0") + "_tgl.pdf")
            End If


            ' Counts the rows the main query below will return. The joins and filters are
            ' identical, so the progress bar can be sized before the loop. Because the conditions
            ' on taglie, lavoratori and imprese sit in the WHERE clause, rows where those outer
            ' joins found no match (NULL columns) are dropped.
            sql = "SELECT COUNT(lavoratori.codlavoratore) AS totale FROM (capoabbigliamento RIGHT JOIN articoli ON capoabbigliamento.idcapoabb = articoli.idcapoabb) LEFT JOIN (imprese RIGHT JOIN (lavoratori RIGHT JOIN taglie ON lavoratori.codlavoratore = taglie.codlavoratore) ON imprese.codimpresa = lavoratori.codimpresa) ON articoli.idlavoro = taglie.idlavoro WHERE articoli.idordine = " & numeroOrdine & " AND taglie.annullato <> 'C' AND lavoratori.annullato <> 'C' AND imprese.annullato <> 'C' AND (imprese.idsospensione = '00' OR imprese.idsospensione = '99' OR imprese.idsospensione = '') AND lavoratori.idposizione = '00' AND lavoratori.snabb = 'S' AND taglie.idlavoro <> '99' AND imprese.codimpresa > 0 "

            command = New OleDbCommand(sql, con)
            dataReader1 = command.ExecuteReader
            dataReader1.Read()
            importLabel.Text = "Compilazione tabella materiale lavoratori in corso... 1/4"
            wait(500)
            ' Five extra steps of headroom keep the one-per-row increments in the loop from
            ' reaching the maximum.
            importProgress.Maximum = dataReader1("totale") + 5
            importProgress.Step = 1
            importProgress.Value = 0

            ' Rows come sorted by company name, company code, worker and article code. Each
            ' worker's rows are therefore contiguous, which the curLav check below relies on to
            ' add the 'OMG' rows once per worker.
            sql = "SELECT articoli.*, capoabbigliamento.*, taglie.*, lavoratori.*, imprese.* FROM (capoabbigliamento RIGHT JOIN articoli ON capoabbigliamento.idcapoabb = articoli.idcapoabb) LEFT JOIN (imprese RIGHT JOIN (lavoratori RIGHT JOIN taglie ON lavoratori.codlavoratore = taglie.codlavoratore) ON imprese.codimpresa = lavoratori.codimpresa) ON articoli.idlavoro = taglie.idlavoro WHERE articoli.idordine = " & numeroOrdine & " AND taglie.annullato <> 'C' AND lavoratori.annullato <> 'C' AND imprese.annullato <> 'C' AND (imprese.idsospensione = '00' OR imprese.idsospensione = '99' OR imprese.idsospensione = '') AND lavoratori.idposizione = '00' AND lavoratori.snabb = 'S' AND taglie.idlavoro <> '99' AND imprese.codimpresa > 0 ORDER BY imprese.anagrafica, imprese.codimpresa, lavoratori.codlavoratore, articoli.codarticolo"

            command = New OleDbCommand(sql, con)
            dataReader1 = command.ExecuteReader

            While dataReader1.Read

                codarticolo = dataReader1("codarticolo")
                idarticolo = dataReader1("idarticolo")
                tipo = dataReader1("tipo")
                ' Table-qualified names select the right column where the joined tables share a
                ' column name, such as descrizione or codimpresa.
                descrizioneCapo = dataReader1("capoabbigliamento.descrizione")
                ' Picks one of the worker's eight size fields from the season and the garment
                ' description. The result is 0 when the description is not one of the four known
                ' garments.
                misura = calcoloTaglia(stagione, descrizioneCapo, dataReader1("tgiaccaest"), dataReader1("tgiaccainv"), dataReader1("tpantest"), dataReader1("tpantinv"), dataReader1("tgiubest"), dataReader1("tgiubinv"), dataReader1("nscarpest"), dataReader1("nscarpinv"))
                codimpresa = dataReader1("lavoratori.codimpresa")
                codlavoratore = dataReader1("lavoratori.codlavoratore")
                ' A zero size writes no row for this article. varNum counts only the sized rows
                ' written, and it later decides whether the order produced anything.
                If misura > 0 Then
                    varNum = varNum + 1
                    ' The size is stored as a quoted literal and tipo goes through the positional
                    ' OLE DB parameter. The parameter name is not used for binding, only its
                    ' position.
                    sql = "INSERT INTO ordinilav (idordine,idarticolo,codlavoratore,codimpresa,taglia, tipo) VALUES (" & numeroOrdine & "," & idarticolo & "," & codlavoratore & "," & codimpresa & ",'" & misura & "',?)"
                    command = New OleDbCommand(sql, con)
                    command.Parameters.AddWithValue("@tipo", tipo)
                    command.ExecuteNonQuery()
                End If
                ' curLav starts at 0, so the first row always counts as a new worker. For each new
                ' worker, every grid article whose third cell is empty gets one 'OMG' row with no
                ' size, using the article id from the first cell. This happens whether or not the
                ' worker's current row produced a sized row.
                If curLav <> codlavoratore Then
                    curLav = codlavoratore 'VAR CONTROLLO PER INSERIMENTO ELEMENTI 'OMG'
                    For a As Integer = 0 To ordini.articoliList.RowCount - 1
                        If ordini.articoliList.Rows(a).Cells(2).Value.ToString = "" Then
                            sql = "INSERT INTO ordinilav (idordine,idarticolo,codlavoratore,codimpresa,tipo) VALUES (" & numeroOrdine & ",?," & codlavoratore & "," & codimpresa & ",'OMG')"
                            command = New OleDbCommand(sql, con)
                            command.Parameters.AddWithValue("@idarticolo", ordini.articoliList.Rows(a).Cells(0).Value)
                            command.ExecuteNonQuery()
                        End If
                    Next
                End If
                ' One step per joined row, matching the count used for Maximum.
                importProgress.Value = importProgress.Value + 1
            End While

            ' With no sized rows the order is not built: the else branch clears the 'OMG' rows and
            ' stops with a message.
            If varNum > 0 Then

                'COMPILAZIONE TABELLA ORDINIGEN
                sql = "SELECT COUNT(*) AS totale FROM ordinilav WHERE idordine = " & numeroOrdine

                command = New OleDbCommand(sql, con)
                dataReader1 = command.ExecuteReader

                dataReader1.Read()

                importLabel.Text = "Compilazione tabella generale ordini in corso... 2/4"
                wait(500)
                importProgress.Maximum = dataReader1("totale") + 5
                importProgress.Value = 0

                ' Groups the new ordinilav rows by company, article code, size and tipo.
                ' ConteggioDitaglia is the number of pieces of one article in one size for one
                ' company. The company's address fields are carried along because the first
                ' ordinigen row of each company and article copies them.
                sql = "SELECT ordinilav.codimpresa, articoli.codarticolo, ordinilav.taglia, ordinilav.tipo, COUNT(ordinilav.taglia) AS ConteggioDitaglia, imprese.anagrafica, imprese.indirizzo, imprese.cap, imprese.citta, imprese.prov FROM (ordinilav INNER JOIN imprese ON ordinilav.codimpresa = imprese.codimpresa) LEFT JOIN articoli ON ordinilav.idarticolo = articoli.idarticolo WHERE(((ordinilav.idordine) = " & numeroOrdine & ")) GROUP BY ordinilav.codimpresa, articoli.codarticolo, ordinilav.taglia, ordinilav.tipo, imprese.anagrafica, imprese.indirizzo, imprese.cap, imprese.citta, imprese.prov ORDER BY imprese.anagrafica, ordinilav.codimpresa, articoli.codarticolo"

                command = New OleDbCommand(sql, con)
                dataReader1 = command.ExecuteReader
                Dim colonnaDestinazione As String
                While dataReader1.Read
                    ' Sized rows go to the column for their size's position. 'OMG' rows always go
                    ' to t1.
                    If dataReader1("tipo") <> "OMG" Then

                        colonnaDestinazione = calcoloCampo(dataReader1("taglia"), dataReader1("tipo"))  'uso la stessa funzione di prima in quanto la colonna di destinazione è la t corrispondente al progreressivo della taglia 
                    Else
                        colonnaDestinazione = "t1"
                    End If
                    ' Sets the size column and adds the same count to totale on the company and
                    ' article row, if it exists. Example: company 7, article A1, tipo VES, three
                    ' pieces of size 48 and two of 50. The first group finds no row and inserts t5
                    ' = 3, totale = 3. The second updates t6 = 2, totale = 5.
                    sql = "UPDATE ordinigen SET " & colonnaDestinazione & " = " & dataReader1("ConteggioDitaglia") & ", totale = totale + " & dataReader1("ConteggioDitaglia") & " " & _
                    "WHERE codimpresa = " & dataReader1("codimpresa") & " AND codarticolo = ? AND idordine = " & numeroOrdine

                    command = New OleDbCommand(sql, con)
                    command.Parameters.AddWithValue("@codarticolo", dataReader1("codarticolo").ToString)
                    ' The UPDATE runs through a reader, which is closed before RecordsAffected is
                    ' read. That count decides below whether the row already existed.
                    dataReader2 = command.ExecuteReader
                    dataReader2.Close()

                    ' No row was updated, so this is the first size seen for this company and
                    ' article. The row is created with this size's count as both its size column
                    ' and its starting totale.
                    If dataReader2.RecordsAffected = 0 Then
                        sql = "INSERT INTO ordinigen (codimpresa, anagrafica,indirizzo,cap,citta,prov,idordine,tipo," & colonnaDestinazione & ",totale,codarticolo) VALUES " & _
                        "(" & dataReader1("codimpresa") & ",?,?,?," & _
                        "?,?," & _
                        numeroOrdine & ",?," & dataReader1("ConteggioDitaglia") & "," & dataReader1("ConteggioDitaglia") & ",?)"

                        command = New OleDbCommand(sql, con)
                        command.Parameters.AddWithValue("@anagrafica", dataReader1("anagrafica").ToString)
                        command.Parameters.AddWithValue("@indirizzo", dataReader1("indirizzo").ToString)
                        command.Parameters.AddWithValue("@cap", dataReader1("cap").ToString)
                        command.Parameters.AddWithValue("@citta", dataReader1("citta").ToString)
                        command.Parameters.AddWithValue("@prov", dataReader1("prov").ToString)
                        command.Parameters.AddWithValue("@tipo", dataReader1("tipo").ToString)
                        command.Parameters.AddWithValue("@codarticolo", dataReader1("codarticolo").ToString)
                        dataReader2 = command.ExecuteReader
                        dataReader2.Close()
                    End If

                    importProgress.Value = importProgress.Value + 1

                End While
            Else
                ' The gift rows written for the workers go too, so the order is not taken as generated.
                sql = "DELETE FROM ordinilav WHERE idordine = ?"
                command = New OleDbCommand(sql, con)
                command.Parameters.AddWithValue("@idordine", numeroOrdine)
                command.ExecuteNonQuery()
                con.Close()
                stopImport("Nessun lavoratore corrispondente agli articoli inseriti nell'ordine")
                Exit Sub
            End If
            ' The connection is closed before file generation, which opens its own connection.
            ' generaFileOrdine also calls generaSchedeOrdine, so all output exists before the
            ' success message is shown.
            con.Close()
            generaFileOrdine()
            MsgBox("Ordine generato con sucesso", vbInformation, "Fine")
            stopImport()
        End If
    End Sub

    ''' <summary>
    ''' Chooses the worker's size for one garment. Summer ("E") uses the odd-numbered arguments and
    ''' winter ("I") the even ones, each pair being jacket, trousers, jacket-coat, shoes. Example:
    ''' stagione "I" with "Pantaloni" returns t4, the tpantinv value. Any other season or
    ''' description leaves resulttaglia at 0, which ord2db treats as no size.
    ''' </summary>
    Private Function calcoloTaglia(stagione As String, descrizione As String, t1 As Integer, t2 As Integer, t3 As Integer, t4 As Integer, t5 As Integer, t6 As Integer, t7 As Integer, t8 As Integer)
        Dim resulttaglia As Integer
        If stagione = "E" Then
            If descrizione = "Giacca" Then
                resulttaglia = t1
            ElseIf descrizione = "Pantaloni" Then
                resulttaglia = t3
            ElseIf descrizione = "Giubbotto" Then
                resulttaglia = t5
            ElseIf descrizione = "Scarpe" Then
                resulttaglia = t7
            End If
        ElseIf stagione = "I" Then
            If descrizione = "Giacca" Then
                resulttaglia = t2
            ElseIf descrizione = "Pantaloni" Then
                resulttaglia = t4
            ElseIf descrizione = "Giubbotto" Then
                resulttaglia = t6
            ElseIf descrizione = "Scarpe" Then
                resulttaglia = t8
            End If
        End If
        Return resulttaglia
    End Function

    'funzione che mi permette di determinare la colonna di destinazione 
    'in base che desumo dalle misure tenendo presenti le misure anche 'singole misure'
    'tipo 'VES', 'CAL' o 'CAM'
    Private Function calcoloCampo(taglia As Integer, tipo As String)
        ' Two size scales of fifteen values each. misuradap is used only for tipo "VES"; every
        ' other tipo uses misuravesscar. The position in the chosen scale names the ordinigen
        ' column t1 to t15.
        Dim misuradap As Integer() = {40, 42, 44, 46, 48, 50, 52, 54, 56, 58, 60, 62, 64, 66, 68}
        Dim misuravesscar As Integer() = {36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 50}
        Dim arrayuse As Integer()
        Dim campo As String
        Dim posizione As Integer = 0

        If tipo = "VES" Then
            arrayuse = misuradap

        Else
            arrayuse = misuravesscar

        End If

        ' posizione is 1-based and stops at the first match. Example: VES size 48 is the fifth
        ' value, giving "t5"; another tipo with 43 is the eighth, giving "t8". A size in neither
        ' scale runs the loop to the end and gives "t15".
        For Each i As Integer In arrayuse
            posizione = posizione + 1
            If i = taglia Then
                Exit For
            End If
        Next
        campo = "t" & posizione
        Return campo
    End Function

    ''' <summary>
    ''' Writes the fixed-width text file for the order from the ordinigen rows. Each company gets
    ''' one "A" record with its address, followed by one "B" record per article. It then calls
    ''' generaSchedeOrdine. When no order is selected, the file step is skipped but the PDF step is
    ''' still called.
    ''' </summary>
    Private Function generaFileOrdine()
        Dim numeroOrdine As Integer = ordini.currentOrder

        If numeroOrdine > 0 Then
            Dim con As New OleDbConnection(My.MySettings.Default.dbConnectionString)
            Dim dataReader As OleDbDataReader
            Dim command As OleDbCommand
            Dim dataOrdine As Date
            Dim sql, riga, numordine, codimpresa, anagrafica, indirizzo, cap, citta, data, prov, codmateriale As String
            Dim precedente_codimpresa As Integer
            Dim filepath As String = ""
            ' The file is appended to record by record through SaveTextToFile. ord2db deletes any
            ' earlier copy first.
            filepath = "ordini/ord" + numeroOrdine.ToString.PadLeft(6, "0") + "_trac.txt"

            con.Open()
            sql = "SELECT COUNT(*) AS totale FROM ordinigen WHERE idordine = " & numeroOrdine
            command = New OleDbCommand(sql, con)
            dataReader = command.ExecuteReader
            dataReader.Read()
            importLabel.Text = "Generazione file ordine in corso... 3/4"
            wait(500)
            ' Sized from the ordinigen row count plus five steps of headroom, as in ord2db.
            importProgress.Maximum = dataReader("totale") + 5
            importProgress.Value = 0
            'GENERAZIONE FILE DI TRACCIATO 

            sql = "SELECT * FROM ordinigen WHERE idordine = " & numeroOrdine & " ORDER BY anagrafica, codimpresa, codarticolo"

            command = New OleDbCommand(sql, con)
            dataReader = command.ExecuteReader
            While dataReader.Read
                ' precedente_codimpresa starts at 0, and company codes were filtered to be above 0
                ' in ord2db, so the first row always writes a header. The codimpresa string set
                ' here is reused by every following "B" record of the same company.
                If precedente_codimpresa <> dataReader("codimpresa") Then
                    ' The six-digit number in the header is this company's first ordinigen id, not
                    ' the order number.
                    numordine = dataReader("idordinegen").ToString.PadLeft(6, "0")
                    codimpresa = dataReader("codimpresa").ToString.PadLeft(7, "0")
                    anagrafica = dataReader("anagrafica").ToString.PadRight(100, " ")
                    indirizzo = dataReader("indirizzo").ToString.PadRight(35, " ")
                    cap = dataReader("cap").ToString.PadLeft(5, "0")
                    citta = dataReader("citta").ToString.PadRight(30, " ")
                    prov = dataReader("prov").ToString.PadRight(2, " ")
                    dataOrdine = dataReader("data")
                    data = Format(dataOrdine, "ddMMyy")
                    If numordine.Length > 6 Then numordine = numordine.Substring(0, 6)
                    ' anagrafica is padded to 100 and then cut to 80, so it always takes exactly
                    ' 80 characters. The other padded fields are cut to their own pad width.
                    ' codimpresa is padded to 7 but never cut.
                    If anagrafica.Length > 80 Then anagrafica = anagrafica.Substring(0, 80)
                    If indirizzo.Length > 35 Then indirizzo = indirizzo.Substring(0, 35)
                    If cap.Length > 5 Then cap = cap.Substring(0, 5)
                    If citta.Length > 30 Then citta = citta.Substring(0, 30)
                    If prov.Length > 2 Then prov = prov.Substring(0, 2)
                    ' The header is "A", code (7), name (80), address (35), postal code (5), city
                    ' (30), province (2), date as ddMMyy (6), number (6) and two spaces: 174
                    ' characters before the line break when the code fits in seven digits.
                    riga = "A" & codimpresa & anagrafica & indirizzo & cap & citta & prov & data & numordine & "  " & vbCrLf
                    SaveTextToFile(riga, filepath, True, "")
                    precedente_codimpresa = dataReader("codimpresa")
                End If

                'APRIRE LA RIGA SENZA RITORNO CARROZZA E DOPO IL CICLO SCRIVERE ANCHE TIPOLOGIA TAGLIE E CODICE ARTICOLO. 
                riga = ""
                codmateriale = ""
                ' Each of the fifteen size columns becomes three characters: a count above zero is
                ' zero-padded (3 becomes "003") and zero becomes three spaces. A row with counts
                ' only in t5 and t6 therefore has "003" and "002" at its fifth and sixth slots.
                If dataReader("tipo") <> "OMG" Then
                    If dataReader("t1") > 0 Then riga = riga & dataReader("t1").ToString.PadLeft(3, "0") Else riga = riga & "   "
                    If dataReader("t2") > 0 Then riga = riga & dataReader("t2").ToString.PadLeft(3, "0") Else riga = riga & "   "
                    If dataReader("t3") > 0 Then riga = riga & dataReader("t3").ToString.PadLeft(3, "0") Else riga = riga & "   "
                    If dataReader("t4") > 0 Then riga = riga & dataReader("t4").ToString.PadLeft(3, "0") Else riga = riga & "   "
                    If dataReader("t5") > 0 Then riga = riga & dataReader("t5").ToString.PadLeft(3, "0") Else riga = riga & "   "
                    If dataReader("t6") > 0 Then riga = riga & dataReader("t6").ToString.PadLeft(3, "0") Else riga = riga & "   "
                    If dataReader("t7") > 0 Then riga = riga & dataReader("t7").ToString.PadLeft(3, "0") Else riga = riga & "   "
                    If dataReader("t8") > 0 Then riga = riga & dataReader("t8").ToString.PadLeft(3, "0") Else riga = riga & "   "
                    If dataReader("t9") > 0 Then riga = riga & dataReader("t9").ToString.PadLeft(3, "0") Else riga = riga & "   "
                    If dataReader("t10") > 0 Then riga = riga & dataReader("t10").ToString.PadLeft(3, "0") Else riga = riga & "   "
                    If dataReader("t11") > 0 Then riga = riga & dataReader("t11").ToString.PadLeft(3, "0") Else riga = riga & "   "
                    If dataReader("t12") > 0 Then riga = riga & dataReader("t12").ToString.PadLeft(3, "0") Else riga = riga & "   "
                    If dataReader("t13") > 0 Then riga = riga & dataReader("t13").ToString.PadLeft(3, "0") Else riga = riga & "   "
                    If dataReader("t14") > 0 Then riga = riga & dataReader("t14").ToString.PadLeft(3, "0") Else riga = riga & "   "
                    If dataReader("t15") > 0 Then riga = riga & dataReader("t15").ToString.PadLeft(3, "0") Else riga = riga & "   "
                    codmateriale = dataReader("tipo").ToString.PadRight(3, " ")
                Else
                    ' For 'OMG' rows riga is empty, so padding gives forty-five spaces, the same
                    ' width as the fifteen size slots. The material code is blank.
                    riga = riga.PadLeft(45, " ")
                    codmateriale = "   "
                End If
                ' The detail record is "B", code (7), size slots (45), three spaces, totale (5,
                ' zero-padded), tipo (3) and article code (10): 74 characters before the line
                ' break when each field fits its width.
                riga = "B" & codimpresa & riga & "   " & dataReader("totale").ToString.PadLeft(5, "0") & codmateriale & dataReader("codarticolo").ToString.PadRight(10, " ") & vbCrLf
                SaveTextToFile(riga, filepath, True, "")

                importProgress.Value = importProgress.Value + 1
            End While
            con.Close()
        End If

        generaSchedeOrdine()
        Return True
    End Function

    ''' <summary>
    ''' Builds two PDFs from the ordinilav rows. _gen.pdf has one section per company with a block
    ''' per worker (name, role, code, birth date, articles and a signature line). _sch.pdf has one
    ''' page per worker for size changes. Rows are read once in company-then-worker order. A change
    ''' of worker flushes the previous worker through addMateriale, and a change of company also
    ''' updates the header fields and starts a new page.
    ''' </summary>
    Private Function generaSchedeOrdine()
        Dim numeroOrdine As Integer = ordini.currentOrder

        If numeroOrdine > 0 Then
            Dim con As New OleDbConnection(My.MySettings.Default.dbConnectionString)
            Dim dataReader As OleDbDataReader
            Dim command As OleDbCommand
            Dim codimpresa, curLav As Integer

            Dim sql, linearichiesta, campo As String
            ' Used as the space after each worker's article table in _gen.pdf.
            Dim numArticoli As Integer = 30
            Dim filepath As String = "ordini/ord" + numeroOrdine.ToString.PadLeft(6, "0") + "_gen.pdf"
            Dim filepath2 As String = "ordini/ord" + numeroOrdine.ToString.PadLeft(6, "0") + "_sch.pdf"

            con.Open()
            sql = "SELECT COUNT(*) AS totale FROM ordinilav WHERE idordine = " & numeroOrdine
            command = New OleDbCommand(sql, con)
            dataReader = command.ExecuteReader
            dataReader.Read()
            importLabel.Text = "Generazione schede imprese e lavoratori in corso... 4/4"
            wait(500)
            ' Sized from the ordinilav row count plus five steps of headroom, since the loop steps
            ' once per row.
            importProgress.Maximum = dataReader("totale") + 5
            importProgress.Value = 0

            'GENERAZIONE SCHEDE IMPRESE E LAVORATORI
            sql = "SELECT ordini.anno, ordini.ordn, ordini.stagione, articoli.codarticolo, ordinilav.taglia, articoli.descrizione, imprese.codimpresa, imprese.anagrafica, imprese.indirizzo, imprese.cap, imprese.citta, imprese.prov, imprese.piva, tipoimpresa.descrizione, lavoratori.codlavoratore, lavoratori.anagrafica, lavoratori.datanasc, mansioni.descrizione FROM tipoimpresa RIGHT JOIN (((mansioni RIGHT JOIN ((ordinilav LEFT JOIN lavoratori ON ordinilav.codlavoratore = lavoratori.codlavoratore) LEFT JOIN articoli ON ordinilav.idarticolo = articoli.idarticolo) ON mansioni.idmansione = lavoratori.idmansione) LEFT JOIN imprese ON ordinilav.codimpresa = imprese.codimpresa) RIGHT JOIN ordini ON ordinilav.idordine = ordini.idordine) ON tipoimpresa.idtipoimp = imprese.idtipoimp WHERE ordinilav.idordine = " & numeroOrdine & " ORDER BY imprese.anagrafica, imprese.codimpresa, lavoratori.anagrafica, lavoratori.codlavoratore, articoli.descrizione"
            command = New OleDbCommand(sql, con)
            dataReader = command.ExecuteReader

            ' Both documents are A4 with 20-point margins. FileMode.Create replaces any existing
            ' file of the same name.
            Dim doc = New iTextSharp.text.Document(iTextSharp.text.PageSize.A4, 20, 20, 20, 20)
            Dim docwr = PdfWriter.GetInstance(doc, New FileStream(filepath, FileMode.Create))
            Dim doc2 = New iTextSharp.text.Document(iTextSharp.text.PageSize.A4, 20, 20, 20, 20)
            Dim docwr2 = PdfWriter.GetInstance(doc2, New FileStream(filepath2, FileMode.Create))
            Dim font As iTextSharp.text.Font = Nothing
            Dim cell As PdfPCell = Nothing

            Dim table As PdfPTable = Nothing
            Dim tableLavoratore As PdfPTable = Nothing
            Dim paragrafo As Paragraph = Nothing
            Dim bkColor As New BaseColor(220, 220, 220)

            'Add Footer Image HERE, add image in every page
            Dim Footer As Image = Image.GetInstance(Application.StartupPath & "\images\footer.gif")
            Footer.ScaleAbsolute(557, 68)
            Dim evento As New itsEvents
            ' The first page has no header, in every generation of the session.
            header_ragsoc = ""

            ' The page event is attached to the _gen.pdf writer only; _sch.pdf has none.
            docwr.PageEvent = evento

            doc.Open()
            doc2.Open()

            paragrafo = New Paragraph(vbCrLf & vbCrLf & vbCrLf & "SCHEDE RIEPILOGO MATERIALE IMPRESE", New Font(FontFactory.GetFont("ARIAL", 12, Font.BOLD)))
            paragrafo.Alignment = Element.ALIGN_CENTER
            doc.Add(paragrafo)

            paragrafo = New Paragraph(vbCrLf & vbCrLf & vbCrLf & "SCHEDE SOSTITUZIONE MATERIALE SINGOLO LAVORATORE", New Font(FontFactory.GetFont("ARIAL", 12, Font.BOLD)))
            paragrafo.Alignment = Element.ALIGN_CENTER
            doc2.Add(paragrafo)

            While dataReader.Read
                ' A new worker code starts a new block. curLav is 0 only before the first worker,
                ' so the first row opens a block without flushing anything.
                If curLav <> dataReader("codlavoratore") Then
                    If curLav > 0 Then

                        ' codimpresa still holds the previous company here. A mismatch means the
                        ' worker being flushed is the last of that company, so its table gets no
                        ' trailing space.
                        If codimpresa <> dataReader("codimpresa") Then
                            table.SpacingAfter = 0
                        End If
                        addMateriale(tableLavoratore, table, doc, doc2, docwr)
                    End If

                    'handle header
                    If codimpresa <> dataReader("codimpresa") Then
                        'passaggio da impresa a impresa
                        header_ragsoc = dataReader("imprese.anagrafica")
                        header_indirizzo = dataReader("indirizzo") & " - " & dataReader("cap") & " " & dataReader("citta") & " (" & dataReader("prov") & ")"
                        ' Only "E" counts as summer. Any other season value prints as winter in
                        ' both header texts.
                        If dataReader("stagione") = "E" Then linearichiesta = "Estate" Else linearichiesta = "Inverno"
                        If dataReader("stagione") = "E" Then header_stagione = "estiva" Else header_stagione = "invernale"
                        ' Multi-line text shown in the right column of every worker sheet. The
                        ' company code is zero-padded to six digits: 42 prints as 000042.
                        header_dett = "P.Iva: " & dataReader("piva") & vbCrLf & _
                        "Cod. Impresa: " & dataReader("codimpresa").ToString.PadLeft(6, "0") & vbCrLf & _
                        "Tipologia: " & dataReader("tipoimpresa.descrizione") & vbCrLf & _
                        "Stagione: " & linearichiesta & " " & dataReader("anno") & vbCrLf & _
                        "Ordine Stag. n: " & dataReader("ordn")
                        ' The footer goes on the page being left. It is skipped for the first
                        ' company, when codimpresa is still 0 and no company page exists yet.
                        If codimpresa > 0 Then
                            addFooter(doc, Footer)
                        End If
                        doc.NewPage()

                        codimpresa = dataReader("codimpresa")
                    End If
                    ' Fresh tables for the new worker: table holds article rows in three columns
                    ' (code, description, size) weighted 35:98:40, and tableLavoratore holds one
                    ' grey row of four cells weighted 120:115:40:40.
                    table = New PdfPTable(3)
                    table.WidthPercentage = 100
                    table.SpacingAfter = numArticoli
                    table.SetWidths(New Integer() {35, 98, 40})
                    tableLavoratore = New PdfPTable(4)
                    tableLavoratore.WidthPercentage = 100
                    tableLavoratore.SpacingAfter = 5
                    tableLavoratore.SpacingBefore = 0
                    tableLavoratore.SetWidths(New Integer() {120, 115, 40, 40})
                    lav_anagr = dataReader("lavoratori.anagrafica").ToString.ToUpper
                    lav_mans = dataReader("mansioni.descrizione").ToString
                    ' Roles longer than 40 characters are cut to 30 plus "...", so a 45-character
                    ' role prints as 33 characters. Roles of 31 to 40 characters stay whole.
                    If lav_mans.Length > 40 Then
                        lav_mans = lav_mans.Substring(0, 30) & "..."
                    End If
                    lav_cod = dataReader("codlavoratore")
                    ' The birth date becomes text through Visual Basic's implicit conversion, and
                    ' is printed as is on both PDFs.
                    lav_nasc = dataReader("datanasc")
                    lav_codimp = dataReader("codimpresa")

                    'impostazioni per scrittura dati lavoratore
                    font = FontFactory.GetFont("ARIAL", 9, Font.BOLD)
                    cell = New PdfPCell(New Phrase(lav_anagr, font))
                    cell.Border = 0
                    cell.PaddingBottom = 4
                    cell.BackgroundColor = bkColor
                    tableLavoratore.AddCell(cell)

                    'impostazioni per scrittura mansione lavoratore
                    font = FontFactory.GetFont("ARIAL", 8)
                    cell = New PdfPCell(New Phrase(lav_mans, font))
                    cell.Border = 0
                    cell.PaddingBottom = 4
                    cell.BackgroundColor = bkColor
                    tableLavoratore.AddCell(cell)

                    'scrittura codice lavoratore
                    cell = New PdfPCell(New Phrase("cod. " & lav_cod.ToString.PadLeft(6, "0"), font))
                    cell.Border = 0
                    cell.PaddingBottom = 4
                    cell.BackgroundColor = bkColor
                    tableLavoratore.AddCell(cell)

                    'scrittura data di nascita
                    cell = New PdfPCell(New Phrase("nato il " & lav_nasc, font))
                    cell.Border = 0
                    cell.PaddingBottom = 4
                    cell.HorizontalAlignment = Element.ALIGN_RIGHT
                    cell.BackgroundColor = bkColor
                    tableLavoratore.AddCell(cell)




                    ' Stored only after the worker fields are set, so the next row with the same
                    ' code adds articles without reopening the block.
                    curLav = lav_cod
                End If
                ' Each row adds exactly three cells, one full table row, so Rows.Count in
                ' addMateriale equals the worker's article count.
                font = FontFactory.GetFont("ARIAL", 8)
                cell = New PdfPCell(New Phrase(dataReader("codarticolo").ToString.ToUpper, font))
                cell.Border = 0
                cell.PaddingBottom = 5
                cell.BorderColorBottom = bkColor
                cell.BorderWidthBottom = 0.5
                table.AddCell(cell)

                cell = New PdfPCell(New Phrase(dataReader("articoli.descrizione").ToString.ToUpper, font))
                cell.Border = 0
                cell.PaddingBottom = 5
                cell.BorderColorBottom = bkColor
                cell.BorderWidthBottom = 0.5
                table.AddCell(cell)

                ' The size cell is left empty unless taglia is above zero.
                If dataReader("taglia") > 0 Then campo = "tgl. " & dataReader("taglia") Else campo = ""
                cell = New PdfPCell(New Phrase(campo, font))
                cell.Border = 0
                cell.PaddingBottom = 5
                cell.BorderColorBottom = bkColor
                cell.BorderWidthBottom = 0.5
                table.AddCell(cell)
                importProgress.Value = importProgress.Value + 1
            End While
            ' The loop only flushes a worker when the next one begins, so the last worker is
            ' flushed here, and the final company's last page gets its footer.
            addMateriale(tableLavoratore, table, doc, doc2, docwr)
            addFooter(doc, Footer)

            ' Closing both documents completes the two PDF files before the connection is
            ' released.
            doc.Close()
            doc2.Close()
            con.Close()
        End If

        Return True
    End Function

    ''' <summary>
    ''' Writes one worker's block to _gen.pdf and that worker's change sheet to _sch.pdf. It uses
    ''' the tables built in generaSchedeOrdine and the header_ and lav_ fields, so it must be called
    ''' after those fields are set for this worker and before the next worker's values replace them.
    ''' </summary>
    Private Function addMateriale(tableLavoratore As PdfPTable, tableMateriale As PdfPTable, doc As Document, doc2 As Document, wri As PdfWriter)
        'inserisce i materiali assegnati al lavoratore
        Dim cell As PdfPCell
        Dim bkColor As New BaseColor(220, 220, 220)
        Dim rowHeight As Integer = 15
        ' Estimated height of the block: rows plus two at 15 points each, then 15 + 5 + 30. For
        ' three articles: (3+2)*15 + 15 + 5 + 30 = 125 points.
        Dim minRowneeded As Integer = (tableMateriale.Rows.Count + 2) * rowHeight + rowHeight + 5 + 30
        ' The current vertical position less 70 points, the room left above the footer area. When
        ' less than the estimate remains, the block starts on a new page instead.
        Dim arrRowneeded As Integer = wri.GetVerticalPosition(False) - 70

        If arrRowneeded < minRowneeded Then
            doc.NewPage()
        End If

        Dim font As iTextSharp.text.Font
        Dim paragrafo As Paragraph

        ' Signature row spanning all three columns, added after the articles so it prints under
        ' them in _gen.pdf.
        Dim phr As New Phrase(" Firma per ricevuta   _______________________________________", New Font(FontFactory.GetFont("ARIAL", 8)))
        cell = New PdfPCell(phr)
        cell.HorizontalAlignment = Element.ALIGN_RIGHT
        cell.PaddingTop = 15
        cell.PaddingBottom = 0
        cell.Colspan = 3
        cell.Border = 0
        tableMateriale.AddCell(cell)

        doc.Add(tableLavoratore)
        doc.Add(tableMateriale)

        'istruzioni per creazione facciata materiale

        'impostazioni colori e pagina
        Dim bkColor2 As New BaseColor(220, 220, 220)
        ' Every worker's sheet starts on a new page. The first one follows the title page of
        ' _sch.pdf.
        doc2.NewPage()

        'dichiarazione variabili per questa sezione 

        Dim tableMaterialeLav As PdfPTable
        Dim cell2 As PdfPCell

        'impostazioni per tabella riepilogativa lavoratore
        tableMaterialeLav = New PdfPTable(2)
        tableMaterialeLav.SetWidths(New Integer() {400, 100})
        tableMaterialeLav.WidthPercentage = 100
        tableMaterialeLav.SpacingAfter = 50
        'creazone cella prima riga
        font = FontFactory.GetFont("ARIAL", 10)
        phr = New Phrase("Scheda per sostituzione abbigliamento e scarpe antinfortunistiche consegnati a: ", font)
        cell = New PdfPCell(phr)
        cell.Border = 0
        tableMaterialeLav.AddCell(cell)

        'creazone cella intestazione sullapo di destra delal scheda per sostituzione 1/2
        font = FontFactory.GetFont("ARIAL", 9)
        phr = New Phrase(header_dett, font)
        cell = New PdfPCell(phr)
        cell.HorizontalAlignment = Element.ALIGN_RIGHT
        cell.Rowspan = 4
        cell.Border = 0
        tableMaterialeLav.AddCell(cell)

        'creazone cella nominativo
        font = FontFactory.GetFont("ARIAL", 14, Font.BOLD)
        phr = New Phrase(lav_anagr, font)
        cell2 = New PdfPCell(phr)
        cell2.Border = 0
        tableMaterialeLav.AddCell(cell2)

        'creazone cella impresa
        font = FontFactory.GetFont("ARIAL", 10)
        phr = New Phrase(header_ragsoc, font)
        cell = New PdfPCell(phr)
        cell.Border = 0
        cell.PaddingBottom = 3
        tableMaterialeLav.AddCell(cell)


        'creazone cella matricola e mansione lavoratore
        font = FontFactory.GetFont("ARIAL", 9)
        phr = New Phrase("Cod. Lavoratore: " & lav_cod.ToString.PadLeft(6, "0") & "          Mansione: " & lav_mans & "          Nato il " & lav_nasc, font)
        cell = New PdfPCell(phr)
        cell.Border = 0
        tableMaterialeLav.AddCell(cell)

        doc2.Add(tableMaterialeLav)

        'inizio stesura paragrafo in paragrafo 2 su scheda di conservazione

        paragrafo = New Paragraph()
        Dim font2 As iTextSharp.text.Font = FontFactory.GetFont("ARIAL", 16, Font.BOLD)
        paragrafo = New Paragraph("DA CONSERVARE PER IL CAMBIO", font2)
        paragrafo.SetAlignment("Center")
        paragrafo.SpacingAfter = 20
        doc2.Add(paragrafo)

        'intestazione paragrafo oggetto scheda di conservazione

        font2 = FontFactory.GetFont("ARIAL", 9, Font.BOLD)
        paragrafo = New Paragraph("OGGETTO: abbigliamento e scarpe antinfortunistiche", font2)
        paragrafo.SpacingAfter = 10
        doc2.Add(paragrafo)

        'creazione paragrafo testo scheda di conservazione

        font2 = FontFactory.GetFont("ARIAL", 9)
        paragrafo = New Paragraph("Il pacco da Lei ricevuto, spedito all'impresa, contiene l'abbigliamento e le scarpe antinfortunistiche scelte dall'Ente Esempio per la fornitura " & header_stagione & "." & vbCrLf & _
        "A fondo pagina troverà l'elenco dei capi con la taglia da Lei assegnata e a fianco una casella dove segnare la nuova taglia o il nuovo numero di scarpa qualora uno o più capi non fossero della misura giusta." & vbCrLf & _
        "Il cambio dei capi di abbigliamento e/o/ delle scarpe per le taglie non corrispondenti verrà effettuato unicamente e gratuitamente presso i magazzini della ditta", font2)
        paragrafo.SpacingAfter = 5
        paragrafo.SetAlignment("Justify")
        doc2.Add(paragrafo)



        font2 = FontFactory.GetFont("ARIAL", 11, Font.BOLD)
        paragrafo = New Paragraph("FORNITORE ESEMPIO S.N.C.", font2)
        paragrafo.SpacingAfter = 5
        paragrafo.SetAlignment("Center")
        doc2.Add(paragrafo)

        font2 = FontFactory.GetFont("ARIAL", 9)
        paragrafo = New Paragraph("durante l'orario di apertura dei punti vendita nelle sedi di:", font2)
        paragrafo.SpacingAfter = 5
        doc2.Add(paragrafo)

        font2 = FontFactory.GetFont("ARIAL", 9)
        paragrafo = New Paragraph("• Sede Nord - Via Esempio n. 1" & vbCrLf & _
        "• Sede Sud - Via Esempio n. 2", font2)
        paragrafo.SpacingAfter = 5
        doc2.Add(paragrafo)

        font2 = FontFactory.GetFont("ARIAL", 9, Font.BOLD)
        paragrafo = New Paragraph("Per facilitare l'operazione di cambio servirà presentare:" & vbCrLf & _
        "• il tesserino di cantiere rilasciato dall'Ente Esempio" & vbCrLf & _
        "• la presente scheda compilata con la taglia richiesta per il cambio" & vbCrLf & _
        "• i capi per il cambio", font2)
        paragrafo.SpacingAfter = 5
        doc2.Add(paragrafo)

        font2 = FontFactory.GetFont("ARIAL", 11, Font.BOLD)
        paragrafo = New Paragraph("Le sostituzioni dei capi e/o delle scarpe dovranno essere effettuate tassativamente entro il: ", font2)
        paragrafo.SpacingAfter = 3
        doc2.Add(paragrafo)

        font2 = FontFactory.GetFont("ARIAL", 14, Font.BOLD)
        ' The change deadline comes from ordini.dataConsegna and is printed centred in large bold
        ' type.
        paragrafo = New Paragraph(ordini.dataConsegna, font2)
        paragrafo.SetAlignment("Center")
        paragrafo.SpacingAfter = 5
        doc2.Add(paragrafo)

        font2 = FontFactory.GetFont("ARIAL", 9)
        paragrafo = New Paragraph("Per ulteriori informazioni rivolgersi agli uffici dell'Ente Esempio al numero telefonico 000 0000000.", font2)
        paragrafo.SpacingAfter = 10
        doc2.Add(paragrafo)

        'generazione tabella materiale lavoratore 
        Dim materialeLav As PdfPTable
        Dim elencoCapi As PdfPTable
        Dim cell1 As PdfPCell
        ' Two-column table with the delivered list on the left and the space for the new size on
        ' the right, under one grey header row per column.
        materialeLav = New PdfPTable(2)
        materialeLav.SetWidths(New Integer() {400, 100})
        materialeLav.WidthPercentage = 100
        materialeLav.SpacingBefore = 30
        materialeLav.SpacingAfter = 30
        phr = New Phrase("ELENCO CAPI CONSEGNATI                                                TAGLIA CONSEGNATA", New Font(FontFactory.GetFont("ARIAL", 8, Font.BOLD)))
        cell = New PdfPCell(phr)
        cell.PaddingBottom = 4
        cell.BackgroundColor = bkColor2
        cell.HorizontalAlignment = Element.ALIGN_CENTER
        materialeLav.AddCell(cell)
        phr = New Phrase("TAGLIA CAMBIO", New Font(FontFactory.GetFont("ARIAL", 8, Font.BOLD)))
        cell = New PdfPCell(phr)
        cell.PaddingBottom = 4
        cell.BackgroundColor = bkColor2
        cell.HorizontalAlignment = Element.ALIGN_CENTER
        materialeLav.AddCell(cell)

        ' Removes the signature row added above. That happens after tableMateriale was added to
        ' doc, so the nested copy on this sheet lists only the articles.
        tableMateriale.DeleteLastRow()
        cell1 = New PdfPCell(tableMateriale)
        cell1.Padding = 1
        materialeLav.AddCell(cell1)

        elencoCapi = New PdfPTable(1)
        phr = New Phrase(" ", New Font(FontFactory.GetFont("ARIAL", 8)))

        ' After the deletion Rows.Count equals the article count, so the right column gets one
        ' empty underlined cell per delivered article. Three articles give three cells.
        For i As Integer = 0 To tableMateriale.Rows.Count - 1
            cell = New PdfPCell(phr)
            cell.Border = 0
            cell.PaddingBottom = 5
            cell.BorderColorBottom = bkColor2
            cell.BorderWidthBottom = 0.5
            elencoCapi.AddCell(cell)
        Next

        cell1 = New PdfPCell(elencoCapi)
        cell1.Padding = 1
        materialeLav.AddCell(cell1)

        doc2.Add(materialeLav)
        font2 = FontFactory.GetFont("ARIAL", 9)
        paragrafo = New Paragraph("Il sottoscritto dichiara di aver ricevuto" & vbCrLf & _
       "il cambio sopra citato." & vbCrLf & vbCrLf & "Firma per ricevuta", font2)
        paragrafo.SetAlignment("right")
        doc2.Add(paragrafo)
        Return True
    End Function


    ''' <summary>
    ''' Places the shared footer image at 20,20 points from the bottom-left corner of the current
    ''' page. The same Image instance is reused on every call.
    ''' </summary>
    Private Function addFooter(doc As Document, immagine As Image)
        'Add Footer Image HERE, add image in every page
        immagine.SetAbsolutePosition(20, 20)
        doc.Add(immagine)

        Return True
    End Function
End Class
