' Changes the year, season and number of the order selected in ordini.ordiniTree. The node's Name
' holds the order id, its parent's Name the season letter, and its grandparent's Name the year.
' Confirm runs up to three parameterised queries on one connection, each filled by
' ImpostaParametri. Unless a clash is found, it then reloads the tree and disposes the form.
Imports System.Data.OleDb
Public Class ordini_edit

    Private Sub ordini_edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim newstag As String
        Dim cont_anno As Integer
        cont_anno = DateTime.Today.Year
        ' The tree's year is added first so that SelectedIndex 0 preselects it, even though it may
        ' appear again in the range below.
        neword_anno.Items.Add(ordini.ordiniTree.SelectedNode.Parent.Parent.Name.ToString)
        For i = cont_anno - 5 To cont_anno + 5
            neword_anno.Items.Add(i)
        Next
        ' Only the letter E maps to Estiva, and any other parent name gives Invernale.
        If ordini.ordiniTree.SelectedNode.Parent.Name = "E" Then
            newstag = "Estiva"
        Else
            newstag = "Invernale"
        End If
        ' Val keeps only the leading number of the node text, so text beginning "12 " gives 12.
        neword_n.Text = Val(ordini.ordiniTree.SelectedNode.Text)
        neword_anno.SelectedIndex = 0
        neword_stag.SelectedItem = newstag

    End Sub

    '-------------------- PULSANTE ANNULLA
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
    End Sub

    '-------------------- PULSANTE CONFERMA MODIFICA
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dbConnection As New OleDbConnection(My.Settings.dbConnectionString)
        Dim dbCommand As OleDbCommand
        Dim dbReader As OleDbDataReader
        Dim currYear As String
        Dim currSeason As String
        Dim querystring As String
        'Verifico che siano stati selezionati l'anno e la stagione
        If neword_stag.SelectedIndex = -1 Or neword_anno.SelectedIndex = -1 Or Not IsNumeric(neword_n.Text) OrElse Val(neword_n.Text) <> neword_n.Text Then
            MsgBox("Selezionare l'anno, la stagione e inserire il numero correttamente!", MsgBoxStyle.Exclamation, "Attenzione!")
            Exit Sub
        End If
        'Prendo le variabili
        currSeason = neword_stag.SelectedItem.ToString.Substring(0, 1)
        currYear = neword_anno.SelectedItem.ToString
        dbConnection.Open()
        ' A row with the same year, season and number but another id means the new values belong
        ' to another order.
        querystring = "SELECT * FROM ordini WHERE anno = ? AND stagione = ? AND ordn = ? AND idordine <> ?"
        dbCommand = New OleDbCommand(querystring, dbConnection)
        ImpostaParametri(dbCommand, currYear, currSeason)
        dbReader = dbCommand.ExecuteReader()
        ' On a clash, closing the connection also ends the open reader, and the form stays open.
        If dbReader.Read Then
            dbConnection.Close()
            MsgBox("Esiste già l'ordine n° " & neword_n.Text & " stagione " & neword_stag.SelectedItem.ToString & " dell'anno " & neword_anno.SelectedItem.ToString)
            Exit Sub
        Else
            dbReader.Close()
            ' A row with this id that already has these values means nothing changed, so the
            ' update is skipped.
            querystring = "SELECT * FROM ordini WHERE anno = ? AND stagione = ? AND ordn = ? AND idordine = ?"
            dbCommand = New OleDbCommand(querystring, dbConnection)
            ImpostaParametri(dbCommand, currYear, currSeason)
            dbReader = dbCommand.ExecuteReader()
            If dbReader.Read = False Then
                dbReader.Close()
                querystring = "UPDATE ordini SET anno = ?,stagione = ?, ordn = ? WHERE idordine = ?"
                dbCommand = New OleDbCommand(querystring, dbConnection)
                ImpostaParametri(dbCommand, currYear, currSeason)
                ' The UPDATE is run through ExecuteReader, and ordini.eliminaOrdine is called only
                ' when exactly one row changed.
                dbReader = dbCommand.ExecuteReader()
                If dbReader.RecordsAffected = 1 Then
                    ordini.eliminaOrdine()
                End If
            End If
        End If
        dbConnection.Close()
        ' This line is reached whether the order was unchanged or updated.
        ordini.OrdersTree(currYear, currSeason) 'Visualizzo l'ordine
        Me.Dispose()
    End Sub

    'Parametri nell'ordine: anno, stagione, numero ordine, id ordine
    Private Sub ImpostaParametri(ByVal dbCommand As OleDbCommand, ByVal currYear As String, ByVal currSeason As String)
        dbCommand.Parameters.AddWithValue("anno", CInt(currYear))
        dbCommand.Parameters.AddWithValue("stagione", currSeason)
        dbCommand.Parameters.AddWithValue("ordn", Val(neword_n.Text))
        dbCommand.Parameters.AddWithValue("idordine", CLng(ordini.ordiniTree.SelectedNode.Name))
    End Sub

End Class
