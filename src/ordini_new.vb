Imports System.Data.OleDb
Public Class ordini_new

    Private Sub ordini_new_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim startyear As Integer = Date.Today.Year
        For i As Integer = startyear - 5 To startyear + 5 'Aggiunge 5 anni indietro e 5 anni avanti rispetto all'anno corrente
            neword_anno.Items.Add(i)
        Next
        ' Items were added as Integer, so the year must be selected as an Integer too for the
        ' match.
        neword_anno.SelectedItem = startyear 'Imposta la selezione sull'anno corrente
        neword_stag.SelectedIndex = 0 'Imposta la stagione su "Estiva", che è posizionata per prima in lista nel form.

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Dispose() 'Non hanno effetto selezioni inserite per cui il form si chiude senza richiamare altre procedure.
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim new_year, new_stag As String
        Dim oleCon As New OleDbConnection(My.Settings.dbConnectionString)
        Dim newOrderNum As Integer = 1 'Inizializza ordn con il valore iniziale
        Dim oleSql As String
        Dim oleCom As OleDbCommand
        Dim oleData As OleDbDataReader
        ' Only the first letter is stored, "E" or "I", so the season names must keep distinct
        ' initials.
        new_stag = neword_stag.SelectedItem.ToString.Substring(0, 1) 'Imposta la stagione sul primo carattere maiuscolo di "Estiva" o "Invernale"
        new_year = neword_anno.SelectedItem.ToString
        oleCon.Open()
        oleSql = "SELECT MAX(ordn) FROM ordini WHERE anno = ? AND stagione = ?"
        oleCom = New OleDbCommand(oleSql, oleCon)
        oleCom.Parameters.AddWithValue("anno", CInt(new_year))
        oleCom.Parameters.AddWithValue("stagione", new_stag)
        ' MAX returns DBNull when the year and season have no orders yet, so numbering starts at
        ' 1; otherwise it continues, e.g. a max of 3 gives 4.
        If Not IsDBNull(oleCom.ExecuteScalar) Then
            newOrderNum = oleCom.ExecuteScalar + 1
        End If
        oleSql = "INSERT INTO ordini (anno,stagione,ordn) VALUES (?,?,?)"
        oleCom = New OleDbCommand(oleSql, oleCon)
        oleCom.Parameters.AddWithValue("anno", CInt(new_year))
        oleCom.Parameters.AddWithValue("stagione", new_stag)
        oleCom.Parameters.AddWithValue("ordn", newOrderNum)
        oleData = oleCom.ExecuteReader
        ' A single-row insert must report exactly one affected record.
        If oleData.RecordsAffected <> 1 Then
            MsgBox("Errore durante l'inserimento!", vbCritical, "Attenzione!")
        End If
        oleCon.Close()
        ordini.OrdersTree(new_year, new_stag)
        Me.Dispose()
    End Sub
End Class
