' Validates the fields for a new impresa and checks that its code is unused. It then warns about
' existing rows that share its Partita IVA or Codice fiscale, and inserts it with updated set to
' True. One connection serves the three commands in turn, and each reader is closed before the
' next command runs. After a successful insert it refills the imprese form's dataset and disposes
' itself. On load it fills the two lookup tables and gives each a blank first row.
Imports System.Data.OleDb

Public Class imprese_new
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim parametriErrati As String = ""

        ' Only the first failing check is reported. The optional fields are validated only when
        ' they are not blank.
        If Not IsNumeric(newimp_cod.Text) Then 'Codice non numerico
            parametriErrati = "Codice deve essere un numero" 'Notifica errori
        ElseIf Trim(newimp_anagr.Text) = "" Then 'Anagrafica vuota
            parametriErrati = "Inserire l'anagrafica" 'Notifica errori
        ElseIf Trim(newimp_piva.Text) <> "" And Not Trim(newimp_piva.Text).Length = 11 Then 'Partita IVA errata
            parametriErrati = "Inserire la Partita IVA correttamente" 'Notifica errori
        ElseIf Trim(newimp_cfisc.Text) <> "" And Trim(newimp_cfisc.Text).Length < 11 Then 'Codice fiscale errato
            parametriErrati = "Inserire il Codice fiscale correttamente" 'Notifica errori
        ElseIf Trim(newimp_cap.Text) <> "" And (Not Trim(newimp_cap.Text).Length = 5 Or Not IsNumeric(newimp_cap.Text)) Then 'CAP errato
            parametriErrati = "Inserire il C.A.P. correttamente" 'Notifica errori
        ElseIf Trim(newimp_prv.Text) <> "" And Not Trim(newimp_prv.Text).Length = 2 Then 'Provincia errata
            parametriErrati = "Inserire la Provincia correttamente" 'Notifica errori
        End If

        If parametriErrati = "" Then
            'Check codice esistente
            Dim con As New OleDbConnection(My.Settings.dbConnectionString) 'inizializza connessione al DB
            Dim cmd As OleDb.OleDbCommand 'comando
            Dim rd As OleDb.OleDbDataReader 'ciclo
            Dim esegui As String = "SELECT * FROM imprese WHERE codimpresa = ?" 'query della ricerca dell'impresa
            con.Open() 'apre la connessione al DB
            cmd = New OleDbCommand(esegui, con) 'prepara il comando
            ' The code passed IsNumeric above, so CDbl can convert it.
            cmd.Parameters.AddWithValue("codimpresa", CDbl(newimp_cod.Text))
            rd = cmd.ExecuteReader 'ciclo
            If rd.HasRows Then 'se il ciclo trova l'impresa cercata
                con.Close()
                MsgBox("Il codice inserito è già utilizzato!", vbExclamation + vbOKOnly, "Attenzione")
                Exit Sub
            End If
            ' The reader must be closed before the same connection runs another command.
            rd.Close()

            'Check Partita IVA, Codice Fiscale esistente
            esegui = "SELECT * FROM imprese WHERE piva <> '' AND (piva = ? OR piva = ?) OR codfisc <> '' AND (codfisc = ? OR codfisc = ?)" 'query della ricerca delle imprese
            cmd = New OleDbCommand(esegui, con) 'prepara il comando
            cmd.Parameters.AddWithValue("piva1", Trim(newimp_piva.Text))
            cmd.Parameters.AddWithValue("piva2", Trim(newimp_cfisc.Text))
            cmd.Parameters.AddWithValue("codfisc1", Trim(newimp_cfisc.Text))
            cmd.Parameters.AddWithValue("codfisc2", Trim(newimp_piva.Text))
            rd = cmd.ExecuteReader 'ciclo
            If rd.HasRows Then 'se il ciclo trova le imprese cercate
                Dim datiTrovati As String = ""
                While rd.Read
                    ' Lists the third column of every matching row, one per line.
                    datiTrovati = datiTrovati & "- " & rd(2) & vbCrLf
                End While
                If MsgBox("Sono già presenti imprese con questa Partita IVA / Codice fiscale:" & vbCrLf & vbCrLf & datiTrovati & vbCrLf & "Si desidera proseguire ugualmente?", vbYesNo, "Attenzione!") = vbNo Then
                    con.Close()
                    Exit Sub
                End If
            End If
            rd.Close()

            'Inserisce nuova impresa
            esegui = "INSERT INTO imprese (codimpresa,anagrafica,indirizzo,cap,citta,prov,codfisc,piva,idtipoimp,idsospensione,updated) VALUES (?,?,?,?,?,?,?,?,?,?, True)"
            cmd = New OleDbCommand(esegui, con) 'prepara il comando
            cmd.Parameters.AddWithValue("codimpresa", CDbl(newimp_cod.Text))
            cmd.Parameters.AddWithValue("anagrafica", Trim(newimp_anagr.Text))
            cmd.Parameters.AddWithValue("indirizzo", Trim(newimp_ind.Text))
            cmd.Parameters.AddWithValue("cap", Trim(newimp_cap.Text))
            cmd.Parameters.AddWithValue("citta", Trim(newimp_cit.Text))
            cmd.Parameters.AddWithValue("prov", Trim(newimp_prv.Text))
            cmd.Parameters.AddWithValue("codfisc", Trim(newimp_cfisc.Text))
            cmd.Parameters.AddWithValue("piva", Trim(newimp_piva.Text))
            ' Convert.ToString turns a missing selection (Nothing) into an empty string.
            cmd.Parameters.AddWithValue("idtipoimp", Convert.ToString(newimp_tipo.SelectedValue))
            cmd.Parameters.AddWithValue("idsospensione", Convert.ToString(newimp_status.SelectedValue))
            ' RecordsAffected reports the rows inserted, and any count other than 1 is treated as
            ' a failure.
            rd = cmd.ExecuteReader 'ciclo
            If Not rd.RecordsAffected = 1 Then 'Verifica l'avvenuto inserimento
                con.Close()
                MsgBox("Errore durante l'inserimento", vbCritical + vbOKOnly, "Errore!")
                Exit Sub
            Else
                con.Close()
            End If

            'AGGIORNA DATASET
            Cursor = Cursors.WaitCursor
            ' Clearing before Fill makes the imprese form's table hold exactly the current
            ' database rows, including the new one, before its count label is updated.
            imprese.DbDataSet.imprese.Clear()
            imprese.ImpreseTableAdapter.Fill(imprese.DbDataSet.imprese)
            imprese.impreseStatusLabel.Text = "Imprese presenti: " & imprese.ImpreseBindingSource.Count

            Me.Dispose()
        Else
            MsgBox(parametriErrati, vbExclamation + vbOKOnly, "Attenzione!")
        End If
    End Sub

    Private Sub imprese_new_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Carica tabelle di sistema
        Me.StatusTableAdapter.Fill(Me.DbDataSet.status)
        Me.TipoimpresaTableAdapter.Fill(Me.DbDataSet.tipoimpresa)

        'Seleziona C. Fiscale
        newimp_cfisc.Focus()

        'Aggiunge riga vuota
        Dim newRowTipo As DataRow = Me.DbDataSet.tipoimpresa.NewRow()
        ' The blank row, with an empty string in its first two columns, lets the user leave the
        ' type unset.
        newRowTipo.Item(0) = ""
        newRowTipo.Item(1) = ""
        Me.DbDataSet.tipoimpresa.Rows.InsertAt(newRowTipo, 0)

        'Aggiunge riga vuota
        Dim newRowStatus As DataRow = Me.DbDataSet.status.NewRow()
        newRowStatus.Item(0) = ""
        newRowStatus.Item(1) = ""
        Me.DbDataSet.status.Rows.InsertAt(newRowStatus, 0)

        'imposta cambiamenti effettuati
        Me.DbDataSet.AcceptChanges()

        'Nessuna selezione
        newimp_tipo.SelectedIndex = -1
        newimp_status.SelectedIndex = -1
    End Sub

    'bottone annulla
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub chiudi()
        Dispose()
    End Sub

    'all'uscita dalla form chiude la finestra
    Private Sub imprese_new_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Disposes the form whenever it closes, including through the cancel button.
        chiudi()
    End Sub
End Class
