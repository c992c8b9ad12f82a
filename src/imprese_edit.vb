' Edits one record of the imprese table. The record is the one whose code was selected in the
' imprese form's list when this form was created. On load the form fills two lookup tables for the
' combo boxes, adds a blank row to each, reads the record into the fields and applies its locked
' flag. Saving checks the fields, rejects a code already held by another record, warns about other
' records with the same tax identifiers, updates the row and reloads the imprese form's table.
' Every handler opens and closes the one shared connection.
Imports System.Data.OleDb

Public Class imprese_edit

    ''' <summary>
    ''' Read from the first selected cell when the form is constructed. Every later WHERE clause
    ''' uses this code, even when the save writes a different code.
    ''' </summary>
    Public currentImp As Integer = imprese.impreseList.SelectedCells(0).Value

    ''' <summary>
    ''' One connection shared by all handlers. Each handler opens it and closes it again on the
    ''' paths shown.
    ''' </summary>
    Dim cn As New OleDbConnection(My.Settings.dbConnectionString)
    Dim Cmd As OleDbCommand
    Dim query As String
    Dim dr As OleDbDataReader

    Private Sub imprese_edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.StatusTableAdapter.Fill(Me.DbDataSet.status)
        Me.TipoimpresaTableAdapter.Fill(Me.DbDataSet.tipoimpresa)

        newimp_cod.Focus()

        ' A blank row at index 0 of each lookup table gives the combo boxes an empty choice.
        ' AcceptChanges then marks both inserted rows as unchanged.
        Dim tipo As DataRow = Me.DbDataSet.tipoimpresa.NewRow()
        tipo.Item(0) = ""
        tipo.Item(1) = ""
        Me.DbDataSet.tipoimpresa.Rows.InsertAt(tipo, 0)

        Dim rw As DataRow = Me.DbDataSet.status.NewRow()
        rw.Item(0) = ""
        rw.Item(1) = ""
        Me.DbDataSet.status.Rows.InsertAt(rw, 0)
        Me.DbDataSet.AcceptChanges()

        query = "SELECT * FROM imprese WHERE codimpresa = " & currentImp
        cn.Open()
        Cmd = New OleDbCommand(query, cn)
        dr = Cmd.ExecuteReader
        ' Columns are read by ordinal: 0 is the code, 2 to 8 are the text fields, and 9 and 10 are
        ' the lookup ids. Column 1 is not shown.
        If dr.Read() Then
            newimp_cod.Text = dr(0)
            newimp_anagr.Text = dr(2)
            newimp_ind.Text = dr(3)
            newimp_cap.Text = dr(4)
            newimp_cit.Text = dr(5)
            newimp_prv.Text = dr(6)
            newimp_cfisc.Text = dr(7)
            newimp_piva.Text = dr(8)
            newimp_tipo.SelectedValue = dr(9)
            newimp_status.SelectedValue = dr(10)
            ' With save False, only the buttons and the padlock icon are set; nothing is written
            ' back.
            attiva(dr("locked"), False)
        End If
        cn.Close()

    End Sub

    ''' <summary>
    ''' Enables or disables save and delete and picks the image: True gives the unlocked image. When
    ''' save is True, the same Boolean is also written to the locked column.
    ''' </summary>
    Private Sub attiva(active As Boolean, Optional save As Boolean = False)
        buttonSave.Enabled = active
        buttonDel.Enabled = active
        If active Then
            buttonLocked.Image = System.Drawing.Image.FromFile(IO.Path.Combine(Application.StartupPath(), "images", "unlocked.png"))
        Else
            buttonLocked.Image = System.Drawing.Image.FromFile(IO.Path.Combine(Application.StartupPath(), "images", "locked.png"))
        End If

        If save Then
            ' The Boolean is joined into the SQL text as its string form, True or False.
            query = "UPDATE imprese SET locked = " & active & " WHERE codimpresa = " & currentImp
            cn.Open()
            Cmd = New OleDbCommand(query, cn)
            dr = Cmd.ExecuteReader
            cn.Close()
        End If
    End Sub

    Private Sub buttonSave_Click(sender As Object, e As EventArgs) Handles buttonSave.Click
        Dim msg As String = ""
        ' Checks stop at the first rule that fails. For example, "0" passes IsNumeric but fails
        ' the zero check. Optional fields are checked only when not blank: partita IVA exactly 11
        ' characters, codice fiscale at least 11, CAP 5, province 2.
        If (Not IsNumeric(newimp_cod.Text)) Then
            msg = "Codice deve essere un numero"
        ElseIf (Val(newimp_cod.Text) = 0) Then
            msg = "Codice deve essere maggiore di zero"
        ElseIf (Trim(newimp_anagr.Text) = "") Then
            msg = "Inserire l'anagrafica"
        ElseIf (Not (Trim(newimp_piva.Text) = "")) And (Not Trim(newimp_piva.Text).Length = 11) Then
            msg = "Inserire la Partita IVA correttamente"
        ElseIf (Not (Trim(newimp_cfisc.Text) = "")) And (Not Trim(newimp_cfisc.Text).Length >= 11) Then
            msg = "Inserire il Codice fiscale correttamente"
        ElseIf (Not (Trim(newimp_cap.Text) = "")) And (Not Trim(newimp_cap.Text).Length = 5) Then
            msg = "Inserire il C.A.P. correttamente"
        ElseIf (Not (Trim(newimp_prv.Text) = "")) And (Not Trim(newimp_prv.Text).Length = 2) Then
            msg = "Inserire la Provincia correttamente"
        End If

        If (msg = "") Then

            ' first query
            query = "SELECT * FROM imprese WHERE codimpresa = " & newimp_cod.Text & " AND codimpresa <> " & currentImp
            ' A row with the entered code, other than the record being edited, means the code is
            ' already in use.
            cn.Open()
            Cmd = New OleDbCommand(query, cn)
            dr = Cmd.ExecuteReader
            If (dr.HasRows) Then
                cn.Close()
                MsgBox("Il codice inserito è già utilizzato!", vbExclamation, "Attenzione")
            Else
                dr.Close()

                ' second query
                query = "SELECT * FROM imprese WHERE codimpresa <> " & currentImp & " AND (piva <> '' AND (piva = ? OR piva = ?) OR codfisc <> '' AND (codfisc = ? OR codfisc = ?))"
                ' Finds other records whose non-empty piva equals either entered value, or whose
                ' non-empty codfisc does. A value typed into the wrong field is still caught.
                ' OleDb binds by position, so the four parameters must stay in this order: piva,
                ' cfisc, cfisc, piva.
                Cmd = New OleDbCommand(query, cn)
                Cmd.Parameters.AddWithValue("?", Trim(newimp_piva.Text))
                Cmd.Parameters.AddWithValue("?", Trim(newimp_cfisc.Text))
                Cmd.Parameters.AddWithValue("?", Trim(newimp_cfisc.Text))
                Cmd.Parameters.AddWithValue("?", Trim(newimp_piva.Text))
                dr = Cmd.ExecuteReader
                If (dr.HasRows) Then
                    Dim imp As String = ""
                    Do While dr.Read
                        ' Column 2 of each match (anagrafica, per the load mapping) is added to
                        ' the warning list.
                        imp = imp & "- " & dr(2) & vbCrLf
                    Loop
                    If MsgBox("Sono già presenti imprese con questa Partita IVA / Codice fiscale:" & vbCrLf & vbCrLf & imp & vbCrLf & "Si desidera proseguire ugualmente?", vbYesNo, "Attenzione!") = MsgBoxResult.No Then
                        cn.Close()
                        Exit Sub
                    End If
                End If
                dr.Close()

                'final query
                query = "UPDATE imprese SET codimpresa = " & newimp_cod.Text & "," &
                        "anagrafica = ?," &
                        "indirizzo = ?," &
                        "cap = ?," &
                        "citta = ?," &
                        "prov = ?," &
                        "codfisc = ?," &
                        "piva = ?," &
                        "idtipoimp = ?," &
                        "idsospensione = ? " &
                        "WHERE codimpresa = " & currentImp
                ' The new and original codes are put straight into the text. The nine values are
                ' bound in SET order, and a combo box with no selection sends an empty string.
                Cmd = New OleDbCommand(query, cn)
                Cmd.Parameters.AddWithValue("?", Trim(newimp_anagr.Text))
                Cmd.Parameters.AddWithValue("?", Trim(newimp_ind.Text))
                Cmd.Parameters.AddWithValue("?", Trim(newimp_cap.Text))
                Cmd.Parameters.AddWithValue("?", Trim(newimp_cit.Text))
                Cmd.Parameters.AddWithValue("?", Trim(newimp_prv.Text))
                Cmd.Parameters.AddWithValue("?", Trim(newimp_cfisc.Text))
                Cmd.Parameters.AddWithValue("?", Trim(newimp_piva.Text))
                Cmd.Parameters.AddWithValue("?", If(newimp_tipo.SelectedValue, ""))
                Cmd.Parameters.AddWithValue("?", If(newimp_status.SelectedValue, ""))
                dr = Cmd.ExecuteReader
                ' Any count other than exactly one affected row counts as a failed save.
                If dr.RecordsAffected <> 1 Then
                    cn.Close()
                    MsgBox("Errore durante il salvataggio")
                Else
                    cn.Close()
                    Me.Cursor = Cursors.WaitCursor
                    ' Clearing before Fill reloads the table instead of merging into it. The
                    ' status label then shows the new row count.
                    imprese.DbDataSet.imprese.Clear()
                    imprese.ImpreseTableAdapter.Fill(imprese.DbDataSet.imprese)
                    imprese.impreseStatusLabel.Text = "Imprese presenti: " & imprese.ImpreseBindingSource.Count()
                    Dispose()
                End If
            End If

        Else
            MsgBox(msg, vbExclamation, "Attenzione!")
        End If

    End Sub

    Private Sub buttonDel_Click(sender As Object, e As EventArgs) Handles buttonDel.Click

        If (MsgBox("Proseguire con l'eliminazione di questa anagrafica?", vbYesNo, "Attenzione!") = MsgBoxResult.Yes) Then
            query = "DELETE FROM imprese WHERE codimpresa = " & currentImp
            cn.Open()
            Cmd = New OleDbCommand(query, cn)
            dr = Cmd.ExecuteReader
            If dr.RecordsAffected <> 1 Then
                MsgBox("Impossibile eliminare l'anagrafica", vbCritical, "Errore!")
            Else
                Me.Cursor = Cursors.WaitCursor
                ' Removes the list's current row from the bound data without another query. This
                ' relies on that row still being the record read through currentImp.
                CType(imprese.impreseList.CurrentRow.DataBoundItem, DataRowView).Delete()
                imprese.impreseStatusLabel.Text = "Imprese presenti: " & imprese.ImpreseBindingSource.Count()
            End If
            cn.Close()
            Dispose()
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dispose()
    End Sub

    ''' <summary>
    ''' On close, shuts a connection a handler may have left open, then disposes the form.
    ''' </summary>
    Private Sub chiudi() Handles MyBase.FormClosed
        If cn.State = ConnectionState.Open Then
            cn.Close()
        End If
        Dispose()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Opens the related form modally, with this form as owner.
        imprese_lavoratori.ShowDialog(Me)
    End Sub

    Private Sub buttonLocked_Click(sender As Object, e As EventArgs) Handles buttonLocked.Click
        ' Inverts the current enabled state and saves it to the locked column.
        attiva(Not buttonSave.Enabled, True)
    End Sub

    Private Sub showOrders_Click(sender As Object, e As EventArgs) Handles showOrders.Click
        imprese_ordini.ShowDialog(Me)
    End Sub
End Class
