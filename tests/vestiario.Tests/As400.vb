''' <summary>Writes the three AS400 export files at the offsets that importa reads.</summary>
Public Module As400

    ''' <summary>
    ''' Builds a fixed-width record of length spaces and copies each text at its offset, taking
    ''' fields as (offset, text) pairs: Row(8, 2, "AB") gives "  AB    ". A text running past the
    ''' end makes CopyTo throw, and an odd count of fields fails on the missing text.
    ''' </summary>
    Private Function Row(ByVal length As Integer, ByVal ParamArray fields() As Object) As String
        Dim chars() As Char = New String(" "c, length).ToCharArray()
        For i As Integer = 0 To fields.Length - 1 Step 2
            CStr(fields(i + 1)).CopyTo(0, chars, CInt(fields(i)), CStr(fields(i + 1)).Length)
        Next
        Return New String(chars)
    End Function

    ''' <summary>
    ''' A 490-character company record: the code is right-aligned in four places at offset 4, so 101
    ''' becomes " 101". The cancellation flag sits at 1 and the suspension code at 483, which the
    ''' order tests set to "C", "05" or blanks.
    ''' </summary>
    Public Function Impresa(ByVal cod As Integer, ByVal nome As String, Optional ByVal annullato As String = " ", Optional ByVal piva As String = "1234567", Optional ByVal sospensione As String = "00") As String
        Return Row(490, 1, annullato, 4, cod.ToString.PadLeft(4), 13, nome, 56, "VIA ROMA 1", 98, "20100", 107, "MILANO", 144, "MI", 149, "CF" & cod, 167, piva, 182, "1", 483, sospensione)
    End Function

    ''' <summary>
    ''' A 630-character worker record: the company code is right-aligned in six places at 244, and
    ''' the clothing flag sits at 624, which "N" turns off in the order tests.
    ''' </summary>
    Public Function Lavoratore(ByVal cod As Integer, ByVal impresa As Integer, ByVal nome As String, Optional ByVal abbigliamento As String = "S") As String
        Return Row(630, 0, " ", 2, cod.ToString.PadLeft(5), 24, nome, 61, "VIA LAVORO 2", 102, "20100", 107, "MILANO", 141, "MI", 143, "CFLAV" & cod, 159, "BERGAMO",
                   192, "19800115", 244, impresa.ToString.PadLeft(6), 251, "20100301", 268, "00", 293, "01", 382, "O", 617, "    40", 624, abbigliamento)
    End Function

    ''' <summary>Sizes in the file's order: giacca, pantaloni, giubbotto, scarpe (summer), then winter.</summary>
    Public Function Taglie(ByVal cod As Integer, ByVal lavoro As String, ByVal ParamArray misure() As Integer) As String
        Dim fields As New List(Of Object) From {0, " ", 2, cod.ToString.PadLeft(5), 7, lavoro}
        ' Eight sizes of two places each, from offset 10 in steps of 3: the eighth starts at 31
        ' and ends at 32, inside the 34-character record. Fewer than eight values throws.
        For i As Integer = 0 To 7
            fields.AddRange({10 + 3 * i, misure(i).ToString.PadLeft(2)})
        Next
        Return Row(34, fields.ToArray())
    End Function

    Public Sub Scrivi(ByVal cartella As String, ByVal imprese() As String, ByVal lavoratori() As String, ByVal taglie() As String)
        Directory.CreateDirectory(cartella)
        File.WriteAllText(Path.Combine(cartella, "CEAZI00P.txt"), String.Join(vbCrLf, imprese) & vbCrLf)
        File.WriteAllText(Path.Combine(cartella, "CEDIP00F.txt"), String.Join(vbCrLf, lavoratori) & vbCrLf)
        File.WriteAllText(Path.Combine(cartella, "CEDI100F.txt"), String.Join(vbCrLf, taglie) & vbCrLf)
    End Sub

    ''' <summary>Runs Aggiorna base dati on the files in the folder, as the home menu opens it.</summary>
    Public Sub Importa(ByVal cartella As String)
        Dim home = vestiario.My.MyProject.Forms.home
        home.Show()
        ' files_path must be set before the click, because the import started by the menu item
        ' reads the three files from it.
        vestiario.files_path = cartella
        home.AggiornaBaseDatiToolStripMenuItem.PerformClick()
    End Sub
End Module
