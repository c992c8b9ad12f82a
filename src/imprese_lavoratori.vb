Imports System.Data.OleDb

Public Class imprese_lavoratori
    Dim currentImp As Integer

    ''' <summary>
    ''' The company code is read before InitializeComponent, so a row must already be selected in
    ''' imprese.impreseList when this form is created.
    ''' </summary>
    Public Sub New()
        ' La chiamata è richiesta da Progettazione Windows Form.
        currentImp = imprese.impreseList.SelectedCells(0).Value
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent().
    End Sub

    Private Sub imprese_lavoratori_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The second selected cell of the same list, so that selection must still exist at load
        ' time.
        Me.Text = "Lavoratori di " & imprese.impreseList.SelectedCells(1).Value

        'Popola datagridview lavoratori
        Dim dbConnection As New OleDbConnection(My.Settings.dbConnectionString)

        Dim lavTable As DataTable
        Dim dbDataAdapter As OleDbDataAdapter

        ' The aliases mansione and posizione must match the grid columns' DataPropertyName; the
        ' RIGHT JOINs keep workers who have no role or no position.
        Dim dbCommandString As String = "SELECT codlavoratore, anagrafica,dataassunz, mansioni.descrizione AS mansione, posizioni.descrizione AS posizione FROM posizioni RIGHT JOIN (mansioni RIGHT JOIN lavoratori ON mansioni.idmansione = lavoratori.idmansione) ON posizioni.idposizione = lavoratori.idposizione WHERE codimpresa = " & currentImp & " ORDER BY anagrafica ASC"
        dbConnection.Open()
        dbDataAdapter = New OleDbDataAdapter(dbCommandString, dbConnection)

        lavTable = New DataTable("lavTable")
        dbDataAdapter.Fill(lavTable)
        lavoratoriList.DataSource = lavTable
        dbConnection.Close()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Dispose()
    End Sub

    Private Sub chiudi() Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub impreseEdit_Click(sender As Object, e As EventArgs) Handles impreseEdit.Click
        If lavoratoriList.RowCount = 0 Then Exit Sub
        'se riga selezionata
        If IsNumeric(lavoratoriList.SelectedCells(0).Value) Then
        End If
    End Sub

    Private Sub lavoratoriList_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles lavoratoriList.CellContentDoubleClick
        'se riga selezionata
        If IsNumeric(lavoratoriList.SelectedCells(0).Value) Then
        End If
    End Sub
End Class
