' Edits one worker chosen in the lavoratori form's grid. On load it fills the lookup tables, adds
' a blank first row to each, and reads the worker's record with its sizes row into the controls.
' Saving validates the fields, rejects a code held by another worker, warns on a duplicate fiscal
' code, updates lavoratori, then rebuilds the taglie row. Deleting removes both rows and the grid
' row, and the lock button toggles the locked flag in both tables through attiva. Load, attiva and
' delete share the cn, Cmd, query and dr fields, while save uses its own local connection.
Imports System.Data.OleDb

Public Class lavoratori_edit
    ''' <summary>
    ''' Read from the grid's first selected cell when the form is created, so a row must be selected
    ''' before it opens. It keeps the code the worker had at opening, and every WHERE clause uses
    ''' it, even after save changes the code.
    ''' </summary>
    Public currentLav As Integer = lavoratori.lavoratoriList.SelectedCells(0).Value
    ''' <summary>
    ''' One connection, opened and closed around each use; the FormClosed handler closes it if it
    ''' was left open.
    ''' </summary>
    Dim cn As New OleDbConnection(My.Settings.dbConnectionString)
    Dim Cmd As OleDbCommand
    Dim query As String
    Dim dr As OleDbDataReader

    Private Sub lavoratori_edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lookup tables are filled first so the bound combo boxes hold their values before
        ' SelectedValue is set from the record below.
        Me.LavoriTableAdapter.Fill(Me.DbDataSet.lavori)
        Me.MansioniTableAdapter.Fill(Me.DbDataSet.mansioni)
        Me.PosizioniTableAdapter.Fill(Me.DbDataSet.posizioni)
        Me.ImpreseTableAdapter.Fill(Me.DbDataSet.imprese)
        newlav_cod.Focus()

        Dim mans As DataRow
        ' A blank row at index 0 gives each combo an empty choice. Text keys use "" and imprese
        ' uses 0, which match the empty values that save writes through "" & SelectedValue and
        ' Val(newlav_imp.SelectedValue).
        mans = DbDataSet.mansioni.NewRow
        mans(0) = ""
        mans(1) = ""
        DbDataSet.mansioni.Rows.InsertAt(mans, 0)

        Dim pos As DataRow
        pos = DbDataSet.posizioni.NewRow
        pos(0) = ""
        pos(1) = ""
        DbDataSet.posizioni.Rows.InsertAt(pos, 0)

        Dim imp As DataRow
        imp = DbDataSet.imprese.NewRow
        imp(0) = 0
        imp(1) = ""
        DbDataSet.imprese.Rows.InsertAt(imp, 0)

        Dim l As DataRow
        l = DbDataSet.lavori.NewRow
        l(0) = ""
        l(1) = ""
        DbDataSet.lavori.Rows.InsertAt(l, 0)

        ' AcceptChanges marks the inserted blank rows as unchanged, so the dataset does not treat
        ' them as pending inserts.
        DbDataSet.AcceptChanges()

        ' tabella lavoratori
        query = "SELECT lavoratori.*, " & _
                "taglie.idlavoro, taglie.tgiaccaest, taglie.tgiaccainv, taglie.tpantest, taglie.tpantinv, taglie.tgiubest, taglie.tgiubinv, taglie.nscarpest, taglie.nscarpinv " & _
                "FROM lavoratori " & _
                "LEFT JOIN taglie ON lavoratori.codlavoratore = taglie.codlavoratore " & _
                "WHERE lavoratori.codlavoratore = " & currentLav
        ' currentLav is an Integer, so the WHERE clause built by concatenation holds only a
        ' number.
        cn.Open()
        Cmd = New OleDbCommand(query, cn)
        dr = Cmd.ExecuteReader
        ' If no row matches, the controls keep their designer values and attiva is not called, so
        ' the buttons stay in their designer state.
        If dr.Read() Then
                ' These ordinals follow the column order of lavoratori.*, and column 2 is not
                ' shown. lavoratori has 19 columns, which puts taglie.idlavoro at 19 and the sizes
                ' at 20–27.
                Me.newlav_cod.Text = dr(0)
                Me.newlav_imp.SelectedValue = dr(1)
                Me.newlav_anagr.Text = dr(3)
                Me.newlav_ind.Text = dr(4)
                Me.newlav_cap.Text = dr(5)
                Me.newlav_cit.Text = dr(6)
                Me.newlav_prv.Text = dr(7)
                Me.newlav_cfisc.Text = dr(8)
                Me.newlav_lnasc.Text = dr(9)
                Me.newlav_dnasc.Text = dr(10)
                Me.newlav_dass.Text = dr(11)
                Me.newlav_pos.SelectedValue = dr(12)
                Me.newlav_mans.SelectedValue = dr(13)
                ' Only "I" flips the radio buttons; any other value leaves them as designed. Save
                ' writes this column back as "I" when newlav_im is checked and "O" otherwise.
                If dr(14) = "I" Then
                    Me.newlav_op.Checked = False
                    Me.newlav_im.Checked = True
                End If
                Me.newlav_oreord.Text = dr(15)
                Me.newlav_snabb.SelectedItem = dr(16)

                ' This value is read by name. Under the LEFT JOIN, a worker with no taglie row
                ' gets DBNull here and in the size columns, and ToString turns those sizes into
                ' "".
                Me.idlavoro.SelectedValue = dr("idlavoro")

                Me.tgiaccaest.SelectedItem = dr(20).ToString
                Me.tgiaccainv.SelectedItem = dr(21).ToString
                Me.tpantest.SelectedItem = dr(22).ToString
                Me.tpantinv.SelectedItem = dr(23).ToString
                Me.tgiubest.SelectedItem = dr(24).ToString
                Me.tgiubinv.SelectedItem = dr(25).ToString
                Me.nscarpest.SelectedItem = dr(26).ToString
                Me.nscarpinv.SelectedItem = dr(27).ToString

                ' The locked column is passed straight as active, so a stored True enables Save
                ' and Delete and shows the unlocked image.
                attiva(dr("locked"))
        End If
        cn.Close()
    End Sub

    ''' <summary>
    ''' Sets the Save and Delete buttons and the lock image from active. With save True, it also
    ''' writes the same flag to both tables; the Boolean is concatenated as its text, True or False.
    ''' </summary>
    Private Sub attiva(ByVal active As Boolean, Optional ByVal save As Boolean = False)
        buttonSave.Enabled = active
        buttonDel.Enabled = active
        If active = True Then
            Me.buttonLocked.Image = Image.FromFile(IO.Path.Combine(Application.StartupPath, "images", "unlocked.png"))
        Else
            Me.buttonLocked.Image = Image.FromFile(IO.Path.Combine(Application.StartupPath, "images", "locked.png"))
        End If
        If save = True Then
            cn.Open()
            query = "UPDATE lavoratori SET locked = " & active & " WHERE codlavoratore = " & currentLav
            Cmd = New OleDbCommand(query, cn)
            dr = Cmd.ExecuteReader

            query = "UPDATE taglie SET locked = " & active & " WHERE codlavoratore = " & currentLav
            Cmd = New OleDbCommand(query, cn)
            dr = Cmd.ExecuteReader
            cn.Close()
        End If
    End Sub

    Private Sub lavoratori_edit_unLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        If cn.State = ConnectionState.Open Then
            cn.Close()
        End If
        ' Dispose releases the form, so each edit needs a new instance with a fresh currentLav.
        Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dispose()
    End Sub

    Private Sub buttonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSave.Click
        Dim outstr As String = ""
        ' The checks run in order and only the first failure is shown. For example, a code of
        ' "abc" with a blank name reports only the code error.
        If Not IsNumeric(newlav_cod.Text) Then
            outstr = "Codice deve essere un numero"
        ElseIf Val(newlav_cod.Text) = 0 Then
            outstr = "Codice deve essere maggiore di zero"
        ElseIf Trim(newlav_anagr.Text) = "" Then
            outstr = "Inserire l'anagrafica"
        ElseIf Trim(newlav_cfisc.Text) <> "" And Trim(newlav_cfisc.Text).Length < 11 Then
            outstr = "Inserire il Codice fiscale correttamente"
        ElseIf Trim(newlav_cap.Text) <> "" And (newlav_cap.Text.Length <> 5 Or Not IsNumeric(newlav_cap.Text)) Then
            outstr = "Inserire il C.A.P. correttamente"
        ElseIf Trim(newlav_prv.Text) <> "" And Trim(newlav_prv.Text).Length <> 2 Then
            outstr = "Inserire la Provincia correttamente"
        ElseIf Not newlav_dnasc.Text = "" And Not checkDate(newlav_dnasc.Text) Then
            outstr = "Data di nascita errata (gg/mm/aaaa)"
        ElseIf Not newlav_dass.Text = "" And Not checkDate(newlav_dass.Text) Then
            outstr = "Data di assunzione errata (gg/mm/aaaa)"
        ElseIf Not newlav_oreord.Text = "" And Not IsNumeric(newlav_oreord.Text) Then
            outstr = "Ore lav. ord. deve essere un numero"
        ElseIf newlav_snabb.SelectedItem = "S" And (idlavoro.SelectedValue = "" Or (tgiaccaest.SelectedItem = "" And tgiaccainv.SelectedItem = "" And tgiubest.SelectedItem = "" And tgiubinv.SelectedItem = "" And tpantest.SelectedItem = "" And tpantinv.SelectedItem = "" And nscarpest.SelectedItem = "" And nscarpinv.SelectedItem = "")) Then
            outstr = "Selezionare taglie e tipologia di abbigliamento nel riquadro ""Taglie abbigliamento"""
        End If
        If outstr = "" Then
            ' tabella lavoratori
            Dim cn2 As New OleDbConnection(My.Settings.dbConnectionString)
            Dim Cmd2 As OleDbCommand
            Dim query2 As String
            Dim dr2 As OleDbDataReader
            Dim codice As Double = CDbl(newlav_cod.Text)
            ' OleDb binds ? placeholders by position, so parameters must be added in the SQL's
            ' order. The query finds a different worker already holding the new code, so keeping
            ' the current code never clashes.
            query2 = "SELECT * FROM lavoratori WHERE codlavoratore <> ? AND codlavoratore = ?"
            cn2.Open()
            Cmd2 = New OleDbCommand(query2, cn2)
            Cmd2.Parameters.AddWithValue("?", currentLav)
            Cmd2.Parameters.AddWithValue("?", codice)
            dr2 = Cmd2.ExecuteReader
            ' A code clash stops the save before anything is written.
            If dr2.HasRows Then
                cn2.Close()
                MsgBox("Il codice inserito è già utilizzato!", MsgBoxStyle.Exclamation, "Attenzione")
                Exit Sub
            Else
                dr2.Close()
                ' A duplicate fiscal code is only a warning, and blank codes are never compared.
                ' The name, column 3, of each match is listed.
                query2 = "SELECT * FROM lavoratori WHERE codfisc <> '' AND codfisc = ? AND codlavoratore <> ?"
                Cmd2 = New OleDbCommand(query2, cn2)
                Cmd2.Parameters.AddWithValue("?", Trim(newlav_cfisc.Text))
                Cmd2.Parameters.AddWithValue("?", currentLav)
                dr2 = Cmd2.ExecuteReader
                If dr2.HasRows Then
                    Dim cfisc As String = ""
                    Do While dr2.Read
                        cfisc &= "- " & dr2(3) & vbNewLine
                    Loop
                    Dim confirm As MsgBoxResult = MsgBox("Sono già presenti lavoratori con questo Codice fiscale:" & vbNewLine & vbNewLine & cfisc & vbNewLine & "Si desidera proseguire ugualmente?", MsgBoxStyle.YesNo, "Attenzione!")
                    If confirm = MsgBoxResult.No Then
                        cn2.Close()
                        Exit Sub
                    End If
                End If
                dr2.Close()
            End If

            ' Stored as "I" when newlav_im is checked, otherwise "O", the same values load reads.
            Dim opimp As String = "O"
            If newlav_im.Checked = True Then opimp = "I"

            Dim orelav As Double
            If IsNumeric(newlav_oreord.Text) Then
                ' The text is converted with the current culture, so under a comma-decimal culture
                ' "7.5" becomes "7,5" and reads as 7.5. Text that is not numeric stores 0.
                orelav = Trim(newlav_oreord.Text.Replace(".", ","))
            Else
                orelav = 0
            End If

            ' The update also sets codlavoratore, so a changed code renames the worker in place,
            ' and it sets updated to True on every save.
            query2 = "UPDATE lavoratori SET " & _
                     "codlavoratore = ?," & _
                     "codimpresa = ?," & _
                     "anagrafica = ?," & _
                     "indirizzo = ?," & _
                     "cap = ?," & _
                     "citta = ?," & _
                     "prov = ?," & _
                     "codfisc = ?," & _
                     "luogonasc = ?," & _
                     "datanasc = ?," & _
                     "dataassunz = ?," & _
                     "idposizione = ?," & _
                     "idmansione = ?," & _
                     "opimp = ?," & _
                     "oreabb = ?," & _
                     "snabb = ?," & _
                     "updated = True " & _
                     "WHERE codlavoratore = ?"
            Cmd2 = New OleDbCommand(query2, cn2)
            Cmd2.Parameters.AddWithValue("?", codice)
            Cmd2.Parameters.AddWithValue("?", Val(newlav_imp.SelectedValue))
            Cmd2.Parameters.AddWithValue("?", Trim(newlav_anagr.Text))
            Cmd2.Parameters.AddWithValue("?", Trim(newlav_ind.Text))
            Cmd2.Parameters.AddWithValue("?", Trim(newlav_cap.Text))
            Cmd2.Parameters.AddWithValue("?", Trim(newlav_cit.Text))
            Cmd2.Parameters.AddWithValue("?", Trim(newlav_prv.Text))
            Cmd2.Parameters.AddWithValue("?", Trim(newlav_cfisc.Text))
            Cmd2.Parameters.AddWithValue("?", Trim(newlav_lnasc.Text))
            Cmd2.Parameters.AddWithValue("?", Trim(newlav_dnasc.Text))
            Cmd2.Parameters.AddWithValue("?", Trim(newlav_dass.Text))
            Cmd2.Parameters.AddWithValue("?", "" & newlav_pos.SelectedValue)
            Cmd2.Parameters.AddWithValue("?", "" & newlav_mans.SelectedValue)
            Cmd2.Parameters.AddWithValue("?", opimp)
            ' The hours are stored as text with two decimals: 7.5 gives 7.50, using the current
            ' culture's separator.
            Cmd2.Parameters.AddWithValue("?", orelav.ToString("0.00"))
            Cmd2.Parameters.AddWithValue("?", "" & newlav_snabb.SelectedItem)
            ' The WHERE value is the code held at opening, so the row is still found when the code
            ' changes.
            Cmd2.Parameters.AddWithValue("?", currentLav)
            dr2 = Cmd2.ExecuteReader
            ' The UPDATE runs through ExecuteReader; RecordsAffected reports the rows changed, and
            ' only exactly one counts as success.
            If dr2.RecordsAffected = 1 Then
                ' cancello eventuali taglie già presenti
                query2 = "DELETE FROM taglie WHERE codlavoratore = ? OR codlavoratore = ?"
                Cmd2 = New OleDbCommand(query2, cn2)
                Cmd2.Parameters.AddWithValue("?", currentLav)
                Cmd2.Parameters.AddWithValue("?", codice)
                Cmd2.ExecuteNonQuery()

                ' creo la voce sulla tabella taglie (dovrebbe esserci comunque un rapporto 1 a 1)
                If newlav_snabb.SelectedItem = "S" Then
                    query2 = "INSERT INTO taglie (codlavoratore,idlavoro,tgiaccaest,tgiaccainv,tgiubest,tgiubinv,tpantest,tpantinv,nscarpest,nscarpinv) " & _
                             "VALUES (?,?,?,?,?,?,?,?,?,?)"
                    Cmd2 = New OleDbCommand(query2, cn2)
                    Cmd2.Parameters.AddWithValue("?", codice)
                    Cmd2.Parameters.AddWithValue("?", "" & idlavoro.SelectedValue)
                    ' Val turns a blank size into 0.
                    Cmd2.Parameters.AddWithValue("?", Val(tgiaccaest.SelectedItem))
                    Cmd2.Parameters.AddWithValue("?", Val(tgiaccainv.SelectedItem))
                    Cmd2.Parameters.AddWithValue("?", Val(tgiubest.SelectedItem))
                    Cmd2.Parameters.AddWithValue("?", Val(tgiubinv.SelectedItem))
                    Cmd2.Parameters.AddWithValue("?", Val(tpantest.SelectedItem))
                    Cmd2.Parameters.AddWithValue("?", Val(tpantinv.SelectedItem))
                    Cmd2.Parameters.AddWithValue("?", Val(nscarpest.SelectedItem))
                    Cmd2.Parameters.AddWithValue("?", Val(nscarpinv.SelectedItem))
                    dr2 = Cmd2.ExecuteReader
                    If dr2.RecordsAffected <> 1 Then
                        cn2.Close()
                        MsgBox("Errore durante l'inserimento delle taglie", MsgBoxStyle.Critical, "Errore!")
                        Exit Sub
                    End If
                End If

                cn2.Close()
                'aggiorna il datagrid e chiudi questa finestra
                Me.Cursor = Cursors.WaitCursor
                ' The parent grid is reloaded from the database so a changed code or name shows,
                ' and its count label is refreshed.
                lavoratori.DbDataSet.lavoratori.Clear()
                lavoratori.LavoratoriTableAdapter.Fill(lavoratori.DbDataSet.lavoratori)
                lavoratori.lavoratoriStatusLabel.Text = "Lavoratori presenti: " & lavoratori.LavoratoriBindingSource.Count
                ' Dispose closes the edit form after a successful save; on failure it stays open.
                Dispose()
            Else
                cn2.Close()
                MsgBox("Errore durante il salvataggio", MsgBoxStyle.Critical, "Errore!")
            End If
        Else
            MsgBox(outstr, MsgBoxStyle.Exclamation, "Attenzione!")
        End If
    End Sub

    Private Sub newlav_snabb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newlav_snabb.SelectedIndexChanged
        ' The sizes group is editable only while clothing is "S", matching the save check that
        ' requires sizes only in that case.
        If newlav_snabb.SelectedItem = "S" Then
            gruppoTaglie.Enabled = True
        Else
            gruppoTaglie.Enabled = False
        End If
    End Sub

    Private Sub buttonDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonDel.Click
        Dim confirm As MsgBoxResult = MsgBox("Proseguire con l'eliminazione di questa anagrafica?", MsgBoxStyle.YesNo, "Attenzione!")
        If confirm = MsgBoxResult.Yes Then
            query = "DELETE FROM lavoratori WHERE codlavoratore = " & currentLav
            cn.Open()
            Cmd = New OleDbCommand(query, cn)
            dr = Cmd.ExecuteReader
            ' The sizes row is deleted only when exactly one worker row was removed. The form
            ' closes whether or not the delete succeeded.
            If dr.RecordsAffected = 1 Then
                query = "DELETE FROM taglie WHERE codlavoratore = " & currentLav
                Cmd = New OleDbCommand(query, cn)
                Cmd.ExecuteNonQuery()

                Me.Cursor = Cursors.WaitCursor
                ' This removes the grid's current row, not a row looked up by currentLav, so it
                ' depends on that row still being the one being edited.
                CType(lavoratori.lavoratoriList.CurrentRow.DataBoundItem, DataRowView).Delete()
                lavoratori.lavoratoriStatusLabel.Text = "Lavoratori presenti: " & lavoratori.LavoratoriBindingSource.Count
            Else
                MsgBox("Impossibile eliminare l'anagrafica", MsgBoxStyle.Critical, "Errore!")
            End If
            cn.Close()
            Dispose()
        End If
    End Sub

    Private Sub buttonLocked_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonLocked.Click
        ' The new state is the opposite of the Save button's current state, and it is written to
        ' both tables at once.
        attiva(Not buttonSave.Enabled, True)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Opens lavoratori_ordini as a modal dialog owned by this form.
        lavoratori_ordini.ShowDialog(Me)
    End Sub
End Class
