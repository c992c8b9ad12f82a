' Lists the table's records in a grid, loaded through a table adapter into a data set, and shows
' their count in the status bar. Loading is deferred to a timer, so the form appears with a wait
' cursor before the fill blocks it. Deleting removes the selected row from the database first, and
' from the bound data set only when that succeeds. Other buttons open the add, edit and search
' forms, or print the grid. Home is hidden while this form is open and shown again when it closes.
Imports System.Drawing.Printing
Imports System.Data.OleDb

Public Class imprese

    Private Sub imprese_unLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        ' The search window is shown modeless, so it is closed here rather than left open after
        ' this form.
        imprese_search.Close()
        Me.Dispose()
        home.Show()
    End Sub

    Private Sub imprese_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        home.Hide()
        Cursor = Cursors.WaitCursor
        impreseStatusLabel.Text = "Caricamento imprese in corso..."
        ' The fill is left to the first timer tick so the form and its status text can paint
        ' before the blocking load.
        impreselistTimer.Start()
    End Sub

    Private Sub impreseAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles impreseAdd.Click
        imprese_new.ShowDialog(Me)
    End Sub

    Private Sub caricaImprese()
        ' Stopping the timer before filling makes the tick one-shot, so the table loads only once
        ' per opening.
        impreselistTimer.Stop()
        impreselistTimer.Enabled = False
        ImpreseTableAdapter.Fill(Me.DbDataSet.imprese)
        impreseStatusLabel.Text = "Imprese presenti: " & ImpreseBindingSource.Count()
        Cursor = Cursors.Default
    End Sub

    Private Sub impreselistTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles impreselistTimer.Tick
        caricaImprese()
    End Sub

    Private Sub impreseDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles impreseDel.Click
        If impreseList.RowCount = 0 Then Exit Sub
        ' The first selected cell is used as the record key, so selections whose first cell is not
        ' numeric are ignored.
        If IsNumeric(impreseList.SelectedCells(0).Value) Then
            If MsgBox("Proseguire con l'eliminazione di " & impreseList.SelectedCells(1).Value & "?", MsgBoxStyle.YesNo, "Attenzione!") = MsgBoxResult.Yes Then
                Dim cnn As New OleDbConnection(My.Settings.dbConnectionString)
                Dim SQLquery As String = "DELETE FROM imprese WHERE codimpresa = ?"
                cnn.Open()
                Dim cmd As New OleDbCommand(SQLquery, cnn)
                ' OleDb binds the "?" placeholder by position, so the parameter name does not
                ' affect the match.
                cmd.Parameters.AddWithValue("codimpresa", impreseList.SelectedCells(0).Value)
                Dim oReader As OleDbDataReader
                oReader = cmd.ExecuteReader()

                ' Only an exact count of one also removes the bound row locally, keeping the grid
                ' in step with the table; zero leaves the grid unchanged and reports an error.
                If oReader.RecordsAffected = 1 Then
                    Cursor = Cursors.WaitCursor
                    CType(impreseList.CurrentRow.DataBoundItem, DataRowView).Delete()
                    impreseStatusLabel.Text = "Imprese presenti: " & impreseList.RowCount
                    Cursor = Cursors.Default
                Else
                    MsgBox("Impossibile eliminare l'impresa", MsgBoxStyle.Critical, "Errore!")
                End If

                cnn.Close()
            End If
        End If
    End Sub

    Private Sub impreseEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles impreseEdit.Click
        If impreseList.RowCount = 0 Then Exit Sub
        If IsNumeric(impreseList.SelectedCells(0).Value) Then
            Cursor = Cursors.WaitCursor
            imprese_edit.ShowDialog(Me)
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub impreseSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles impreseSearch.Click
        imprese_search.Show()
        imprese_search.Left = Me.Left + 50
        imprese_search.Top = Me.Top + 150
        imprese_search.Opacity = 100.0
    End Sub

    Private Sub impresePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles impresePrint.Click
        Dim stampa As New PrintDocument()
        stampa.DocumentName = "Report Imprese"
        ' The handlers read the shared grid and header fields, so both are set before printing
        ' starts.
        AddHandler stampa.BeginPrint, AddressOf print.preparaStampa
        AddHandler stampa.PrintPage, AddressOf print.inizioStampa
        print.tabellaDaStampare = impreseList
        print.printHeader = "Report Imprese"
        Dim printDialog As New PrintDialog()
        printDialog.Document = stampa
        If printDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            stampa.Print()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A double-click opens the editor like the edit button.
    ''' </summary>
    Private Sub impreseList_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles impreseList.CellDoubleClick
        If IsNumeric(impreseList.SelectedCells(0).Value) Then
            Cursor = Cursors.WaitCursor
            imprese_edit.ShowDialog(Me)
            Cursor = Cursors.Default
        End If
    End Sub
End Class
