Public Class imprese_search

    Private Sub btn_searchimp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_searchimp.Click
        Call cercaImp()
    End Sub

    Private Sub chiudi() Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call chiudi()
    End Sub

    Private Sub imprese_search_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles impsearch_piva.KeyUp, impsearch_anag.KeyUp
        ' Enter in either box runs the same search as the Cerca button.
        If e.KeyValue = Keys.Enter Then Call cercaImp()
    End Sub

    Private Sub cercaImp()
        'cambia cursore per visualizzare che c'è un'elaborazione in atto
        Me.Cursor = Cursors.WaitCursor
        ' Asterisks are removed because they are the filter's wildcard. Single quotes are doubled
        ' so the name stays inside the quoted pattern.
        Dim anag As String = impsearch_anag.Text.Replace("*", "")
        anag = anag.Replace("'", "''")
        ' A row must contain the name and, in either piva or codfisc, the tax code.
        imprese.ImpreseBindingSource.Filter = String.Format("anagrafica LIKE '*" & anag & "*' AND (piva LIKE '*" & impsearch_piva.Text & "*' OR codfisc LIKE '*" & impsearch_piva.Text) & "*')"
        'reimposta cursore
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'cambia cursore per visualizzare che c'è un'elaborazione in atto
        Me.Cursor = Cursors.WaitCursor
        ' Resets the list with match-all patterns instead of an empty filter.
        imprese.ImpreseBindingSource.Filter = String.Format("anagrafica LIKE '*' AND piva LIKE '*' AND codfisc LIKE '*'")
        Me.Cursor = Cursors.Default
    End Sub

End Class
