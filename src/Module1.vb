''' <summary>
''' Shared helpers for the application's forms. They read and write whole text files, report failure
''' through a ByRef ErrInfo message instead of throwing, reshape and check dd/MM/yyyy date strings,
''' escape text for quoted filter literals, pause without freezing the UI, dim the home and ordini
''' forms together, and open PDFs in an external reader.
''' </summary>
Module Module1
    Public files_path As String = ""
    ''' <summary>
    ''' On any exception this returns "" and sets ErrInfo, so an empty file and a failed read look
    ''' the same unless ErrInfo is checked.
    ''' </summary>
    Public Function GetFileContents(ByVal FullPath As String, _
                           Optional ByRef ErrInfo As String = "") As String
        Try
            Dim strContents As String
            Dim objReader As System.IO.StreamReader
            objReader = New System.IO.StreamReader(FullPath)
            strContents = objReader.ReadToEnd()
            objReader.Close()
            Return strContents
        Catch Ex As Exception
            ErrInfo = Ex.Message
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' With append False the file is overwritten or created; with True the text is added at the
    ''' end. On failure it returns False and sets ErrInfo.
    ''' </summary>
    Public Function SaveTextToFile(ByVal strData As String, _
                          ByVal FullPath As String, _
                          Optional ByVal append As Boolean = False, _
                          Optional ByRef ErrInfo As String = "") As Boolean
        Dim objWriter As System.IO.StreamWriter

        Try
            objWriter = New System.IO.StreamWriter(FullPath, append)
            objWriter.Write(strData)
            objWriter.Close()
            Return True
        Catch Ex As Exception
            ErrInfo = Ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Expects compact yyyyMMdd text, so "12345678" becomes "78/56/1234". Any other length gives
    ''' "", and the characters are not checked.
    ''' </summary>
    Function toDate(ByVal str As String)
        If str.Length = 8 Then
            Return str.Substring(6, 2) + "/" + str.Substring(4, 2) + "/" + str.Substring(0, 4)
        End If
        Return ""
    End Function
    ''' <summary>
    ''' Doubles single quotes so the text can sit inside a single-quoted literal, so "it's" becomes
    ''' "it''s".
    ''' </summary>
    Function apici(ByVal str As String)
        Return str.Replace("'", "''")
    End Function
    Function filtroLike(ByVal str As String) As String
        ' For a LIKE '*...*' pattern of a binding source's filter: the filter's wildcard * is
        ' dropped, quotes are doubled, and brackets and % are matched as such.
        Return System.Text.RegularExpressions.Regex.Replace(apici(str.Replace("*", "")), "[\[\]%]", "[$0]")
    End Function
    ''' <summary>
    ''' Busy-waits for interval milliseconds while pumping messages, so event handlers can run
    ''' during the wait. A value of zero or less returns at once.
    ''' </summary>
    Sub wait(ByVal interval As Integer)
        Dim sw As New Stopwatch
        sw.Start()
        Do While sw.ElapsedMilliseconds < interval
            System.Windows.Forms.Application.DoEvents()
        Loop
        sw.Stop()
    End Sub
    Sub enabl()
        ' Toggles both forms off the opacity of home, which only this sets, so calls must come in
        ' pairs. (Mono's ShowDialog itself disables the other forms, so Enabled cannot tell.)
        If home.Opacity < 1 Then
            home.Enabled = True
            ordini.Enabled = True
            home.Opacity = 1
            ordini.Opacity = 1
        Else
            home.Enabled = False
            ordini.Enabled = False
            home.Opacity = 0.9
            ordini.Opacity = 0.9
        End If
    End Sub

    ''' <summary>
    ''' True only if the text parses with the exact format and formats back identically, so an
    ''' unpadded day or month fails. A parse error returns False.
    ''' </summary>
    Function checkDate(ByVal s1 As String) As Boolean
        Try
            Dim dt As System.DateTime = System.Xml.XmlConvert.ToDateTime(s1, "dd/MM/yyyy")
            Dim st As String = System.Xml.XmlConvert.ToString(dt, "dd/MM/yyyy")
            Return s1.Equals(st)
        Catch
            Return False
        End Try
    End Function

    Function exists(ByVal obj)
        Try
            Return True
        Catch ex As NullReferenceException
            Return False
        End Try
    End Function

    Function showPdf(ByVal pdfpath As String)

        Dim pro As New Process
        With pro.StartInfo
            ' Quoted, so a path with spaces reaches the reader as one argument.
            .Arguments = """" & pdfpath & """"
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .FileName = "AcroRd32.exe"
        End With
        Try
            pro.Start()
            ' Close only releases this Process object, and the reader keeps running.
            pro.Close()
            pro.Dispose()

        Catch ex As Exception
            MsgBox("Errore durante l'apertura del file PDF." + vbCrLf + "Assicurarsi che Adobe Acrobat Reader sia installato")

            System.Diagnostics.Process.Start("explorer.exe", "ordini")
        End Try

        ' The result is True whether or not the reader started.
        Return True
    End Function



End Module
