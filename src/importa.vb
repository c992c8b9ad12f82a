''' <summary>
''' Imports three fixed-width text files from the folder in files_path into the OLE DB database,
''' once, just after the form loads. Load arms importTimer, and its first tick stops the timer and
''' calls as2db. For each file, as2db empties a _tmp staging table, parses the file's rows by
''' character position into it with parameterised inserts, then merges staging into the live table
''' and empties staging again. Merges add rows whose key is absent and overwrite existing rows only
''' while their locked flag is False. One connection serves the whole run. Both the normal end and a
''' failed file read finish in stopImport.
''' </summary>
Public Class importa

    ''' <summary>
    ''' The import is not run here: enabling the timer defers as2db to the first tick, after Load
    ''' has returned, and the bar starts from zero.
    ''' </summary>
    Private Sub importa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        enabl()
        importTimer.Enabled = True
        importTimer.Start()
        importProgress.Value = 0
    End Sub

    ''' <summary>
    ''' Runs the three phases strictly in order on one connection, and each phase starts only after
    ''' the previous file's staging table has been merged and emptied. If a later file cannot be
    ''' read, the connection is closed and the remaining phases are skipped, but merges already
    ''' executed by earlier phases stay applied.
    ''' </summary>
    Private Sub as2db()

        ' An empty files_path means no export folder is known, so nothing is opened and the run
        ' ends with an error message.
        If files_path = "" Then
            stopImport("Impossibile trovare i files generati da AS400")
            Exit Sub
        End If

        Dim ts As System.DateTime = Now
        ' open a connection to the database

        Dim conn As New OleDb.OleDbConnection(My.Settings.dbConnectionString)
        conn.Open()

        importLabel.Text = "Importazione file Aziende (1/3)"
        wait(500)

        ' Clearing staging before reading means rows left from an interrupted earlier run cannot
        ' be merged a second time.
        Dim sql As String = "DELETE FROM imprese_tmp"
        Dim cmds As OleDb.OleDbCommand = New OleDb.OleDbCommand(sql, conn)
        cmds.ExecuteNonQuery()

        Dim elements As Array
        Dim readState As String = ""
        Dim fileC As String = ""
        Dim curRow As String
        Dim imprN As Integer
        Dim ragsoc As String
        Dim prov As String
        Dim indirizzo As String
        Dim cap As String
        Dim codfisc As String
        Dim citta As String
        Dim piva As String
        Dim annullato As String
        Dim idtipoimp As String
        Dim idsospensione As String
        ' GetFileContents reports failure through readState, and any non-empty value is treated as
        ' the error text that stopImport shows.
        fileC = GetFileContents(files_path & "\CEAZI00P.txt", readState)
        If readState <> "" Then
            conn.Close()
            stopImport(readState)
            Exit Sub
        End If

        ' Splitting on LF alone keeps any CR at the end of each row. A trailing newline yields a
        ' final empty element, which the Length > 1 test skips, along with rows holding only a
        ' stray CR.
        elements = fileC.Split(vbLf)
        ' The bar is reset for each file, so it shows only the current phase. The extra 5 leaves
        ' room for the three steps after the loop.
        importProgress.Maximum = elements.Length + 5
        importProgress.Step = 1
        importProgress.Value = 0

        For i As Integer = 0 To elements.Length - 1
            curRow = elements(i)
            If curRow.Length > 1 Then

                ' Fields sit at fixed zero-based positions; for example, Substring(4, 4) reads
                ' characters 4 to 7. Each company row must be at least 485 characters long,
                ' because the last field read starts at index 483 and is 2 wide.
                annullato = Trim(curRow.Substring(1, 1))
                ' Val returns 0 for blank text and stops at the first non-numeric character, so a
                ' blank code gives 0 and the row is not inserted.
                imprN = Val(Trim(curRow.Substring(4, 4)))
                ragsoc = Trim(curRow.Substring(13, 40))
                indirizzo = Trim(curRow.Substring(56, 40))
                cap = Trim(curRow.Substring(98, 5))
                citta = Trim(curRow.Substring(107, 34))
                prov = Trim(curRow.Substring(144, 2))
                codfisc = Trim(curRow.Substring(149, 16))
                piva = Trim(curRow.Substring(167, 11))
                ' A non-blank piva is left-padded with zeros to 11 characters, so "1234567"
                ' becomes "00001234567". A blank piva stays empty.
                If piva <> "" Then piva = piva.PadLeft(11, "0")
                idtipoimp = Trim(curRow.Substring(182, 1))
                idsospensione = Trim(curRow.Substring(483, 2))

                '  INSERT impresa into temp table
                If imprN > 0 Then
                    ' OLE DB binds ? markers by position, not by the @ names, so the parameters
                    ' below must be added in exactly the order of the column list.
                    sql = "INSERT INTO imprese_tmp " & _
                        "(codimpresa,annullato,anagrafica,indirizzo,cap,citta,prov,codfisc,piva,idtipoimp,idsospensione) " & _
                        "VALUES (?,?,?,?,?,?,?,?,?,?,?)"
                    ' An OleDbException on one row, such as a constraint violation, is swallowed.
                    ' That row is then simply missing from staging and the loop goes on.
                    Try
                        cmds = New OleDb.OleDbCommand(sql, conn)
                        cmds.Parameters.AddWithValue("@codimpresa", imprN)
                        cmds.Parameters.AddWithValue("@annullato", annullato)
                        cmds.Parameters.AddWithValue("@anagrafica", ragsoc)
                        cmds.Parameters.AddWithValue("@indirizzo", indirizzo)
                        cmds.Parameters.AddWithValue("@cap", cap)
                        cmds.Parameters.AddWithValue("@citta", citta)
                        cmds.Parameters.AddWithValue("@prov", prov)
                        cmds.Parameters.AddWithValue("@codfisc", codfisc)
                        cmds.Parameters.AddWithValue("@piva", piva)
                        cmds.Parameters.AddWithValue("@idtipoimp", idtipoimp)
                        cmds.Parameters.AddWithValue("@idsospensione", idsospensione)
                        cmds.ExecuteNonQuery()
                    Catch ex As OleDb.OleDbException
                    End Try
                End If

                ' The bar advances for every row longer than one character, whether its insert
                ' succeeded, failed or was skipped by the code check.
                importProgress.Value = importProgress.Value + 1
            End If
        Next i

        '
        '   MOVE DATA from temp to AZIENDE
        '
        sql = "INSERT INTO imprese SELECT * FROM imprese_tmp WHERE imprese_tmp.codimpresa NOT IN (SELECT codimpresa FROM imprese)"
        ' Copies every staging column into imprese, so the two tables' columns must correspond.
        ' Only codes not yet in imprese are added.
        cmds = New OleDb.OleDbCommand(sql, conn)
        cmds.ExecuteNonQuery()

        importProgress.Value = importProgress.Value + 1

        ' This update runs after the insert, so freshly added rows already equal their staging
        ' rows and are left alone. An existing row is overwritten only when it is unlocked and at
        ' least one listed field differs.
        sql = "UPDATE imprese,imprese_tmp SET imprese.annullato = imprese_tmp.annullato, " & _
                    "imprese.anagrafica = imprese_tmp.anagrafica, " & _
                    "imprese.indirizzo = imprese_tmp.indirizzo, " & _
                    "imprese.cap = imprese_tmp.cap, " & _
                    "imprese.citta = imprese_tmp.citta, " & _
                    "imprese.prov = imprese_tmp.prov, " & _
                    "imprese.codfisc = imprese_tmp.codfisc, " & _
                    "imprese.piva = imprese_tmp.piva, " & _
                    "imprese.idtipoimp = imprese_tmp.idtipoimp, " & _
                    "imprese.idsospensione = imprese_tmp.idsospensione" & _
                " WHERE imprese.codimpresa = imprese_tmp.codimpresa" & _
                " AND imprese.locked = False" & _
                " AND (imprese.annullato <> imprese_tmp.annullato" & _
                " OR imprese.anagrafica <> imprese_tmp.anagrafica" & _
                " OR imprese.indirizzo <> imprese_tmp.indirizzo" & _
                " OR imprese.cap <> imprese_tmp.cap" & _
                " OR imprese.citta <> imprese_tmp.citta" & _
                " OR imprese.prov <> imprese_tmp.prov" & _
                " OR imprese.codfisc <> imprese_tmp.codfisc" & _
                " OR imprese.piva <> imprese_tmp.piva" & _
                " OR imprese.idtipoimp <> imprese_tmp.idtipoimp" & _
                " OR imprese.idsospensione <> imprese_tmp.idsospensione)"
        cmds = New OleDb.OleDbCommand(sql, conn)
        cmds.ExecuteNonQuery()

        importProgress.Value = importProgress.Value + 1

        ' Emptying staging after the merge leaves it clean for the next phase or run.
        sql = "DELETE FROM imprese_tmp"
        cmds = New OleDb.OleDbCommand(sql, conn)
        cmds.ExecuteNonQuery()

        importProgress.Value = importProgress.Value + 1

        importLabel.Text = "Importazione file Lavoratori (2/3)"
        wait(500)

        Dim codlavoratore As Integer
        Dim luogonasc As String
        Dim datanasc As String
        Dim dataassunz As String
        Dim idposizione As String
        Dim idmansione As String
        Dim opimp As String
        Dim oreabb As Integer
        Dim snabb As String

        sql = "DELETE FROM lavoratori_tmp"
        cmds = New OleDb.OleDbCommand(sql, conn)
        cmds.ExecuteNonQuery()

        readState = ""
        fileC = ""
        fileC = GetFileContents(files_path & "\CEDIP00F.txt", readState)
        If readState <> "" Then
            conn.Close()
            stopImport(readState)
            Exit Sub
        End If

        ' Same splitting and reset as the company file: the bar restarts from zero for this phase.
        elements = fileC.Split(vbLf)
        importProgress.Maximum = elements.Length + 5
        importProgress.Value = 0

        For i As Integer = 0 To elements.Length - 1
            curRow = elements(i)
            If curRow.Length > 1 Then

                ' Worker rows must be at least 625 characters long, since snabb is read at index
                ' 624. Both date fields pass through toDate before binding.
                annullato = Trim(curRow.Substring(0, 1))
                codlavoratore = Val(Trim(curRow.Substring(2, 5)))
                ragsoc = Trim(curRow.Substring(24, 35))
                indirizzo = Trim(curRow.Substring(61, 40))
                cap = Trim(curRow.Substring(102, 5))
                citta = Trim(curRow.Substring(107, 34))
                prov = Trim(curRow.Substring(141, 2))
                codfisc = Trim(curRow.Substring(143, 16))
                luogonasc = Trim(curRow.Substring(159, 30))
                datanasc = toDate(Trim(curRow.Substring(192, 8)))
                ' imprN is reused here to hold the worker's company code, read from a 6-character
                ' field rather than the 4 used in the company file.
                imprN = Val(Trim(curRow.Substring(244, 6)))
                dataassunz = toDate(Trim(curRow.Substring(251, 8)))
                idposizione = Trim(curRow.Substring(268, 2))
                idmansione = Trim(curRow.Substring(293, 2))
                opimp = Trim(curRow.Substring(382, 1))
                ' Val returns a Double that is implicitly narrowed into the Integer oreabb. For
                ' example, "  12.5" trims to 12.5, which VB's banker's rounding turns into 12.
                oreabb = Val(Trim(curRow.Substring(617, 6)))
                snabb = Trim(curRow.Substring(624, 1))

                '  INSERT lavoratore into temp table
                If codlavoratore > 0 Then
                    ' Same positional binding rule: the 17 parameters must follow this column list
                    ' in order.
                    sql = "INSERT INTO lavoratori_tmp " & _
                        "(codlavoratore,codimpresa,annullato,anagrafica,indirizzo,cap,citta,prov,codfisc,luogonasc,datanasc,dataassunz,idposizione,idmansione,opimp,oreabb,snabb) " & _
                        "VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                    Try
                        cmds = New OleDb.OleDbCommand(sql, conn)
                        cmds.Parameters.AddWithValue("@codlavoratore", codlavoratore)
                        cmds.Parameters.AddWithValue("@codimpresa", imprN)
                        cmds.Parameters.AddWithValue("@annullato", annullato)
                        cmds.Parameters.AddWithValue("@anagrafica", ragsoc)
                        cmds.Parameters.AddWithValue("@indirizzo", indirizzo)
                        cmds.Parameters.AddWithValue("@cap", cap)
                        cmds.Parameters.AddWithValue("@citta", citta)
                        cmds.Parameters.AddWithValue("@prov", prov)
                        cmds.Parameters.AddWithValue("@codfisc", codfisc)
                        cmds.Parameters.AddWithValue("@luogonasc", luogonasc)
                        cmds.Parameters.AddWithValue("@datanasc", datanasc)
                        cmds.Parameters.AddWithValue("@dataassunz", dataassunz)
                        cmds.Parameters.AddWithValue("@idposizione", idposizione)
                        cmds.Parameters.AddWithValue("@idmansione", idmansione)
                        cmds.Parameters.AddWithValue("@opimp", opimp)
                        cmds.Parameters.AddWithValue("@oreabb", oreabb)
                        cmds.Parameters.AddWithValue("@snabb", snabb)
                        cmds.ExecuteNonQuery()
                    Catch ex As OleDb.OleDbException
                    End Try
                End If

                importProgress.Value = importProgress.Value + 1
            End If
        Next i

        '
        '   MOVE DATA from temp to lavoratori

        ' check whether lavoratori is empty
        Dim empty As Boolean = False
        ' The count is taken before any worker is inserted, so empty records whether lavoratori
        ' had no rows when this phase began.
        sql = "SELECT COUNT(*) AS totale FROM lavoratori"
        cmds = New OleDb.OleDbCommand(sql, conn)
        Dim dr As OleDb.OleDbDataReader = cmds.ExecuteReader()
        If dr.Read() Then
            ' dr("totale") is an Object, so this comparison with 0 is resolved late-bound at run
            ' time.
            If dr("totale") = 0 Then
                empty = True
            End If
        End If
        ' The reader must be closed before the same connection can execute the next command.
        dr.Close()

        ' flag changed workers as updated
        sql = "UPDATE lavoratori, lavoratori_tmp SET lavoratori.updated = True WHERE lavoratori.codlavoratore = lavoratori_tmp.codlavoratore " & _
            "AND lavoratori.locked = False AND " & _
            "(lavoratori.codimpresa <> lavoratori_tmp.codimpresa " & _
            "OR lavoratori.annullato <> lavoratori_tmp.annullato " & _
            "OR lavoratori.anagrafica <> lavoratori_tmp.anagrafica) "
        ' This must run before the full update below, because that update overwrites codimpresa,
        ' annullato and anagrafica and would erase the differences this flag depends on. Only
        ' those three fields set updated; changes to other fields do not. The flag is only ever
        ' set to True here.
        cmds = New OleDb.OleDbCommand(sql, conn)
        cmds.ExecuteNonQuery()

        ' Unlike the company merge, every unlocked matching worker is overwritten, whether or not
        ' anything changed.
        sql = "UPDATE lavoratori,lavoratori_tmp SET lavoratori.codimpresa = lavoratori_tmp.codimpresa," & _
            "lavoratori.annullato = lavoratori_tmp.annullato," & _
            "lavoratori.anagrafica = lavoratori_tmp.anagrafica," & _
            "lavoratori.indirizzo = lavoratori_tmp.indirizzo," & _
            "lavoratori.cap = lavoratori_tmp.cap," & _
            "lavoratori.citta = lavoratori_tmp.citta," & _
            "lavoratori.prov = lavoratori_tmp.prov," & _
            "lavoratori.codfisc = lavoratori_tmp.codfisc," & _
            "lavoratori.luogonasc = lavoratori_tmp.luogonasc," & _
            "lavoratori.datanasc = lavoratori_tmp.datanasc," & _
            "lavoratori.dataassunz = lavoratori_tmp.dataassunz," & _
            "lavoratori.idposizione = lavoratori_tmp.idposizione," & _
            "lavoratori.idmansione = lavoratori_tmp.idmansione," & _
            "lavoratori.opimp = lavoratori_tmp.opimp," & _
            "lavoratori.oreabb = lavoratori_tmp.oreabb," & _
            "lavoratori.snabb = lavoratori_tmp.snabb" & _
            " WHERE lavoratori.codlavoratore = lavoratori_tmp.codlavoratore" & _
            " AND lavoratori.locked = False"
        cmds = New OleDb.OleDbCommand(sql, conn)
        cmds.ExecuteNonQuery()

        importProgress.Value = importProgress.Value + 1

        ' insert new users
        sql = "INSERT INTO lavoratori SELECT * FROM lavoratori_tmp WHERE lavoratori_tmp.codlavoratore NOT IN (SELECT codlavoratore FROM lavoratori)"
        ' New workers are inserted after both updates, so neither update touches them. SELECT *
        ' again needs the staging columns to correspond to lavoratori.
        cmds = New OleDb.OleDbCommand(sql, conn)
        cmds.ExecuteNonQuery()

        importProgress.Value = importProgress.Value + 1

        ' table was empty, clean updated flag
        If empty Then
            ' Clears updated on every row, so an import into a table that started empty leaves no
            ' worker flagged.
            sql = "UPDATE lavoratori SET updated = False"
            cmds = New OleDb.OleDbCommand(sql, conn)
            cmds.ExecuteNonQuery()
        End If

        ' empty temp
        sql = "DELETE FROM lavoratori_tmp"
        cmds = New OleDb.OleDbCommand(sql, conn)
        cmds.ExecuteNonQuery()

        importProgress.Value = importProgress.Value + 1

        importLabel.Text = "Importazione file Taglie (3/3)"
        wait(500)

        ' Here staging is cleared before the file is read, so a read failure in this phase still
        ' leaves taglie_tmp empty.
        sql = "DELETE FROM taglie_tmp"
        cmds = New OleDb.OleDbCommand(sql, conn)
        cmds.ExecuteNonQuery()

        Dim idlavoro As String
        Dim tgiaccaest As Integer
        Dim tgiaccainv As Integer
        Dim tpantest As Integer
        Dim tpantinv As Integer
        Dim nscarpest As Integer
        Dim nscarpinv As Integer
        Dim tgiubest As Integer
        Dim tgiubinv As Integer

        readState = ""
        fileC = ""
        fileC = GetFileContents(files_path & "\CEDI100F.txt", readState)
        If readState <> "" Then
            conn.Close()
            stopImport(readState)
            Exit Sub
        End If

        elements = fileC.Split(vbLf)
        importProgress.Maximum = elements.Length + 5
        importProgress.Value = 0

        For i As Integer = 0 To elements.Length - 1
            curRow = elements(i)
            If curRow.Length > 1 Then

                ' Size rows must be at least 33 characters long. Each size field is two characters
                ' wide with one unread character between fields, so they sit at positions 10–11,
                ' 13–14, 16–17 and so on.
                annullato = Trim(curRow.Substring(0, 1))
                codlavoratore = Val(Trim(curRow.Substring(2, 5)))
                idlavoro = Trim(curRow.Substring(7, 2))
                tgiaccaest = Val(Trim(curRow.Substring(10, 2)))
                tpantest = Val(Trim(curRow.Substring(13, 2)))
                tgiubest = Val(Trim(curRow.Substring(16, 2)))
                nscarpest = Val(Trim(curRow.Substring(19, 2)))
                tgiaccainv = Val(Trim(curRow.Substring(22, 2)))
                tpantinv = Val(Trim(curRow.Substring(25, 2)))
                tgiubinv = Val(Trim(curRow.Substring(28, 2)))
                nscarpinv = Val(Trim(curRow.Substring(31, 2)))

                '  INSERT taglie into temp table
                sql = "INSERT INTO taglie_tmp " & _
                    "(codlavoratore,annullato,idlavoro,tgiaccaest,tgiaccainv,tpantest,tpantinv,tgiubest,tgiubinv,nscarpest,nscarpinv) " & _
                    "VALUES (?,?,?,?,?,?,?,?,?,?,?)"
                ' There is no code check in this phase: a row whose codlavoratore parses to 0 is
                ' still inserted unless the database rejects it.
                Try
                    cmds = New OleDb.OleDbCommand(sql, conn)
                    cmds.Parameters.AddWithValue("@codlavoratore", codlavoratore)
                    cmds.Parameters.AddWithValue("@annullato", annullato)
                    cmds.Parameters.AddWithValue("@idlavoro", idlavoro)
                    cmds.Parameters.AddWithValue("@tgiaccaest", tgiaccaest)
                    cmds.Parameters.AddWithValue("@tgiaccainv", tgiaccainv)
                    cmds.Parameters.AddWithValue("@tpantest", tpantest)
                    cmds.Parameters.AddWithValue("@tpantinv", tpantinv)
                    cmds.Parameters.AddWithValue("@tgiubest", tgiubest)
                    cmds.Parameters.AddWithValue("@tgiubinv", tgiubinv)
                    cmds.Parameters.AddWithValue("@nscarpest", nscarpest)
                    cmds.Parameters.AddWithValue("@nscarpinv", nscarpinv)
                    cmds.ExecuteNonQuery()
                Catch ex As OleDb.OleDbException
                End Try

                importProgress.Value = importProgress.Value + 1
            End If
        Next i

        ' move to real table
        sql = "INSERT INTO taglie SELECT * FROM taglie_tmp WHERE taglie_tmp.codlavoratore NOT IN (SELECT codlavoratore FROM taglie)"
        ' Rows are keyed by codlavoratore alone. A worker already present in taglie is not
        ' inserted again, and their staging row only takes part in the update below.
        cmds = New OleDb.OleDbCommand(sql, conn)
        cmds.ExecuteNonQuery()

        importProgress.Value = importProgress.Value + 1

        ' update data and non locked rows
        sql = "UPDATE taglie,taglie_tmp SET taglie.annullato = taglie_tmp.annullato," & _
                    "taglie.idlavoro = taglie_tmp.idlavoro," & _
                    "taglie.tgiaccaest = taglie_tmp.tgiaccaest," & _
                    "taglie.tgiaccainv = taglie_tmp.tgiaccainv," & _
                    "taglie.tpantest = taglie_tmp.tpantest," & _
                    "taglie.tpantinv = taglie_tmp.tpantinv," & _
                    "taglie.tgiubest = taglie_tmp.tgiubest," & _
                    "taglie.tgiubinv = taglie_tmp.tgiubinv," & _
                    "taglie.nscarpest = taglie_tmp.nscarpest," & _
                    "taglie.nscarpinv = taglie_tmp.nscarpinv" & _
                " WHERE taglie.codlavoratore = taglie_tmp.codlavoratore" & _
                " AND taglie.locked = False" & _
                " AND (taglie.annullato <> taglie_tmp.annullato" & _
                " OR taglie.idlavoro <> taglie_tmp.idlavoro" & _
                " OR taglie.tgiaccaest <> taglie_tmp.tgiaccaest" & _
                " OR taglie.tgiaccainv <> taglie_tmp.tgiaccainv" & _
                " OR taglie.tpantest <> taglie_tmp.tpantest" & _
                " OR taglie.tpantinv <> taglie_tmp.tpantinv" & _
                " OR taglie.tgiubest <> taglie_tmp.tgiubest" & _
                " OR taglie.tgiubinv <> taglie_tmp.tgiubinv" & _
                " OR taglie.nscarpest <> taglie_tmp.nscarpest" & _
                " OR taglie.nscarpinv <> taglie_tmp.nscarpinv)"
        ' Same rule as for companies: only unlocked rows with at least one differing field are
        ' overwritten, and rows just inserted already match their staging rows.
        cmds = New OleDb.OleDbCommand(sql, conn)
        cmds.ExecuteNonQuery()

        importProgress.Value = importProgress.Value + 1

        ' clear temp
        sql = "DELETE FROM taglie_tmp"
        cmds = New OleDb.OleDbCommand(sql, conn)
        cmds.ExecuteNonQuery()

        importProgress.Value = importProgress.Value + 1

        ' The connection is closed before stopImport, because stopImport may open another form
        ' with ShowDialog, which does not return until that form closes.
        conn.Close()
        stopImport()

    End Sub

    ''' <summary>
    ''' Common exit for success and failure: a non-empty msg is first shown as a critical message
    ''' box. Then, if the ordini form is visible, this form is hidden and creaordine is shown
    ''' modally with ordini as its owner. Otherwise enabl is called and this form closes. Both
    ''' branches run after an error as well.
    ''' </summary>
    Private Sub stopImport(Optional ByVal msg As String = "")
        If msg <> "" Then
            MsgBox(msg, MsgBoxStyle.Critical, "Errore!")
        End If
        If ordini.Visible = True Then
            Me.Hide()
            creaordine.ShowDialog(ordini)
        Else
            enabl()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The timer is stopped and disabled before calling as2db, so the import is started only once
    ''' per load.
    ''' </summary>
    Private Sub importTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles importTimer.Tick
        importTimer.Stop()
        importTimer.Enabled = False

        as2db()
    End Sub
End Class
