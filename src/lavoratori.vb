''' <summary>
''' Lists workers from the lavoratori table in a grid and lets the user add, edit, delete, search
''' and print them. On load the form hides home, shows a wait cursor and starts lavoratorilistTimer.
''' The timer's tick calls caricaLavoratori, which fills DbDataSet.lavoratori through the table
''' adapter and shows the count. Edit and delete act on the selection: the worker code comes from
''' the first selected cell and the name from the second. Deletion runs directly against the
''' database through OleDb, then removes the row from the bound data set so the grid changes without
''' a reload.
''' </summary>
Public Class lavoratori

    Private Sub lavoratori_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        home.Hide()
        Me.Cursor = Cursors.WaitCursor
        lavoratoriStatusLabel.Text = "Caricamento lavoratori in corso..."
        ' The fill runs on the timer's tick rather than here, so Load returns and the status text
        ' and cursor can appear before the data is read.
        lavoratorilistTimer.Start()
    End Sub

    Private Sub lavoratori_unLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        Me.Dispose()
        home.Show()
    End Sub

    Private Sub lavoratorilistTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lavoratorilistTimer.Tick
        caricaLavoratori()
    End Sub
    Public Sub caricaLavoratori()
        ' Stopping and disabling the timer first keeps the fill to a single run; the method is
        ' public, so other code can call it directly to reload the list.
        Me.lavoratorilistTimer.Stop()
        Me.lavoratorilistTimer.Enabled = False
        Me.LavoratoriTableAdapter.Fill(Me.DbDataSet.lavoratori)
        ' The count is read from the binding source, so it reflects the rows the grid is bound to
        ' after the fill.
        lavoratoriStatusLabel.Text = "Lavoratori presenti: " & Me.LavoratoriBindingSource.Count
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'esci
        Me.Close()
    End Sub
    Private Sub lavoratoriAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lavoratoriAdd.Click
        lavoratori_new.ShowDialog(Me)
    End Sub
    Private Sub lavoratoriDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lavoratoriDel.Click
        'cancella lavoratori
        If Me.lavoratoriList.RowCount = 0 Then Exit Sub
        ' Only a numeric value in the first selected cell is treated as a worker code; anything
        ' else makes the click do nothing.
        If IsNumeric(Me.lavoratoriList.SelectedCells(0).Value) = True Then
            If MsgBox("Proseguire con l'eliminazione di " & Me.lavoratoriList.SelectedCells(1).Value & "?", MsgBoxStyle.YesNo, "Attenzione!") = MsgBoxResult.Yes Then

                'controllo sulle registrazioni presenti se è possibile cancellare
                Dim daAnnullare As String = "DELETE FROM lavoratori WHERE codlavoratore = ?"
                Dim dataConnection As New OleDb.OleDbConnection(My.Settings.dbConnectionString)
                Dim dataCommand As OleDb.OleDbCommand
                Dim dataReader As OleDb.OleDbDataReader
                dataConnection.Open()
                dataCommand = New OleDb.OleDbCommand(daAnnullare, dataConnection)
                dataCommand.Parameters.AddWithValue("codlavoratore", Me.lavoratoriList.SelectedCells(0).Value)
                ' The DELETE is run through ExecuteReader, and RecordsAffected is then read to
                ' check that exactly one worker row with that code was removed.
                dataReader = dataCommand.ExecuteReader
                ' Only when exactly one worker row was deleted are that worker's taglie rows
                ' deleted too; with zero the error box is shown and nothing else changes.
                If dataReader.RecordsAffected = 1 Then
                    dataReader.Close()
                    'taglie
                    daAnnullare = "DELETE FROM taglie WHERE codlavoratore = ?"
                    dataCommand = New OleDb.OleDbCommand(daAnnullare, dataConnection)
                    dataCommand.Parameters.AddWithValue("codlavoratore", Me.lavoratoriList.SelectedCells(0).Value)
                    dataReader = dataCommand.ExecuteReader
                    dataReader.Close()
                    'fine taglie
                    Me.Cursor = Cursors.WaitCursor
                    ' Deleting the DataRowView removes the bound row from the grid; the database
                    ' row is already gone, so no table adapter update is made here.
                    CType(Me.lavoratoriList.CurrentRow.DataBoundItem, DataRowView).Delete()
                    lavoratoriStatusLabel.Text = "Lavoratori presenti: " & Me.lavoratoriList.RowCount
                    Me.Cursor = Cursors.Default
                Else
                    MsgBox("Impossibile eliminare l'impresa", MsgBoxStyle.Critical, "Errore!")
                End If
                dataConnection.Close()
            End If
        End If
    End Sub

    Private Sub lavoratoriSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lavoratoriSearch.Click
        'ricerca lavoratori
        lavoratori_search.Show()
        ' The search form is placed 50 pixels right of and 150 pixels below this form's top-left
        ' corner.
        lavoratori_search.Left = Me.Left + 50
        lavoratori_search.Top = Me.Top + 150
        lavoratori_search.Opacity = 100
    End Sub

    Private Sub lavoratoriPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lavoratoriPrint.Click
        'Stampa lavoratori
        Dim miaStampa As New System.Drawing.Printing.PrintDocument
        miaStampa.DocumentName = "Report Lavoratori"
        AddHandler miaStampa.BeginPrint, AddressOf print.preparaStampa
        AddHandler miaStampa.PrintPage, AddressOf print.inizioStampa
        ' The grid and header are handed to print before Print raises BeginPrint and PrintPage,
        ' which run the attached print handlers.
        print.tabellaDaStampare = Me.lavoratoriList
        print.printHeader = "Report Lavoratori"
        Dim dialogo As New PrintDialog()
        dialogo.Document = miaStampa
        ' The document is printed only if the user confirms the dialog.
        If dialogo.ShowDialog() = DialogResult.OK Then
            miaStampa.Print()
        End If
    End Sub

    ''' <summary>
    ''' Runs on double-click, with the same checks as the edit button.
    ''' </summary>
    Private Sub lavoratoriList_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lavoratoriList.CellDoubleClick
        'modifica singolo lavoratore
        If Me.lavoratoriList.RowCount = 0 Then Exit Sub
        If IsNumeric(Me.lavoratoriList.SelectedCells(0).Value) = True Then
            Me.Cursor = Cursors.WaitCursor
            lavoratori_edit.ShowDialog(Me)
            Me.Cursor = Cursors.Default
        End If
    End Sub
    
    Private Sub lavoratoriEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lavoratoriEdit.Click
        'modifica singolo lavoratore
        If Me.lavoratoriList.RowCount = 0 Then Exit Sub
        ' The same numeric-code check as delete; the edit form opens modally with this form as
        ' owner, and the wait cursor stays until it closes.
        If IsNumeric(Me.lavoratoriList.SelectedCells(0).Value) = True Then
            Me.Cursor = Cursors.WaitCursor
            lavoratori_edit.ShowDialog(Me)
            Me.Cursor = Cursors.Default
        End If
    End Sub
End Class
