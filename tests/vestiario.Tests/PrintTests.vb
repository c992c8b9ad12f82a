Imports System.Drawing.Printing

Public Class PrintTests

    Private Shared Sub Lavoratori(ByVal quanti As Integer)
        For i As Integer = 1 To quanti
            Ui.Sql("INSERT INTO lavoratori (codlavoratore, codimpresa, anagrafica, dataassunz) VALUES (" & 1000 + i & ", 101, 'LAVORATORE " & i.ToString("000") & "', '01/03/2010')")
        Next
    End Sub

    ''' <summary>The pages that the print module gives for the workers list, handed on as the screens do.</summary>
    Private Shared Function Pagine(ByVal lista As DataGridView) As Integer
        Dim stampa As New PrintDocument()
        AddHandler stampa.BeginPrint, AddressOf vestiario.print.preparaStampa
        AddHandler stampa.PrintPage, AddressOf vestiario.print.inizioStampa
        vestiario.print.tabellaDaStampare = lista
        vestiario.print.printHeader = "Report Lavoratori"
        Dim anteprima As New PreviewPrintController()
        stampa.PrintController = anteprima
        stampa.Print()
        Return anteprima.GetPreviewPageInfo().Length
    End Function

    <Fact>
    Public Sub AShortListTakesOnePageALongOneAsManyAsItNeeds()
        Ui.Run(
            Sub()
                Lavoratori(3)
                Dim lista = vestiario.My.MyProject.Forms.lavoratori
                lista.Show()
                Ui.WaitFor(Function() lista.lavoratoriStatusLabel.Text = "Lavoratori presenti: 3")
                Assert.Equal(1, Pagine(lista.lavoratoriList))
                lista.Close()

                Ui.Sql("DELETE FROM lavoratori")
                Lavoratori(150)
                lista = vestiario.My.MyProject.Forms.lavoratori
                lista.Show()
                Ui.WaitFor(Function() lista.lavoratoriStatusLabel.Text = "Lavoratori presenti: 150")
                Dim lunga As Integer = Pagine(lista.lavoratoriList)
                Assert.InRange(lunga, 2, 4)
                Assert.Equal(lunga, Pagine(lista.lavoratoriList))
            End Sub)
    End Sub

    <Fact>
    Public Sub TheListPrintedToThePdfPrinterHoldsTheHeaderAndEveryRow()
        Ui.Run(
            Sub()
                Lavoratori(150)
                Dim cartella As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
                Dim prima As New List(Of String)(If(Directory.Exists(cartella), Directory.GetFiles(cartella, "*.pdf"), {}))
                Dim lista = vestiario.My.MyProject.Forms.lavoratori
                lista.Show()
                Ui.WaitFor(Function() lista.lavoratoriStatusLabel.Text = "Lavoratori presenti: 150")
                Ui.OnDialog =
                    Sub(form)
                        Dim ok As Button = Nothing
                        Dim cerca As Action(Of Control) =
                            Sub(c)
                                For Each figlio As Control In c.Controls
                                    If TypeOf figlio Is Button AndAlso figlio.Text = "OK" Then ok = CType(figlio, Button)
                                    cerca(figlio)
                                Next
                            End Sub
                        cerca(form)
                        ok.PerformClick()
                    End Sub
                lista.lavoratoriPrint.PerformClick()

                Dim nuovo As String = Nothing
                Ui.WaitFor(
                    Function()
                        nuovo = If(Directory.Exists(cartella), Directory.GetFiles(cartella, "*.pdf").FirstOrDefault(Function(f) Not prima.Contains(f)), Nothing)
                        Return nuovo IsNot Nothing AndAlso New FileInfo(nuovo).Length > 0 AndAlso (Now - File.GetLastWriteTime(nuovo)).TotalSeconds > 1
                    End Function)
                Dim pdftotext As New Process()
                pdftotext.StartInfo = New ProcessStartInfo("pdftotext", "-layout """ & nuovo & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}
                pdftotext.Start()
                Dim pagine() As String = pdftotext.StandardOutput.ReadToEnd().Split(ChrW(12)).Where(Function(p) p.Trim() <> "").ToArray()
                Assert.InRange(pagine.Length, 2, 4)
                Assert.All(pagine, Sub(p) Assert.StartsWith("Report Lavoratori", p.TrimStart()))
                For i As Integer = 1 To 150
                    Assert.Equal(1, pagine.Sum(Function(p) If(p.Contains("LAVORATORE " & i.ToString("000")), 1, 0)))
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub TheAboutBoxShowsTheProgramAndExitAsksFirst()
        Ui.Run(
            Sub()
                Dim home = vestiario.My.MyProject.Forms.home
                home.Show()
                Dim testi As String() = Nothing
                Ui.OnDialog =
                    Sub(form)
                        Dim info = CType(form, vestiario.infos)
                        testi = {info.LabelProductName.Text, info.LabelVersion.Text, info.LabelDescription.Text}
                        info.OKButton.PerformClick()
                    End Sub
                home.InformazioniToolStripMenuItem.PerformClick()
                Assert.Equal("Gestione vestiario", testi(0))
                Assert.StartsWith("Versione 1.0", testi(1))
                Assert.NotEmpty(testi(2))

                Ui.Replies.Enqueue(MsgBoxResult.No)
                home.EsciToolStripMenuItem.PerformClick()
                Assert.False(home.IsDisposed)
                Ui.Replies.Enqueue(MsgBoxResult.Yes)
                home.EsciToolStripMenuItem.PerformClick()
                Assert.True(home.IsDisposed)
                Assert.Equal({"Uscire dal software di gestione vestiario?", "Uscire dal software di gestione vestiario?"}, Ui.Messages)
            End Sub)
    End Sub
End Class
