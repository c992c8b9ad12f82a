''' <summary>
''' Search dialog that narrows the lavoratori form's list by setting a LIKE filter on its binding
''' source. The search button, or Enter in either text box, calls cercaLav; the reset button widens
''' both patterns to any text; closing disposes the form.
''' </summary>
Public Class lavoratori_search
    Private Sub btn_searchimp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_searchimp.Click
        cercaLav()
    End Sub

    Private Sub chiudi()

        Me.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        chiudi()
    End Sub

    Private Sub lavoratori_search_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles impsearch_anag.KeyUp, impsearch_piva.KeyUp
        ' Enter in either box runs the search.
        If e.KeyValue = Keys.Enter Then
            cercaLav()
        End If
    End Sub

    Private Sub cercaLav()
        Me.Cursor = Cursors.WaitCursor
        Dim anagstr As String = filtroLike(impsearch_anag.Text)
        ' Text from the piva box is matched against the codfisc column.
        Dim pivastr As String = filtroLike(impsearch_piva.Text)
        ' This filters the lavoratori form's binding source.
        lavoratori.LavoratoriBindingSource.Filter = String.Format("anagrafica LIKE '*{0}*' AND codfisc LIKE '*{1}*'", anagstr, pivastr)
        Me.Cursor = Cursors.Default

    End Sub
     
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Cursor = Cursors.WaitCursor
        ' Patterns made only of the wildcard accept any text in both columns, undoing an earlier
        ' search.
        lavoratori.LavoratoriBindingSource.Filter = "anagrafica LIKE '*' AND codfisc LIKE '*'"
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Disposes the form however it was closed.
    ''' </summary>
    Private Sub lavoratori_search_FormClosed() Handles MyBase.FormClosed
        chiudi()
    End Sub
End Class
