' Shows orders from the ordini table as a three-level tree (anno, then stagione, then each order).
' It lists the articoli of the selected order in one grid and, for the selected article, its
' ordinigen rows in a second grid. A click on a level-2 node sets currentOrder, which
' populateArticoli and populateOrdini read to build their queries. populateArticoli ends by
' calling populateOrdini, which ends with buttonOrderEnable, so one refresh updates both grids and
' the buttons. Deletions remove related rows from ordinigen and ordinilav and, through
' eliminaOrdine, the order's files under the ordini folder.
Imports System.Data.OleDb
Public Class ordini
    Dim query As String
    ''' <summary>
    ''' Shared by the tree, both grids and the deletions; each routine opens it and closes it before
    ''' returning, so it is expected to be closed when a routine starts.
    ''' </summary>
    Dim cn As New OleDbConnection(My.Settings.dbConnectionString)
    Dim dr As OleDbDataReader
    Dim Cmd As OleDbCommand
    ''' <summary>
    ''' Id of the order whose articles are shown; 0 means no order is selected, and the grid queries
    ''' then filter on idordine 0.
    ''' </summary>
    Public currentOrder As Integer = 0
    Public dataConsegna As String

    Private Sub ordini_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The home form stays hidden while this form is open and is shown again when it closes.
        home.Hide()
        OrdersTree()
    End Sub

    Private Sub ordini_unLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        Me.Dispose()
        home.Show()
    End Sub


    Private Sub ordiniAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ordiniAdd.Click
        ordini_new.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Rebuilds the whole tree on each call. Because rows come sorted by anno descending, a year
    ''' node is added whenever anno changes. A season node is added whenever stagione changes or a
    ''' new year starts. For rows (2024,E,1),(2024,E,2),(2023,E,1), year 2024 gets season E with
    ''' orders 1 and 2, and year 2023 gets its own E. Node Names are the keys: the year text, the
    ''' season letter and the idordine.
    ''' </summary>
    Public Sub OrdersTree(Optional ByVal anno As String = "", Optional ByVal stagione As String = "")
        ordiniTree.Nodes().Clear()
        Dim currYear As String = ""
        Dim newYear As Boolean
        Dim newSeason = ""

        cn.Open()
        query = "SELECT * FROM ordini ORDER BY anno DESC,stagione ASC ,ordn ASC"
        Cmd = New OleDbCommand(query, cn)
        dr = Cmd.ExecuteReader

        While dr.Read

            If (dr("anno").ToString <> currYear) Then
                currYear = dr("anno").ToString
                ordiniTree.Nodes.Add(currYear, "Anno " & currYear, "anno", "anno")
                newYear = True
            Else
                newYear = False
            End If
            If (dr("stagione") <> newSeason Or newYear) Then
                newSeason = dr("stagione")
                Dim testo As String
                ' Any stagione other than "I" is labelled "stagione estiva".
                If newSeason = "I" Then
                    testo = "stagione invernale"
                Else
                    testo = "stagione estiva"
                End If
                ordiniTree.Nodes(currYear).Nodes.Add(newSeason, testo, newSeason, newSeason)
            End If
            ' The order node's Name holds idordine, which the click handlers turn back into
            ' currentOrder with Val; ordn 3 gives the text "3° ordine".
            ordiniTree.Nodes(currYear).Nodes(newSeason).Nodes.Add(dr("idordine"), dr("ordn") & "° ordine", "order", "order")
        End While
        cn.Close()
        ' Callers pass a year key and a season key to reopen that branch after the rebuild; both
        ' must be non-empty.
        If anno <> "" And stagione <> "" Then
            ordiniTree.Nodes(anno).Expand()
            ordiniTree.Nodes(anno).Nodes(stagione).Expand()
        End If

        ' The placeholder node is named "0", which delOrder checks so that it offers no deletion
        ' for it.
        If ordiniTree.Nodes.Count = 0 Then
            ordiniTree.Nodes.Add("0", "Nessun ordine in elenco", "0", "0")
        End If
        buttonOrderEnable()
    End Sub

    Private Sub delArticoli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delArticoli.Click
        delMat()
    End Sub

    Private Sub ordiniDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ordiniDel.Click
        delOrder()
    End Sub

#Region "Subroutines"
    ''' <summary>
    ''' The SelectedCells indexes follow the column order of the populateArticoli query: 0
    ''' idarticolo, 1 lavoro, 2 abbigliamento. A local connection is used, so the shared cn is still
    ''' free when eliminaOrdine opens it. populateOrdini runs at the end even when the user answers
    ''' No.
    ''' </summary>
    Private Sub delMat()
        If articoliList.SelectedRows.Count = 1 Then
            If MsgBox("Proseguire con l'eliminazione di " & articoliList.SelectedCells(2).Value & " per " & articoliList.SelectedCells(1).Value & "?", MsgBoxStyle.YesNo, "Attenzione!") = MsgBoxResult.Yes Then
                Dim cmd As OleDbCommand
                Dim cn As New OleDbConnection(My.Settings.dbConnectionString)
                Dim dr As OleDbDataReader

                Dim query As String = "DELETE FROM articoli WHERE idarticolo = ?"
                cn.Open()
                cmd = New OleDbCommand(query, cn)
                cmd.Parameters.AddWithValue("?", articoliList.SelectedCells(0).Value)
                dr = cmd.ExecuteReader
                ' RecordsAffected gives the number of deleted rows; only exactly 1 counts as
                ' success.
                If dr.RecordsAffected = 1 Then
                    Me.Cursor = Cursors.WaitCursor
                    ' The row is removed from the bound DataTable instead of requerying.
                    ' eliminaOrdine then drops the order's ordinilav and ordinigen rows and
                    ' generated files, because the order's contents have changed.
                    CType(articoliList.SelectedRows(0).DataBoundItem, DataRowView).Delete()
                    impreseStatusLabel.Text = "Articoli in questo ordine: " & articoliList.RowCount
                    Me.Cursor = Cursors.Default
                    eliminaOrdine()
                Else
                    MsgBox("Impossibile eliminare l'articolo", MsgBoxStyle.Critical, "Errore!")
                End If
                cn.Close()
            End If
        End If
        populateOrdini()
    End Sub


    ''' <summary>
    ''' Which orders are deleted depends on the selected node's level. Level 0 selects a whole year,
    ''' level 1 one season of a year, and level 2 a single order. For a level-1 node "E" under
    ''' "2024", the parameters are 2024 and "E". Each matching idordine then has its rows deleted
    ''' from articoli, ordini, ordinigen and ordinilav.
    ''' </summary>
    Private Sub delOrder()
        Dim drDelete As OleDbDataReader
        Dim msg = ""
        Dim sql As String = ""
        Dim sqlParams As New List(Of Object)

        If exists(ordiniTree.SelectedNode) Then
            If ordiniTree.SelectedNode.Level = 0 Then
                If ordiniTree.SelectedNode.Name <> "0" Then
                    msg = "Vuoi cancellare tutto l'anno " & ordiniTree.SelectedNode.Name & "?"
                    sql = "SELECT * FROM ordini WHERE anno = ?"
                    sqlParams.Add(Val(ordiniTree.SelectedNode.Name))
                End If
            ElseIf ordiniTree.SelectedNode.Level = 1 Then
                msg = "Vuoi cancellare tutta la " & ordiniTree.SelectedNode.Text.ToLower & " " & ordiniTree.SelectedNode.Parent.Name & "?"
                sql = "SELECT * FROM ordini WHERE anno = ? AND stagione = ?"
                sqlParams.Add(Val(ordiniTree.SelectedNode.Parent.Name))
                sqlParams.Add(ordiniTree.SelectedNode.Name)
            Else
                msg = "Vuoi cancellare il " & ordiniTree.SelectedNode.Text & " della " & ordiniTree.SelectedNode.Parent.Text.ToLower & " " & ordiniTree.SelectedNode.Parent.Parent.Name & "?"
                sql = "SELECT * FROM ordini WHERE idordine = ?"
                sqlParams.Add(Val(ordiniTree.SelectedNode.Name))
            End If

            Try
                ' An empty msg skips deletion; the connection is still closed and the tree
                ' rebuilt.
                If msg <> "" AndAlso MsgBox(msg, MsgBoxStyle.YesNo, "Attenzione!") = MsgBoxResult.Yes Then
                    Me.Cursor = Cursors.WaitCursor
                    cn.Open()
                    Cmd = New OleDbCommand(sql, cn)
                    For Each sqlParam As Object In sqlParams
                        Cmd.Parameters.AddWithValue("?", sqlParam)
                    Next
                    dr = Cmd.ExecuteReader

                    While dr.Read
                        sql = "DELETE FROM articoli WHERE idordine = " & dr("idordine")
                        Cmd = New OleDbCommand(sql, cn)
                        ' The DELETE commands run on cn while the outer reader is still open; each
                        ' inner reader is closed before the next command is built.
                        drDelete = Cmd.ExecuteReader
                        drDelete.Close()
                        sql = "DELETE FROM ordini WHERE idordine = " & dr("idordine")
                        Cmd = New OleDbCommand(sql, cn)
                        drDelete = Cmd.ExecuteReader
                        drDelete.Close()
                        sql = "DELETE FROM ordinigen WHERE idordine = " & dr("idordine")
                        Cmd = New OleDbCommand(sql, cn)
                        drDelete = Cmd.ExecuteReader
                        drDelete.Close()
                        sql = "DELETE FROM ordinilav WHERE idordine = " & dr("idordine")
                        Cmd = New OleDbCommand(sql, cn)
                        drDelete = Cmd.ExecuteReader
                        drDelete.Close()
                    End While
                    dr.Close()
                End If
                ' The tree is rebuilt with no year or season passed, so every branch is shown
                ' collapsed. currentOrder is not reset, so if it named a deleted order the article
                ' grid reloads empty.
                cn.Close()
                OrdersTree()
                Me.Cursor = Cursors.Default
                populateArticoli()
            Catch ex As Exception
                cn.Close()
                Me.Cursor = Cursors.Default
                MsgBox("Impossibile eliminare l'elemento", MsgBoxStyle.Critical, "Errore!")
            End Try
            populateOrdini()
        End If
    End Sub


    ''' <summary>
    ''' Column order here fixes the cell indexes used elsewhere: 0 idarticolo, 1 lavoro, 2
    ''' abbigliamento, 3 codice, 4 descrizione. The RIGHT JOIN keeps articles with no
    ''' capoabbigliamento, and the LEFT JOIN keeps articles with no lavoro. Newest articles are
    ''' listed first.
    ''' </summary>
    Public Sub populateArticoli()
        cn.Open()
        query = "SELECT articoli.idarticolo AS idarticolo, lavori.descrizione AS lavoro, capoabbigliamento.descrizione AS abbigliamento, articoli.codarticolo AS codice, articoli.descrizione AS descrizione FROM (capoabbigliamento RIGHT JOIN articoli ON capoabbigliamento.idcapoabb = articoli.idcapoabb) LEFT JOIN lavori ON articoli.idlavoro = lavori.idlavoro WHERE(((articoli.idordine) = " & Val(currentOrder) & ")) ORDER BY articoli.idarticolo DESC"
        Dim dataAdapter = New OleDbDataAdapter(query, cn)
        Dim articoliTable As New DataTable("articoliTable")
        dataAdapter.Fill(articoliTable)
        articoliList.DataSource = articoliTable
        cn.Close()
        populateOrdini()
    End Sub


    ''' <summary>
    ''' Fills the second grid with ordinigen rows for currentOrder and the codice of the selected
    ''' article. When the article grid is empty, codice stays "" in the query.
    ''' </summary>
    Public Sub populateOrdini()
        Dim CodArticolo As String = ""

        ' The first row is selected so that the codice cell below has a value; Mono keeps the rows
        ' selected before unless they are cleared, and the current cell moves there too, so that
        ' one click on the row that was current selects it again.
        If Not articoliList.Focused And articoliList.RowCount > 0 Then
            articoliList.Focus()
            articoliList.CurrentCell = articoliList.Rows(0).Cells(1)
            articoliList.ClearSelection()
            articoliList.Rows(0).Selected = True
        End If
        If articoliList.RowCount > 0 Then
            ' Index 3 corresponds to the codice column of the populateArticoli query.
            CodArticolo = articoliList.SelectedCells(3).Value
        End If

        ' An exception from Open is ignored so that the Fill still runs; OleDbDataAdapter.Fill
        ' opens a closed connection by itself.
        Try
            cn.Open()
        Catch ex As Exception
        End Try

        query = "SELECT anagrafica,totale FROM ordinigen WHERE ordinigen.idordine=" & Val(currentOrder) & " AND ordinigen.codarticolo=? ORDER BY anagrafica"
        Dim dataAdapter = New OleDbDataAdapter(query, cn)
        dataAdapter.SelectCommand.Parameters.AddWithValue("?", CodArticolo)
        Dim ordiniTable As New DataTable("ordiniTable")
        dataAdapter.Fill(ordiniTable)
        ordiniList.DataSource = ordiniTable
        cn.Close()
        buttonOrderEnable()
    End Sub

#End Region


    ''' <summary>
    ''' Every click first resets currentOrder to 0, so clicking a year or season node empties both
    ''' grids.
    ''' </summary>
    Private Sub ordiniTree_NodeMouseClick(sender As System.Object, e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles ordiniTree.NodeMouseClick
        Dim CurrentNode As TreeNode = e.Node
        currentOrder = 0
        If exists(CurrentNode) Then
            If CurrentNode.Level = 2 Then
                currentOrder = Val(CurrentNode.Name)
            End If
        End If
        populateArticoli()
        buttonOrderEnable()
    End Sub

    Private Sub addArticoli_Click(sender As System.Object, e As System.EventArgs) Handles addArticoli.Click
        ' currentOrder is set from the selected node before the dialog opens, so it refers to the
        ' chosen order even if no node click set it.
        ordiniTree.Focus()
        If exists(ordiniTree.SelectedNode) AndAlso ordiniTree.SelectedNode.Level = 2 Then
            currentOrder = Val(ordiniTree.SelectedNode.Name)
            articoli_new.ShowDialog(Me)
        Else
            MsgBox("Selezionare l'ordine nel quale inserire l'articolo", MsgBoxStyle.Exclamation, "Attenzione!")
        End If
    End Sub

    Private Sub articoliList_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles articoliList.CellClick
        ' Under Mono a click does not focus the grid, and populateOrdini would go back to row 0.
        articoliList.Focus()
        populateOrdini()
    End Sub

    ''' <summary>
    ''' buttonGenOrder needs at least one article; the six report buttons need at least one
    ''' ordinigen row for the selected article.
    ''' </summary>
    Private Sub buttonOrderEnable()
        If articoliList.RowCount > 0 Then
            buttonGenOrder.Enabled = True
        Else
            buttonGenOrder.Enabled = False
        End If
        If ordiniList.RowCount > 0 Then
            ButtonPDFazi.Enabled = True
            ButtonPDFlav.Enabled = True
            buttonTXT.Enabled = True
            riepImpButton.Enabled = True
            riepEsclButton.Enabled = True
            taglieButton.Enabled = True
        Else
            ButtonPDFazi.Enabled = False
            ButtonPDFlav.Enabled = False
            buttonTXT.Enabled = False
            riepImpButton.Enabled = False
            riepEsclButton.Enabled = False
            taglieButton.Enabled = False
        End If
    End Sub

    Private Sub buttonGenOrder_Click(sender As System.Object, e As System.EventArgs) Handles buttonGenOrder.Click
        If articoliList.RowCount > 0 Then
            ordini_data.ShowDialog(Me)
        End If
    End Sub

    Private Sub ordiniEdit_Click(sender As System.Object, e As System.EventArgs) Handles ordiniEdit.Click
        ordiniTree.Focus()
        If exists(ordiniTree.SelectedNode) Then
            If ordiniTree.SelectedNode.Level = 2 Then
                ordini_edit.ShowDialog(Me)
            End If
        End If
    End Sub

    Private Sub editArticoli_Click(sender As System.Object, e As System.EventArgs) Handles editArticoli.Click, articoliList.CellDoubleClick
        If articoliList.SelectedRows.Count = 1 Then
            articoli_edit.ShowDialog(Me)
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub printButton_Click(sender As System.Object, e As System.EventArgs)
        ordini_implist.ShowDialog(Me)
    End Sub

    Private Sub ButtonPDFazi_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPDFazi.Click
        ' For currentOrder 42 the path is "ordini/ord000042_gen.pdf", relative to the working
        ' directory.
        showPdf("ordini/ord" & currentOrder.ToString.PadLeft(6, "0") & "_gen.pdf")
    End Sub

    Private Sub ButtonPDFlav_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPDFlav.Click
        ' Same naming as the _gen file, with the _sch suffix.
        showPdf("ordini/ord" & currentOrder.ToString.PadLeft(6, "0") & "_sch.pdf")
    End Sub

    Private Sub buttonTXT_Click(sender As System.Object, e As System.EventArgs) Handles buttonTXT.Click
        Dim openNotepad As New Process
        With openNotepad.StartInfo
            ' The relative path is wrapped in quotes so that notepad receives it as a single
            ' argument.
            .Arguments = """ordini/ord" & currentOrder.ToString.PadLeft(6, "0") & "_trac.txt"""
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .FileName = "notepad.exe"
        End With
        Try
            ' Close and Dispose release only this Process object; the notepad window stays open.
            ' If starting notepad throws, the ordini folder is opened in explorer instead.
            openNotepad.Start()
            openNotepad.Close()
            openNotepad.Dispose()
        Catch ex As Exception
            Process.Start("explorer.exe", "ordini")
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If articoliList.RowCount > 0 Then
            Dim pd As New Drawing.Printing.PrintDocument
            pd.DocumentName = "Elenco articoli ordinati"
            ' The print handlers are attached and the print members set before Print, so that the
            ' print routines have the article grid and header when printing begins.
            AddHandler pd.BeginPrint, AddressOf print.preparaStampa
            AddHandler pd.PrintPage, AddressOf print.inizioStampa
            print.tabellaDaStampare = articoliList
            print.printHeader = "Elenco articoli ordinati"

            Dim pdd As New PrintDialog()
            pdd.Document = pd

            If pdd.ShowDialog = Windows.Forms.DialogResult.OK Then
                pd.Print()
            End If
        Else
            MsgBox("Nessun articolo presente nell'ordine", MsgBoxStyle.Exclamation, "Attenzione!")
        End If
    End Sub


    Private Sub riepImpButton_Click_1(sender As System.Object, e As System.EventArgs) Handles riepImpButton.Click
        ordini_implist.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Does nothing when currentOrder is 0. Otherwise it deletes the order's ordinilav and
    ''' ordinigen rows and its _trac.txt, _gen.pdf, _sch.pdf and _tgl.pdf files, each only if
    ''' present. It then refreshes the summary grid and returns True in every case.
    ''' </summary>
    Public Function eliminaOrdine()
        If currentOrder > 0 Then
            cn.Open()
            query = "DELETE * FROM ordinilav WHERE idordine = " & currentOrder
            Cmd = New OleDbCommand(query, cn)
            Cmd.ExecuteNonQuery()
            query = "DELETE FROM ordinigen WHERE idordine = " & currentOrder
            Cmd = New OleDbCommand(query, cn)
            Cmd.ExecuteNonQuery()
            If System.IO.File.Exists("ordini/ord" & currentOrder.ToString.PadLeft(6, "0") & "_trac.txt") Then
                System.IO.File.Delete("ordini/ord" & currentOrder.ToString.PadLeft(6, "0") & "_trac.txt")
            End If
            If System.IO.File.Exists("ordini/ord" & currentOrder.ToString.PadLeft(6, "0") & "_gen.pdf") Then
                System.IO.File.Delete("ordini/ord" & currentOrder.ToString.PadLeft(6, "0") & "_gen.pdf")
            End If
            If System.IO.File.Exists("ordini/ord" & currentOrder.ToString.PadLeft(6, "0") & "_sch.pdf") Then
                System.IO.File.Delete("ordini/ord" & currentOrder.ToString.PadLeft(6, "0") & "_sch.pdf")
            End If
            If System.IO.File.Exists("ordini/ord" & currentOrder.ToString.PadLeft(6, "0") & "_tgl.pdf") Then
                System.IO.File.Delete("ordini/ord" & currentOrder.ToString.PadLeft(6, "0") & "_tgl.pdf")
            End If
            cn.Close()
            populateOrdini()
        End If
        Return True
    End Function

    Private Sub taglieButton_Click(sender As System.Object, e As System.EventArgs) Handles taglieButton.Click
        ' The wait cursor is set before the modal dialog opens; this handler does not restore it.
        Me.Cursor = Cursors.WaitCursor
        creariepilogo.ShowDialog(Me)
    End Sub

    Private Sub riepEsclButton_Click(sender As System.Object, e As System.EventArgs) Handles riepEsclButton.Click
        Me.Cursor = Cursors.WaitCursor
        ordini_lavescl.ShowDialog(Me)
    End Sub
End Class
