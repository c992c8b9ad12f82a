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
        ' The program starts the stand-ins without waiting for them, so several may write at once:
        ' each takes the log's lock in turn, so that no line is lost.
        Using log As New IO.FileStream("aperture.log", IO.FileMode.OpenOrCreate, IO.FileAccess.Write, IO.FileShare.ReadWrite)
            Do
                Try
                    log.Lock(0, 1)
                    Exit Do
                Catch ex As IO.IOException
                    Threading.Thread.Sleep(50)
                End Try
            Loop
            log.Seek(0, IO.SeekOrigin.End)
            Dim testo() As Byte = Text.Encoding.UTF8.GetBytes(riga & Environment.NewLine)
            log.Write(testo, 0, testo.Length)
            log.Flush()
            log.Unlock(0, 1)
        End Using
    End Sub
End Module
