Imports System.Drawing.Printing

''' <summary>
''' Stampa di un elenco: le schermate impostano la griglia e l'intestazione, poi affidano
''' preparaStampa (BeginPrint) e inizioStampa (PrintPage) a un PrintDocument. Si stampano
''' l'intestazione, i titoli delle colonne visibili e tutte le righe, su quante pagine servono.
''' </summary>
Module print
    Public tabellaDaStampare As DataGridView
    Public printHeader As String = ""

    ' La prossima riga da stampare; ogni pagina riprende da qui.
    Private rigaCorrente As Integer

    Public Sub preparaStampa(ByVal sender As Object, ByVal e As PrintEventArgs)
        rigaCorrente = 0
    End Sub

    Public Sub inizioStampa(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim carattere As New Font("Arial", 8)
        Dim grassetto As New Font("Arial", 8, FontStyle.Bold)
        Dim titolo As New Font("Arial", 12, FontStyle.Bold)
        Dim altezzaRiga As Single = grassetto.GetHeight(e.Graphics) + 4
        Dim area As Rectangle = e.MarginBounds
        Dim y As Single = area.Top

        e.Graphics.DrawString(printHeader, titolo, Brushes.Black, area.Left, y)
        y += titolo.GetHeight(e.Graphics) + 10

        ' Le colonne visibili nell'ordine della griglia, larghe in proporzione a come appaiono.
        Dim colonne As New List(Of DataGridViewColumn)
        Dim larghezzaTotale As Single = 0
        For Each colonna As DataGridViewColumn In tabellaDaStampare.Columns
            If colonna.Visible Then
                colonne.Add(colonna)
                larghezzaTotale += colonna.Width
            End If
        Next
        colonne.Sort(Function(a, b) a.DisplayIndex.CompareTo(b.DisplayIndex))

        Dim formato As New StringFormat(StringFormatFlags.NoWrap)
        formato.Trimming = StringTrimming.EllipsisCharacter
        Dim x As Single = area.Left
        For Each colonna As DataGridViewColumn In colonne
            Dim larghezza As Single = area.Width * colonna.Width / larghezzaTotale
            e.Graphics.DrawString(colonna.HeaderText, grassetto, Brushes.Black, New RectangleF(x, y, larghezza, altezzaRiga), formato)
            x += larghezza
        Next
        y += altezzaRiga
        e.Graphics.DrawLine(Pens.Black, area.Left, y, area.Right, y)
        y += 2

        While rigaCorrente < tabellaDaStampare.Rows.Count
            If y + altezzaRiga > area.Bottom Then
                e.HasMorePages = True
                Exit Sub
            End If
            Dim riga As DataGridViewRow = tabellaDaStampare.Rows(rigaCorrente)
            If Not riga.IsNewRow Then
                x = area.Left
                For Each colonna As DataGridViewColumn In colonne
                    Dim larghezza As Single = area.Width * colonna.Width / larghezzaTotale
                    e.Graphics.DrawString(Convert.ToString(riga.Cells(colonna.Index).FormattedValue), carattere, Brushes.Black, New RectangleF(x, y, larghezza, altezzaRiga), formato)
                    x += larghezza
                Next
                y += altezzaRiga
            End If
            rigaCorrente += 1
        End While
        e.HasMorePages = False
    End Sub
End Module
