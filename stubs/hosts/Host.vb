' Stand-in for the Windows programs that vestiario starts to show what it wrote: Acrobat Reader
' (AcroRd32.exe) for the PDF files, Notepad (notepad.exe) for the trace file and Explorer
' (explorer.exe) for the ordini folder. None has a Linux build; the stand-in says which file or
' folder it was asked to open, on its output and in aperture.log in the working folder. The build
' writes a launcher under each of the three names next to hosts.exe (stubs/bin), for the PATH.
Module Host

    Sub Main(ByVal args() As String)
        Dim percorso As String = If(args.Length > 1, IO.Path.GetFullPath(args(1)), "")
        Dim trovato As Boolean = IO.File.Exists(percorso) OrElse IO.Directory.Exists(percorso)
        Dim riga As String = args(0) & " (sostituto): apertura di " & percorso & If(trovato, "", " (non trovato)")
        Console.WriteLine(riga)
        IO.File.AppendAllText("aperture.log", riga & Environment.NewLine)
    End Sub
End Module
