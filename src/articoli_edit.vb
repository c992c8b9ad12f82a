' Edits one article of the current order, picked from the row selected in ordini.articoliList, and
' stores it in the articoli table as one row per ticked job code. On load the form ticks the job
' checkboxes from the existing rows and fills the idcapoabb combo from capoabbigliamento. On save
' it validates the input, deletes the article's rows for the order, then inserts one row per
' ticked job. Ticking check_omaggio clears the other jobs and disables the combo.
Imports System.Data.OleDb

Public Class articoli_edit
    Dim query As String
    ''' <summary>
    ''' One connection is shared by the load and save handlers, and each opens and closes it.
    ''' </summary>
    Dim cn As New OleDbConnection(My.Settings.dbConnectionString)
    Dim dr As OleDbDataReader
    Dim Cmd As OleDbCommand

    Private Sub articoli_edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cn.Open()

        'Prendo tipo di abbigliamento selezionato
        query = "SELECT * FROM articoli WHERE codarticolo = ? AND idordine = " & ordini.currentOrder
        Cmd = New OleDbCommand(query, cn)
        ' Cell 3 of the selected row holds the article code, and appending an empty string turns
        ' an empty cell into an empty parameter.
        Cmd.Parameters.AddWithValue("@codarticolo", ordini.articoliList.SelectedCells.Item(3).Value & "")
        dr = Cmd.ExecuteReader

        ' Each row carries one job code and ticks its checkbox. For example, rows "01" and "05"
        ' tick check_muratore and check_asfaltista.
        While dr.Read

            Dim lavoro As String
            lavoro = dr.Item("idlavoro")

            If lavoro = "05" Then
                check_asfaltista.Checked = True
            End If
            If lavoro = "06" Then
                check_autista.Checked = True
            End If
            If lavoro = "07" Then
                check_carpentiere.Checked = True
            End If
            If lavoro = "03" Then
                check_imbianchino.Checked = True
            End If
            If lavoro = "02" Then
                check_meccanico.Checked = True
            End If
            If lavoro = "01" Then
                check_muratore.Checked = True
            End If
            If lavoro = "04" Then
                check_stradale.Checked = True
            End If
            ' Ticking check_omaggio also fires check_omaggio_CheckedChanged, which disables the
            ' other jobs and the combo. The unchecking here clears boxes ticked by earlier rows.
            If lavoro = "98" Then
                check_omaggio.Checked = True
                check_asfaltista.Checked = False
                check_autista.Checked = False
                check_carpentiere.Checked = False
                check_imbianchino.Checked = False
                check_meccanico.Checked = False
                check_muratore.Checked = False
                check_stradale.Checked = False
            End If

        End While

        'packing
        query = "SELECT idcapoabb,descrizione FROM capoabbigliamento ORDER BY descrizione = '" & Replace(ordini.articoliList.SelectedCells.Item(2).Value & "", "'", "''") & "', descrizione ASC"
        ' Access treats a true comparison as -1, which sorts before false (0). So the garment
        ' matching cell 2 comes first and the rest follow alphabetically.
        Dim da As New OleDbDataAdapter(query, cn)
        Dim dt As New DataTable("capoAbbigliamento")
        da.Fill(dt)
        idcapoabb.DataSource = dt
        idcapoabb.DisplayMember = "descrizione"
        idcapoabb.ValueMember = "idcapoabb"

        cn.Close()

        ' The code is only shown here. The save handler deletes by the code still in the selected
        ' row, even if this box is edited.
        codarticolo.Text = ordini.articoliList.SelectedCells.Item(3).Value

        descrizione.Text = ordini.articoliList.SelectedCells.Item(4).Value

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Both the button and closing the form dispose it.
        Me.Dispose()
    End Sub
    Private Sub chiudi() Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub lavoratoriAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lavoratoriAdd.Click
        Dim errore As String

        errore = ""
        ' Only the first failure is reported, checked in this order: no job, then blank code, then
        ' blank description.
        If Me.check_asfaltista.Checked = False And Me.check_autista.Checked = False And Me.check_carpentiere.Checked = False And Me.check_imbianchino.Checked = False And Me.check_meccanico.Checked = False And Me.check_muratore.Checked = False And Me.check_stradale.Checked = False And check_omaggio.Checked = False Then
            errore = "Selezionare un lavoro"
        ElseIf Trim(codarticolo.Text) = "" Then
            errore = "Inserire il codice"
        ElseIf Trim(descrizione.Text) = "" Then
            errore = "Inserire la descrizione"
        End If

        If errore = "" Then
            cn.Open()

            'delete 
            query = "DELETE * FROM articoli WHERE codarticolo = ? AND idordine = " & ordini.currentOrder
            ' Removing the article's rows before reinserting makes a save replace its jobs rather
            ' than add to them.
            Cmd = New OleDbCommand(query, cn)
            Cmd.Parameters.AddWithValue("@codarticolo", ordini.articoliList.SelectedCells.Item(3).Value & "")

            Cmd.ExecuteNonQuery()

            'packing
            Dim idcapoabb As Integer = 0

            ' While check_omaggio is ticked the combo is disabled, so the rows get idcapoabb 0.
            If Me.idcapoabb.Enabled = True Then
                idcapoabb = Me.idcapoabb.SelectedValue
            End If

            'arraylist per gestire lavori
            Dim lista = New ArrayList

            If Me.check_asfaltista.Checked = True Then
                lista.Add("05")
            End If
            If Me.check_autista.Checked = True Then
                lista.Add("06")
            End If
            If Me.check_carpentiere.Checked = True Then
                lista.Add("07")
            End If
            If Me.check_imbianchino.Checked = True Then
                lista.Add("03")
            End If
            If Me.check_meccanico.Checked = True Then
                lista.Add("02")
            End If
            If Me.check_muratore.Checked = True Then
                lista.Add("01")
            End If
            If Me.check_stradale.Checked = True Then
                lista.Add("04")
            End If
            If Me.check_omaggio.Checked = True Then
                lista.Add("98")
            End If

            ' Each ticked job becomes its own row with the same garment, description and trimmed
            ' code. For example, check_meccanico plus check_stradale inserts "02" and "04".
            For Each str As String In lista
                query = "INSERT INTO articoli (idordine,idlavoro,idcapoabb,descrizione,codarticolo) VALUES (" & ordini.currentOrder & "," & "'" & str & "'," & idcapoabb & "," & "'" & apici(Trim(descrizione.Text)) & "'," & "?)"
                Cmd = New OleDbCommand(query, cn)
                Cmd.Parameters.AddWithValue("@codarticolo", Trim(codarticolo.Text))

                dr = Cmd.ExecuteReader

                ' An insert that does not affect exactly one row stops the loop. The delete above
                ' and earlier inserts are not undone.
                If dr.RecordsAffected <> 1 Then
                    cn.Close()
                    MsgBox("Errore durante l'inserimento", MsgBoxStyle.Critical, "Errore!")
                    Exit Sub
                End If
            Next

            cn.Close()

            ' This is reached only after every insert succeeded. The ordini form is called back
            ' before this form is disposed.
            Me.Cursor = Cursors.WaitCursor
            ordini.populateArticoli()
            ordini.eliminaOrdine()
            Me.Dispose()
        Else
            MsgBox(errore, MsgBoxStyle.Exclamation, "Attenzione!")
        End If
    End Sub

    Private Sub check_omaggio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles check_omaggio.CheckedChanged
        ' Unticking re-enables the other jobs but leaves them unchecked, so the user must tick a
        ' job again before saving.
        If check_omaggio.Checked Then
            'Setto enabled a false
            check_asfaltista.Enabled = False
            check_autista.Enabled = False
            check_carpentiere.Enabled = False
            check_imbianchino.Enabled = False
            check_meccanico.Enabled = False
            check_muratore.Enabled = False
            check_stradale.Enabled = False

            check_asfaltista.Checked = False
            check_autista.Checked = False
            check_carpentiere.Checked = False
            check_imbianchino.Checked = False
            check_meccanico.Checked = False
            check_muratore.Checked = False
            check_stradale.Checked = False

            idcapoabb.Enabled = False
        Else
            check_asfaltista.Enabled = True
            check_autista.Enabled = True
            check_carpentiere.Enabled = True
            check_imbianchino.Enabled = True
            check_meccanico.Enabled = True
            check_muratore.Enabled = True
            check_stradale.Enabled = True

            idcapoabb.Enabled = True
        End If
    End Sub

End Class
