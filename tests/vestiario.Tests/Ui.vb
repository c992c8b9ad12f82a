Imports System.Globalization
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test body as the program runs: on a thread of its own (the program's default form
''' instances belong to a thread), in an Italian culture, in a new working folder with an ordini
''' folder and a database made from db.sql. The message boxes that the program shows are read and
''' answered from Replies (OK when it is empty); a dialog form that the program opens modally is
''' handed to the test's OnDialog.
''' </summary>
Public Module Ui
    Public Folder As String
    Public Messages As List(Of String)
    Public Replies As Queue(Of MsgBoxResult)
    Public OnDialog As Action(Of Form)

    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                Try
                    Prepare()
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                        form.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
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
        vestiario.files_path = ""
        Messages = New List(Of String)
        Replies = New Queue(Of MsgBoxResult)
        OnDialog = Nothing
        Dim watcher As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler watcher.Tick, AddressOf Answer
        watcher.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not form.Visible OrElse Not form.Modal OrElse Equals(form.Tag, "seen") Then Continue For
            form.Tag = "seen"
            If form.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(form.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)))
                form.DialogResult = If(Replies.Count > 0, CType(Replies.Dequeue(), DialogResult), DialogResult.OK)
            ElseIf OnDialog IsNot Nothing Then
                OnDialog(form)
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

    Public Function Sql(ByVal query As String) As DataTable
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(Folder, "db.mdb"))
            cn.Open()
            Dim table As New DataTable()
            table.Load(New SqliteCommand(query, cn).ExecuteReader())
            Return table
        End Using
    End Function

End Module
