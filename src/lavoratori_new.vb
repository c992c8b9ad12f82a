Imports System.Data.OleDb

''' <summary>
''' Form for adding a worker. Load fills the lookup tables and puts a blank choice first in each.
''' buttonSave validates the fields, checks the code and fiscal code against the database, inserts
''' the worker and, when clothing is "S", its sizes. It then reloads the lavoratori list and
''' disposes itself.
''' </summary>
Public Class lavoratori_new

    Private Sub lavoratori_new_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lookups must be filled before the blank rows are inserted at index 0. Filling them
        ' afterwards, with ClearBeforeFill left True, would clear the blanks away.
        Me.LavoriTableAdapter.Fill(Me.DbDataSet.lavori)
        Me.MansioniTableAdapter.Fill(Me.DbDataSet.mansioni)
        Me.PosizioniTableAdapter.Fill(Me.DbDataSet.posizioni)
        Me.ImpreseTableAdapter.Fill(Me.DbDataSet.imprese)
        newlav_cod.Focus()

        ' Come in lavoratori_edit, una riga vuota in testa a ogni tabella di sistema; quella delle
        ' imprese ha codice 0 perché la colonna è numerica.
        Dim mans As DataRow = DbDataSet.mansioni.NewRow
        mans(0) = ""
        mans(1) = ""
        DbDataSet.mansioni.Rows.InsertAt(mans, 0)

        Dim pos As DataRow = DbDataSet.posizioni.NewRow
        pos(0) = ""
        pos(1) = ""
        DbDataSet.posizioni.Rows.InsertAt(pos, 0)

        Dim imp As DataRow = DbDataSet.imprese.NewRow
        imp(0) = 0
        imp(1) = ""
        DbDataSet.imprese.Rows.InsertAt(imp, 0)

        Dim l As DataRow = DbDataSet.lavori.NewRow
        l(0) = ""
        l(1) = ""
        DbDataSet.lavori.Rows.InsertAt(l, 0)

        ' The four blank rows are marked unchanged, so the dataset holds no pending insert for
        ' them.
        DbDataSet.AcceptChanges()

        'Nessuna selezione
        newlav_imp.SelectedIndex = 0
        newlav_pos.SelectedIndex = 0
        newlav_mans.SelectedIndex = 0
        idlavoro.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' One connection is opened at 264, and every early exit after that closes it before returning.
    ''' </summary>
    Private Sub buttonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSave.Click
        Dim outstr As String = ""
        ' Gli stessi controlli di lavoratori_edit; si segnala solo il primo che fallisce.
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
        If outstr <> "" Then
            MsgBox(outstr, MsgBoxStyle.Exclamation, "Attenzione!")
            Exit Sub
        End If

        Dim cn As New OleDbConnection(My.Settings.dbConnectionString)
        Dim cmd As OleDbCommand
        Dim dr As OleDbDataReader
        Dim codice As Double = CDbl(newlav_cod.Text)
        cn.Open()

        'Check codice esistente
        cmd = New OleDbCommand("SELECT * FROM lavoratori WHERE codlavoratore = ?", cn)
        cmd.Parameters.AddWithValue("?", codice)
        ' A single row with this code ends the save with nothing written.
        If cmd.ExecuteReader.HasRows Then
            cn.Close()
            MsgBox("Il codice inserito è già utilizzato!", MsgBoxStyle.Exclamation, "Attenzione")
            Exit Sub
        End If

        'Check codice fiscale esistente: solo un avviso, e i codici vuoti non si confrontano
        cmd = New OleDbCommand("SELECT * FROM lavoratori WHERE codfisc <> '' AND codfisc = ?", cn)
        cmd.Parameters.AddWithValue("?", Trim(newlav_cfisc.Text))
        dr = cmd.ExecuteReader
        If dr.HasRows Then
            Dim cfisc As String = ""
            ' Each worker already holding the fiscal code is listed by name, one per line.
            ' Answering No closes the connection and leaves; Yes carries on to the insert.
            Do While dr.Read
                cfisc &= "- " & dr("anagrafica") & vbNewLine
            Loop
            If MsgBox("Sono già presenti lavoratori con questo Codice fiscale:" & vbNewLine & vbNewLine & cfisc & vbNewLine & "Si desidera proseguire ugualmente?", MsgBoxStyle.YesNo, "Attenzione!") = MsgBoxResult.No Then
                cn.Close()
                Exit Sub
            End If
        End If

        Dim opimp As String = "O"
        If newlav_im.Checked = True Then opimp = "I"

        ' An empty hours field leaves 0, which is sent as "0,00".
        Dim orelav As Double = 0
        ' A typed dot becomes a comma before the string is converted, so "7.5" reads as 7,5 under
        ' a comma-decimal culture.
        If IsNumeric(newlav_oreord.Text) Then orelav = Trim(newlav_oreord.Text.Replace(".", ","))

        'Inserisce il nuovo lavoratore, segnato come aggiornato
        cmd = New OleDbCommand("INSERT INTO lavoratori (codlavoratore,codimpresa,anagrafica,indirizzo,cap,citta,prov,codfisc,luogonasc,datanasc,dataassunz,idposizione,idmansione,opimp,oreabb,snabb,updated) " & _
                               "VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?, True)", cn)
        ' The sixteen parameters bind by position to the sixteen ?, in column order; updated is
        ' fixed to True in the SQL. Adding a column therefore needs both a ? and a parameter at
        ' the same place.
        cmd.Parameters.AddWithValue("?", codice)
        cmd.Parameters.AddWithValue("?", Val(newlav_imp.SelectedValue))
        cmd.Parameters.AddWithValue("?", Trim(newlav_anagr.Text))
        cmd.Parameters.AddWithValue("?", Trim(newlav_ind.Text))
        cmd.Parameters.AddWithValue("?", Trim(newlav_cap.Text))
        cmd.Parameters.AddWithValue("?", Trim(newlav_cit.Text))
        cmd.Parameters.AddWithValue("?", Trim(newlav_prv.Text))
        cmd.Parameters.AddWithValue("?", Trim(newlav_cfisc.Text))
        cmd.Parameters.AddWithValue("?", Trim(newlav_lnasc.Text))
        cmd.Parameters.AddWithValue("?", Trim(newlav_dnasc.Text))
        cmd.Parameters.AddWithValue("?", Trim(newlav_dass.Text))
        ' Concatenating with "" turns a missing SelectedValue into an empty string rather than
        ' Nothing; the mansione and clothing values below do the same.
        cmd.Parameters.AddWithValue("?", "" & newlav_pos.SelectedValue)
        cmd.Parameters.AddWithValue("?", "" & newlav_mans.SelectedValue)
        cmd.Parameters.AddWithValue("?", opimp)
        ' ToString("0.00") sends text such as "7,50", which OleDbCommand's Prepare turns back into
        ' a number when the culture's decimal separator is not a dot.
        cmd.Parameters.AddWithValue("?", orelav.ToString("0.00"))
        cmd.Parameters.AddWithValue("?", "" & newlav_snabb.SelectedItem)
        ' A non-SELECT gives its affected count, and a successful insert gives 1. Any other count
        ' stops the save before the sizes are written.
        If cmd.ExecuteReader.RecordsAffected <> 1 Then
            cn.Close()
            MsgBox("Errore durante l'inserimento", MsgBoxStyle.Critical, "Errore!")
            Exit Sub
        End If

        If newlav_snabb.SelectedItem = "S" Then
            ' Come in lavoratori_edit: eventuali taglie già presenti con questo codice lasciano il
            ' posto a quelle inserite.
            cmd = New OleDbCommand("DELETE FROM taglie WHERE codlavoratore = ?", cn)
            cmd.Parameters.AddWithValue("?", codice)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("INSERT INTO taglie (codlavoratore,idlavoro,tgiaccaest,tgiaccainv,tgiubest,tgiubinv,tpantest,tpantinv,nscarpest,nscarpinv) " & _
                                   "VALUES (?,?,?,?,?,?,?,?,?,?)", cn)
            cmd.Parameters.AddWithValue("?", codice)
            cmd.Parameters.AddWithValue("?", "" & idlavoro.SelectedValue)
            ' Val turns each size into a number, so a size box left empty is stored as 0.
            cmd.Parameters.AddWithValue("?", Val(tgiaccaest.SelectedItem))
            cmd.Parameters.AddWithValue("?", Val(tgiaccainv.SelectedItem))
            cmd.Parameters.AddWithValue("?", Val(tgiubest.SelectedItem))
            cmd.Parameters.AddWithValue("?", Val(tgiubinv.SelectedItem))
            cmd.Parameters.AddWithValue("?", Val(tpantest.SelectedItem))
            cmd.Parameters.AddWithValue("?", Val(tpantinv.SelectedItem))
            cmd.Parameters.AddWithValue("?", Val(nscarpest.SelectedItem))
            cmd.Parameters.AddWithValue("?", Val(nscarpinv.SelectedItem))
            ' If the sizes insert fails, the worker row written above stays, because the two
            ' inserts run without a transaction.
            If cmd.ExecuteReader.RecordsAffected <> 1 Then
                cn.Close()
                MsgBox("Errore durante l'inserimento delle taglie", MsgBoxStyle.Critical, "Errore!")
                Exit Sub
            End If
        End If
        ' This is reached only when every write succeeded.
        cn.Close()

        'AGGIORNA DATASET
        Cursor = Cursors.WaitCursor
        lavoratori.DbDataSet.lavoratori.Clear()
        ' Reloading from the database shows the new worker in lavoratori with its company and work
        ' names from the JOIN; the status label is then recounted from the binding source.
        lavoratori.LavoratoriTableAdapter.Fill(lavoratori.DbDataSet.lavoratori)
        lavoratori.lavoratoriStatusLabel.Text = "Lavoratori presenti: " & lavoratori.LavoratoriBindingSource.Count
        ' Every exit from this form ends in Dispose. That is the case seguiFinestreModali covers:
        ' when a modal window is disposed, it enables again the windows that the window disabled.
        Me.Dispose()
    End Sub

    Private Sub newlav_snabb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newlav_snabb.SelectedIndexChanged
        ' The size boxes are usable only while clothing is "S", which matches the save check that
        ' requires sizes only then.
        gruppoTaglie.Enabled = (newlav_snabb.SelectedItem = "S")
    End Sub

    'bottone annulla
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Cancel writes nothing to the database.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closing from the title bar also ends in Dispose, so the form is disposed whichever way it
    ''' closes.
    ''' </summary>
    Private Sub chiudi() Handles MyBase.FormClosed
        Me.Dispose()
    End Sub
End Class
