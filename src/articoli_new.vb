' A form that adds one article (code, description and garment type) to the current order once for
' each selected trade. On load it fills the garment list from the capoabbigliamento table. On save
' it checks the input, then, for each ticked trade code, inserts a row into articoli unless that
' order already has the same trade and code. It then refreshes the order's article list through
' ordini and disposes itself. Both handlers open the shared connection cn and close it again
' before they finish.
Imports System
Imports System.Data.OleDb
Imports System.Collections

Public Class articoli_new
    Inherits System.Windows.Forms.Form
    Private cn As New System.Data.OleDb.OleDbConnection(My.Settings.dbConnectionString)
    Private Cmd As System.Data.OleDb.OleDbCommand
    Private query As String
    Private dr As System.Data.OleDb.OleDbDataReader

    Private Sub articoli_new_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cn.Open()
        ' The list shows descrizione and gives back idcapoabb as SelectedValue, which the save
        ' handler stores as the garment code.
        query = "SELECT idcapoabb,descrizione FROM capoabbigliamento ORDER BY descrizione ASC"
        Dim dad = New OleDbDataAdapter(query, cn)
        Dim dt = New DataTable("capoAbbigliamento")
        dad.Fill(dt)
        idcapoabb.DataSource = dt
        idcapoabb.DisplayMember = "descrizione"
        idcapoabb.ValueMember = "idcapoabb"
        cn.Close()

    End Sub

    Private Sub lavoratoriAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lavoratoriAdd.Click
        Dim errors As String = ""
        ' The checks run in order, so only the first failed rule is reported: no trade or gift
        ' ticked, then a blank code, then a blank description.
        If (Not check_asfaltista.Checked And Not check_autista.Checked And Not check_carpentiere.Checked And Not check_imbianchino.Checked And Not check_meccanico.Checked And Not check_muratore.Checked And Not check_stradale.Checked And Not check_omaggio.Checked) Then
            errors = "Selezionare un lavoro"

        ElseIf (Trim(codarticolo.Text) = "") Then
            errors = "Inserire il codice"
        ElseIf (Trim(descrizione.Text) = "") Then
            errors = "Inserire la descrizione"
        End If
        If errors = "" Then
            ' This stays 0 when the garment list is disabled, which the gift option does.
            Dim codidcapoabb As Integer = 0
            Dim id As String
            If (idcapoabb.Enabled) Then
                codidcapoabb = idcapoabb.SelectedValue
            End If

            ' Each ticked box adds its two-digit code as a string, in the order of these checks;
            ' for example, ticking muratore and stradale gives "01", "04".
            Dim list As New ArrayList
            If (check_asfaltista.Checked) Then
                list.Add("05")
            End If
            If (check_autista.Checked) Then
                list.Add("06")
            End If
            If (check_carpentiere.Checked) Then
                list.Add("07")
            End If
            If (check_imbianchino.Checked) Then
                list.Add("03")
            End If

            If (check_meccanico.Checked) Then
                list.Add("02")
            End If

            If (check_muratore.Checked) Then
                list.Add("01")
            End If

            If (check_stradale.Checked) Then
                list.Add("04")
            End If
            If (check_omaggio.Checked) Then
                list.Add("98")
            End If
            cn.Open()

            For Each id In list

                ' This looks for a row matching the order, the trade and the trimmed code. If one
                ' exists, the trade is skipped without any message, so saving again adds only the
                ' trades that are missing.
                Me.query = "SELECT * FROM articoli WHERE idordine = ? AND idlavoro = ? AND codarticolo = ?"
                Cmd = New System.Data.OleDb.OleDbCommand(query, cn)
                Cmd.Parameters.AddWithValue("?", ordini.currentOrder)
                Cmd.Parameters.AddWithValue("?", id)
                Cmd.Parameters.AddWithValue("?", Trim(codarticolo.Text))
                dr = Cmd.ExecuteReader
                If (Not dr.Read()) Then
                    ' The reader must be closed before another command can run on the same
                    ' connection.
                    dr.Close()
                    Me.query = "INSERT INTO articoli (idordine,idlavoro,idcapoabb,descrizione,codarticolo) VALUES (?,?,?,?,?)"
                    Cmd = New System.Data.OleDb.OleDbCommand(Me.query, cn)
                    Cmd.Parameters.AddWithValue("?", ordini.currentOrder)
                    Cmd.Parameters.AddWithValue("?", id)
                    Cmd.Parameters.AddWithValue("?", codidcapoabb)
                    Cmd.Parameters.AddWithValue("?", Trim(descrizione.Text))
                    Cmd.Parameters.AddWithValue("?", Trim(codarticolo.Text))
                    ' RecordsAffected on the reader reports how many rows the insert wrote. If
                    ' that is not 1, the connection is closed and the handler stops, leaving rows
                    ' already inserted for earlier trades in place.
                    dr = Cmd.ExecuteReader()
                    If (dr.RecordsAffected <> 1) Then
                        cn.Close()
                        MsgBox("Errore durante l'inserimento", MsgBoxStyle.Critical, "Errore!")
                        Exit Sub
                    End If
                End If
                ' This closes whichever reader is still open: the lookup reader when a row was
                ' found, or the insert reader after a successful insert.
                dr.Close()
            Next
            cn.Close()
            ' The order's article list is refreshed only after the connection is closed and every
            ' trade has been handled.
            Me.Cursor = Cursors.WaitCursor
            ordini.populateArticoli()
            ordini.eliminaOrdine()
            Me.Dispose()
        Else
            MsgBox(errors, MsgBoxStyle.Exclamation, "Attenzione!")
        End If


    End Sub

    ''' <summary>
    ''' This closes the form without saving anything.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Disposing when the form closes frees the form and its controls, the same as the save and
    ''' cancel paths do.
    ''' </summary>
    Private Sub chiudi() Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub check_omaggio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles check_omaggio.CheckedChanged
        ' Ticking the gift option clears and disables every trade and the garment list, so a save
        ' then holds only "98" and garment code 0. Unticking it enables them again.
        If (check_omaggio.Checked) Then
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
