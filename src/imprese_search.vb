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

    Private Sub imprese_search_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles impsearch_piva.KeyUp, impsearch_anag.KeyUp
        ' Enter in either box runs the same search as the Cerca button.
        If e.KeyValue = Keys.Enter Then Call cercaImp()
    End Sub

    Private Sub cercaImp()
        'cambia cursore per visualizzare che c'è un'elaborazione in atto
        Me.Cursor = Cursors.WaitCursor
        Dim anag As String = filtroLike(impsearch_anag.Text)
        Dim piva As String = filtroLike(impsearch_piva.Text)
        ' A row must contain the name and, in either piva or codfisc, the tax code; an empty piva
        ' or codfisc counts as "".
        imprese.ImpreseBindingSource.Filter = String.Format("anagrafica LIKE '*{0}*' AND (IsNull(piva, '') LIKE '*{1}*' OR IsNull(codfisc, '') LIKE '*{1}*')", anag, piva)
        'reimposta cursore
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'cambia cursore per visualizzare che c'è un'elaborazione in atto
        Me.Cursor = Cursors.WaitCursor
        ' An empty filter shows every company, those with no piva or codfisc too.
        imprese.ImpreseBindingSource.Filter = ""
        Me.Cursor = Cursors.Default
    End Sub

End Class
