Imports System.Drawing.Printing

''' <summary>
''' Stampa di un elenco: le schermate impostano la griglia e l'intestazione, poi affidano
''' preparaStampa (BeginPrint) e inizioStampa (PrintPage) a un PrintDocument. Si stampano
''' l'intestazione, i titoli delle colonne visibili e tutte le righe, su quante pagine servono.
''' </summary>
Module print
    Public tabellaDaStampare As DataGridView
    Public printHeader As String = ""

    ' La prossima riga da stampare: ogni pagina riprende da qui.
    Private rigaCorrente As Integer
    Private colonne As List(Of DataGridViewColumn)
    Private larghezze As List(Of Single)

    Public Sub preparaStampa(ByVal sender As Object, ByVal e As PrintEventArgs)
        rigaCorrente = 0
        ' Le colonne visibili, nell'ordine in cui la griglia le mostra.
        colonne = tabellaDaStampare.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
        larghezze = Nothing
    End Sub

    Public Sub inizioStampa(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim carattere As New Font("Arial", 8)
        Dim grassetto As New Font("Arial", 8, FontStyle.Bold)
        Dim titolo As New Font("Arial", 12, FontStyle.Bold)
        Dim altezzaRiga As Single = grassetto.GetHeight(e.Graphics) + 4
        Dim area As Rectangle = e.MarginBounds
        ' Under Mono the printer's Graphics draws text in points (1/72 inch) while the page bounds
        ' are in hundredths of an inch: the scale maps the ones onto the others. The same Graphics
        ' serves every page and keeps its transform, so each page starts again from none.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso Not CType(sender, PrintDocument).PrintController.IsPreview Then
            e.Graphics.ResetTransform()
            e.Graphics.ScaleTransform(0.72F, 0.72F)
        End If
        Dim y As Single = area.Top

        ' Ogni colonna è larga quanto il suo testo più lungo; se non stanno nella pagina si
        ' restringono tutte in proporzione.
        If larghezze Is Nothing Then
            larghezze = New List(Of Single)
            For Each colonna As DataGridViewColumn In colonne
                Dim massima As Single = e.Graphics.MeasureString(colonna.HeaderText, grassetto).Width
                For Each riga As DataGridViewRow In tabellaDaStampare.Rows
                    massima = Math.Max(massima, e.Graphics.MeasureString(testo(riga, colonna), carattere).Width)
                Next
                larghezze.Add(massima + 6)
            Next
            Dim totale As Single = larghezze.Sum()
            If totale > area.Width Then larghezze = larghezze.Select(Function(l) l * area.Width / totale).ToList()
        End If

        e.Graphics.DrawString(printHeader, titolo, Brushes.Black, area.Left, y)
        y += titolo.GetHeight(e.Graphics) + 10

        Dim x As Single = area.Left
        For i As Integer = 0 To colonne.Count - 1
            scrivi(e.Graphics, colonne(i).HeaderText, grassetto, x, y, larghezze(i))
            x += larghezze(i)
        Next
        y += altezzaRiga
        ' Under Mono's printer lines take the page unit on their own: the rule goes without the scale.
        Dim scala As Drawing2D.Matrix = e.Graphics.Transform
        e.Graphics.ResetTransform()
        e.Graphics.DrawLine(Pens.Black, area.Left, y, area.Right, y)
        e.Graphics.Transform = scala
        y += 2

        While rigaCorrente < tabellaDaStampare.Rows.Count
            If y + altezzaRiga > area.Bottom Then
                e.HasMorePages = True
                Exit Sub
            End If
            Dim riga As DataGridViewRow = tabellaDaStampare.Rows(rigaCorrente)
            If Not riga.IsNewRow Then
                x = area.Left
                For i As Integer = 0 To colonne.Count - 1
                    scrivi(e.Graphics, testo(riga, colonne(i)), carattere, x, y, larghezze(i))
                    x += larghezze(i)
                Next
                y += altezzaRiga
            End If
            rigaCorrente += 1
        End While
        e.HasMorePages = False
    End Sub

    Private Function testo(ByVal riga As DataGridViewRow, ByVal colonna As DataGridViewColumn) As String
        Return Convert.ToString(riga.Cells(colonna.Index).FormattedValue)
    End Function

    ' Il testo, accorciato finché sta nella colonna.
    Private Sub scrivi(ByVal g As Graphics, ByVal testo As String, ByVal carattere As Font, ByVal x As Single, ByVal y As Single, ByVal larghezza As Single)
        While testo.Length > 0 AndAlso g.MeasureString(testo, carattere).Width > larghezza
            testo = testo.Substring(0, testo.Length - 1)
        End While
        g.DrawString(testo, carattere, Brushes.Black, x, y)
    End Sub
End Module
