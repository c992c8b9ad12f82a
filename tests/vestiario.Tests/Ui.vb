Imports System.Globalization
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test body as the program runs: on the thread that shows the program's forms (their
''' default instances belong to it), in an Italian culture, in a new working folder with an ordini
''' folder and a database made from db.sql. The message boxes that the program shows are read
''' into Messages and answered: a question from Replies (No when it is empty), the others OK; a
''' dialog form that the program opens modally is handed to the test's OnDialog.
''' </summary>
Public Module Ui
    Public Folder As String
    Public Messages As List(Of String)
    Public Replies As Queue(Of MsgBoxResult)
    Public OnDialog As Action(Of Form)
    Private failure As Exception
    Private watcher As System.Windows.Forms.Timer

    Private ReadOnly lavori As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private uiThread As Thread
    Private bloccato As Boolean

    ''' <summary>
    ''' Runs the body on the one thread that runs every test: under Mono the timers of a new
    ''' thread that shows forms do not tick once an earlier such thread has ended.
    ''' </summary>
    Public Sub Run(ByVal body As Action)
        If bloccato Then Throw New InvalidOperationException("An earlier test left the UI thread stuck.")
        If uiThread Is Nothing Then
            uiThread = New Thread(
                Sub()
                    AddHandler Application.ThreadException, Sub(sender, e) failure = If(failure, e.Exception)
                    ' As the program's start does.
                    AddHandler Application.Idle, AddressOf vestiario.My.MyApplication.seguiFinestreModali
                    For Each lavoro As Action In lavori.GetConsumingEnumerable()
                        lavoro()
                    Next
                End Sub)
            uiThread.IsBackground = True
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.Start()
        End If
        failure = Nothing
        Dim fatto As New ManualResetEvent(False)
        lavori.Add(
            Sub()
                Try
                    Prepare()
                    body()
                Catch ex As Exception
                    failure = If(failure, ex)
                Finally
                    watcher.Dispose()
                    ' The program's default form instances go with the test.
                    Dim forms As Object = vestiario.My.MyProject.Forms
                    For Each campo As Reflection.FieldInfo In forms.GetType().GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
                        If GetType(Form).IsAssignableFrom(campo.FieldType) AndAlso campo.GetValue(forms) IsNot Nothing Then
                            CType(campo.GetValue(forms), Form).Dispose()
                            campo.SetValue(forms, Nothing)
                        End If
                    Next
                    For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                        form.Dispose()
                    Next
                    Environment.CurrentDirectory = Path.GetTempPath()
                    Try
                        Directory.Delete(Folder, True)
                    Catch ex As IOException
                    End Try
                    fatto.Set()
                End Try
            End Sub)
        If Not fatto.WaitOne(TimeSpan.FromMinutes(2)) Then
            bloccato = True
            Throw New TimeoutException("The test did not end: " & String.Join(" | ", Messages))
        End If
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    Private Sub Prepare()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        Folder = Path.Combine(Path.GetTempPath(), "vestiario-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Folder, "ordini"))
        Environment.CurrentDirectory = Folder
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(Folder, "db.mdb"))
            cn.Open()
            Using cmd As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db.sql")), cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' The program reads its images from the folder of the running executable, which here is
        ' the test host's.
        Dim immagini As String = Path.Combine(Application.StartupPath, "images")
        If Not Directory.Exists(immagini) Then
            Directory.CreateDirectory(immagini)
            For Each immagine As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "images"))
                File.Copy(immagine, Path.Combine(immagini, Path.GetFileName(immagine)))
            Next
        End If
        ' The stand-ins for the programs that open the generated files (stubs/bin) come first on the
        ' PATH, as the README's start command puts them.
        Dim radice As String = AppDomain.CurrentDomain.BaseDirectory
        While Not Directory.Exists(Path.Combine(radice, "stubs", "bin"))
            radice = Path.GetDirectoryName(radice.TrimEnd(Path.DirectorySeparatorChar))
        End While
        If Not Environment.GetEnvironmentVariable("PATH").StartsWith(Path.Combine(radice, "stubs", "bin")) Then
            Environment.SetEnvironmentVariable("PATH", Path.Combine(radice, "stubs", "bin") & ":" & Environment.GetEnvironmentVariable("PATH"))
        End If
        vestiario.files_path = ""
        Messages = New List(Of String)
        Replies = New Queue(Of MsgBoxResult)
        OnDialog = Nothing
        watcher = New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler watcher.Tick, AddressOf Answer
        watcher.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        ' The program follows its modal windows when idle; a test may act before that comes.
        vestiario.My.MyApplication.seguiFinestreModali(Nothing, Nothing)
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not form.Visible OrElse Not form.Modal OrElse Equals(form.Tag, "seen") Then Continue For
            form.Tag = "seen"
            If form.GetType().Name = "MessageBoxForm" Then
                Dim campi As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                Messages.Add(CStr(form.GetType().GetField("msgbox_text", campi).GetValue(form)))
                Dim domanda As Boolean = CType(form.GetType().GetField("msgbox_buttons", campi).GetValue(form), MessageBoxButtons) = MessageBoxButtons.YesNo
                form.DialogResult = If(domanda, CType(If(Replies.Count > 0, Replies.Dequeue(), MsgBoxResult.No), DialogResult), DialogResult.OK)
            ElseIf OnDialog IsNot Nothing Then
                ' Run after the tick, so that the message boxes that the dialog shows are answered
                ' too. A failed check ends the test: the dialog closes and Run reports it.
                form.BeginInvoke(
                    Sub()
                        Try
                            OnDialog(form)
                        Catch ex As Exception
                            failure = If(failure, ex)
                            form.Dispose()
                        End Try
                    End Sub)
            End If
        Next
    End Sub

    ''' <summary>Lets the program's timers and events run until the condition holds.</summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim limit As Date = Now.AddSeconds(30)
        While Not condition()
            If Now > limit Then Throw New TimeoutException(String.Join(" | ", Messages))
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Selects a row of a list as a click does.</summary>
    Public Sub Seleziona(ByVal grid As DataGridView, ByVal riga As Integer)
        grid.ClearSelection()
        grid.CurrentCell = grid.Rows(riga).Cells(0)
        grid.Rows(riga).Selected = True
    End Sub

    ''' <summary>The pages of a print preview, printed again through its document; the preview closes.</summary>
    Public Function PagineAnteprima(ByVal anteprima As PrintPreviewDialog) As Integer
        Dim controller As New Drawing.Printing.PreviewPrintController()
        anteprima.Document.PrintController = controller
        anteprima.Document.Print()
        anteprima.Close()
        Return controller.GetPreviewPageInfo().Length
    End Function

    ''' <summary>The PDF files that the printer (CUPS's cups-pdf) has written so far.</summary>
    Public Function Stampati() As String()
        Dim cartella As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Return If(Directory.Exists(cartella), Directory.GetFiles(cartella, "*.pdf"), {})
    End Function

    ''' <summary>Presses OK in the print dialog that a print button opens, and waits for the PDF that the printer writes.</summary>
    Public Function Stampa(ByVal pulsante As Button) As String
        Dim prima() As String = Stampati()
        Dim ok As Button = Nothing
        Dim cerca As Action(Of Control) =
            Sub(c)
                For Each figlio As Control In c.Controls
                    If TypeOf figlio Is Button AndAlso figlio.Text = "OK" Then ok = CType(figlio, Button)
                    cerca(figlio)
                Next
            End Sub
        Dim altri As Action(Of Form) = OnDialog
        OnDialog =
            Sub(form)
                cerca(form)
                ok.PerformClick()
                OnDialog = altri
            End Sub
        pulsante.PerformClick()
        Dim nuovo As String = Nothing
        WaitFor(
            Function()
                nuovo = Stampati().FirstOrDefault(Function(f) Not prima.Contains(f))
                Return nuovo IsNot Nothing AndAlso New FileInfo(nuovo).Length > 0 AndAlso (Now - File.GetLastWriteTime(nuovo)).TotalSeconds > 1
            End Function)
        Return nuovo
    End Function

    ''' <summary>The output of a program that reads a file, such as pdftotext.</summary>
    Public Function Esegui(ByVal programma As String, ByVal argomenti As String) As String
        Dim processo As New Process()
        processo.StartInfo = New ProcessStartInfo(programma, argomenti) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        processo.Start()
        Dim uscita As String = processo.StandardOutput.ReadToEnd()
        processo.WaitForExit()
        Return uscita
    End Function

    ''' <summary>The first column of a query's rows.</summary>
    Public Function Valori(ByVal query As String) As IEnumerable(Of Object)
        Return Sql(query).Rows.Cast(Of DataRow).Select(Function(r) r(0))
    End Function

    ''' <summary>The values of one column of a list, row by row.</summary>
    Public Function Celle(ByVal grid As DataGridView, ByVal colonna As Integer) As IEnumerable(Of Object)
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(colonna).Value)
    End Function

    ''' <summary>Each row of a list as the text of its cells, blank-separated.</summary>
    Public Function Righe(ByVal grid As DataGridView) As IEnumerable(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(" ", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value))))
    End Function

    Public Function Sql(ByVal query As String) As DataTable
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(Folder, "db.mdb"))
            cn.Open()
            Dim table As New DataTable()
            table.Load(New SqliteCommand(query, cn).ExecuteReader())
            Return table
        End Using
    End Function

End Module
