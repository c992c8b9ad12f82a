''' <summary>
''' Settings window that loads a folder path from settings.dat into a text box, lets the user browse
''' for another, and saves it back; only a successful write updates files_path and closes the
''' window, re-enabling and focusing home.
''' </summary>
Public Class impostazioni
    ''' <summary>
    ''' Handling Disposed too means home is re-enabled however the window goes away.
    ''' </summary>
    Private Sub impostazioni_Close(sender As System.Object, e As System.EventArgs) Handles btn_impclose.Click, Me.Disposed
        impostazioni_chiudi()
    End Sub

    Private Sub impostazioni_chiudi()
        home.Enabled = True
        Me.Close()
        home.Focus()
    End Sub

    Private Sub impsave(sender As System.Object, e As System.EventArgs) Handles btn_impsave.Click

        Dim saved As Boolean
        Dim errm As String = ""
        ' The relative path resolves against the working directory, as in Load.
        saved = SaveTextToFile(txt_path.Text, ".\settings.dat", False, errm)

        If saved Then
            files_path = txt_path.Text
            impostazioni_chiudi()
        Else
            ' The window stays open, so the path can be corrected and saved again.
            MsgBox("Errore durante il salvataggio: " + errm)
        End If

    End Sub

    Private Sub selpath(sender As System.Object, e As System.EventArgs) Handles btn_selpath.Click
        FolderBrowserDialog1.SelectedPath = txt_path.Text
        FolderBrowserDialog1.ShowDialog()
        ' A cancelled dialog keeps the SelectedPath set above, so the text stays unchanged.
        txt_path.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub impostazioni_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim errorMsg As String = ""
        Dim settings As String
        settings = GetFileContents(".\settings.dat", errorMsg)
        txt_path.Text = settings
    End Sub

End Class
