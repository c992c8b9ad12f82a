''' <summary>
''' Main window of the clothing management software. On load it reads the contents of the settings
''' file into files_path. Each menu item and button opens another form modally, owned by this one,
''' so the main window is blocked until that form closes. The guide item opens a compiled help file,
''' and the exit item asks for confirmation first.
''' </summary>
Public Class home

    Private Sub home_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'settings
        Dim settings_file As String = ".\settings.dat"
        Dim errorstring As String = ""
        files_path = GetFileContents(settings_file, errorstring)

    End Sub

    'funzione apertura finestra impostazioni generali
    Private Sub ImpostazioniGeneraliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpostazioniGeneraliToolStripMenuItem.Click
        impostazioni.ShowDialog(Me)
    End Sub

    'funzione apertura finestra aggiornamento database
    Private Sub AggiornaBaseDatiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AggiornaBaseDatiToolStripMenuItem.Click
        importa.ShowDialog(Me)
    End Sub

    'funzione apertura finestra gestioni imprese
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        imprese.ShowDialog(Me)
    End Sub

    'funzione apertura gestione lavoratori
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        lavoratori.ShowDialog(Me)
    End Sub

    'funzione apertura gestione ordini
    Private Sub buttonOrdini_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonOrdini.Click
        ordini.ShowDialog(Me)
    End Sub

    'funzione apertura modulo informazioni
    Private Sub InformazioniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformazioniToolStripMenuItem.Click
        infos.ShowDialog(Me)
    End Sub

    Private Sub GuidaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuidaToolStripMenuItem.Click
        Try
            ' The help file path is relative in the same way; any exception here is caught and
            ' ignored, so a failure shows no message.
            Help.ShowHelp(Me, "guida.chm", HelpNavigator.TableOfContents)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EsciToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        Dim conferma As Integer
        conferma = MsgBox("Uscire dal software di gestione vestiario?", MsgBoxStyle.YesNo, "Esci")
        ' Only a Yes answer disposes the form; No leaves it open.
        If conferma = vbYes Then
            Me.Dispose()
        End If
    End Sub
End Class
