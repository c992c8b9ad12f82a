''' <summary>
''' Checks the settings window and the AS400 import. settings.dat in the test folder holds the files
''' path, and it is read back when the main window opens. The import is started from the home menu
''' on files written by As400. The test waits on table rows or on the import window closing before
''' it asserts. A second import shows which rows the locked flag keeps unchanged.
''' </summary>
Public Class DatabaseTests

    <Fact>
    Public Sub SettingsAreSavedAndReadAgainAtStart()
        Ui.Run(
            Sub()
                ' A failed save says why and leaves the window open for another try.
                Directory.CreateDirectory(Path.Combine(Ui.Folder, "settings.dat"))
                Dim impostazioni = vestiario.My.MyProject.Forms.impostazioni
                impostazioni.Show()
                impostazioni.txt_path.Text = "/dati/as400"
                impostazioni.btn_impsave.PerformClick()
                ' settings.dat is a folder at this point, so the write fails. The message starts
                ' with the fixed text and carries the error after it.
                Assert.Matches("^Errore durante il salvataggio: .", Assert.Single(Ui.Messages))
                Assert.True(impostazioni.Visible)
                Directory.Delete(Path.Combine(Ui.Folder, "settings.dat"))
                impostazioni.btn_impsave.PerformClick()
                ' Once the folder is gone, the save writes just the path, with no newline, and
                ' disposes the window.
                Assert.Equal("/dati/as400", File.ReadAllText(Path.Combine(Ui.Folder, "settings.dat")))
                Assert.True(impostazioni.IsDisposed)

                ' Clearing files_path and then showing home shows that the path is read back from
                ' settings.dat.
                vestiario.files_path = ""
                vestiario.My.MyProject.Forms.home.Show()
                Assert.Equal("/dati/as400", vestiario.files_path)
            End Sub)
    End Sub

    <Fact>
    Public Sub ImportFillsTheListsAndASecondImportKeepsLockedRows()
        Ui.Run(
            Sub()
                Dim cartella As String = Path.Combine(Ui.Folder, "as400")
                As400.Scrivi(cartella,
                             {As400.Impresa(101, "ALFA SRL"), As400.Impresa(102, "BETA SPA")},
                             {As400.Lavoratore(1000, 101, "ROSSI MARIO"), As400.Lavoratore(1001, 102, "BIANCHI LUCA")},
                             {As400.Taglie(1000, "01", 48, 50, 52, 42, 48, 50, 52, 42), As400.Taglie(1001, "02", 46, 48, 50, 41, 46, 48, 50, 41)})
                As400.Importa(cartella)
                ' The test goes on only once both size rows are in the table.
                Ui.WaitFor(Function() Ui.Sql("SELECT * FROM taglie").Rows.Count = 2)

                Dim imprese = vestiario.My.MyProject.Forms.imprese
                imprese.Show()
                Ui.WaitFor(Function() imprese.impreseStatusLabel.Text = "Imprese presenti: 2")
                ' VAT number 1234567 from the record is shown padded with zeros to eleven digits.
                Assert.Equal("00001234567", imprese.impreseList.Rows(0).Cells(3).Value)
                imprese.Close()
                Dim lavoratori = vestiario.My.MyProject.Forms.lavoratori
                lavoratori.Show()
                Ui.WaitFor(Function() lavoratori.lavoratoriStatusLabel.Text = "Lavoratori presenti: 2")
                ' Job code 01 from the sizes file shows as Muratore, and company 101 as ALFA SRL.
                Assert.Equal({"ROSSI MARIO", "Muratore", "ALFA SRL"}, {lavoratori.lavoratoriList.Rows(0).Cells(1).Value, lavoratori.lavoratoriList.Rows(0).Cells(3).Value, lavoratori.lavoratoriList.Rows(0).Cells(4).Value})
                ' A first import into an empty table flags nobody as updated.
                Assert.Equal(0L, Ui.Sql("SELECT COUNT(*) FROM lavoratori WHERE updated").Rows(0)(0))
                lavoratori.Close()

                ' Company 101, worker 1001 and 1001's sizes are locked, so the second import
                ' should leave them as they are. The other rows take the file's new values.
                Ui.Sql("UPDATE imprese SET locked = TRUE WHERE codimpresa = 101")
                Ui.Sql("UPDATE lavoratori SET locked = TRUE WHERE codlavoratore = 1001")
                Ui.Sql("UPDATE taglie SET locked = TRUE WHERE codlavoratore = 1001")
                As400.Scrivi(cartella,
                             {As400.Impresa(101, "ALFA NUOVA SRL"), As400.Impresa(102, "BETA NUOVA SPA"), As400.Impresa(103, "GAMMA SNC")},
                             {As400.Lavoratore(1000, 102, "ROSSI MARIO"), As400.Lavoratore(1001, 101, "BIANCHI LUCA"), As400.Lavoratore(1002, 103, "VERDI LUIGI")},
                             {As400.Taglie(1000, "01", 54, 50, 52, 42, 48, 50, 52, 42), As400.Taglie(1001, "02", 54, 48, 50, 41, 46, 48, 50, 41)})
                As400.Importa(cartella)
                Ui.WaitFor(Function() Ui.Sql("SELECT * FROM lavoratori").Rows.Count = 3)
                ' Waiting for the import window to close makes sure the whole import has ended,
                ' not just the worker rows.
                Ui.WaitFor(Function() Not vestiario.My.MyProject.Forms.importa.Visible)

                ' ALFA keeps its old name, BETA takes its new one and GAMMA is added.
                Assert.Equal({"ALFA SRL", "BETA NUOVA SPA", "GAMMA SNC"}, Ui.Valori("SELECT anagrafica FROM imprese ORDER BY codimpresa"))
                Dim lav As DataTable = Ui.Sql("SELECT codimpresa, updated FROM lavoratori ORDER BY codlavoratore")
                ' Worker 1000 moved from 101 to 102 and is flagged updated. Locked 1001 stays at
                ' 102 although the file says 101. New worker 1002 is not flagged.
                Assert.Equal({102, True}, lav.Rows(0).ItemArray)
                Assert.Equal({102, False}, lav.Rows(1).ItemArray)
                Assert.Equal({103, False}, lav.Rows(2).ItemArray)
                ' Summer jacket size 48 becomes 54 for 1000, while locked 1001 keeps 46 against
                ' the file's 54.
                Assert.Equal({54, 46}, Ui.Valori("SELECT tgiaccaest FROM taglie ORDER BY codlavoratore"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ImportWithoutTheFilesEndsInTheErrorMessage()
        Ui.Run(
            Sub()
                ' An empty path gives the message about the missing files. A folder that does not
                ' exist gives one naming CEAZI00P.txt and leaves imprese empty.
                As400.Importa("")
                Ui.WaitFor(Function() Ui.Messages.Count = 1)
                Assert.Equal("Impossibile trovare i files generati da AS400", Ui.Messages(0))

                Ui.Messages.Clear()
                As400.Importa(Path.Combine(Ui.Folder, "manca"))
                Ui.WaitFor(Function() Ui.Messages.Count = 1)
                Assert.Contains("CEAZI00P.txt", Ui.Messages(0))
                Assert.Equal(0, Ui.Sql("SELECT * FROM imprese").Rows.Count)
            End Sub)
    End Sub
End Class
