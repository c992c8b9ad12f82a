' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), which has no Linux build.
' It keeps the System.Data.OleDb names that the program uses and hands the work on to SQLite
' through Mono.Data.Sqlite: the file named by Data Source (db.mdb, made from src/db.sql) is a
' SQLite database. Only the members that the program calls are here; where the program relies on
' Jet's own SQL or behaviour, this class does what Jet did.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbException
        Inherits Global.System.Exception

        Public Sub New(ByVal message As String, ByVal inner As Global.System.Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class OleDbConnection
        Private ReadOnly connectionString As String
        Friend sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Me.connectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If sqlite Is Nothing Then Return ConnectionState.Closed
                Return ConnectionState.Open
            End Get
        End Property

        ''' <summary>
        ''' Opens the file that Data Source names; |DataDirectory| is the AppDomain's "DataDirectory"
        ''' data, else the program's folder. As with Jet, a missing file is an error.
        ''' </summary>
        Public Sub Open()
            If sqlite IsNot Nothing Then Throw New InvalidOperationException("La connessione è già aperta.")
            Dim file As String = ""
            For Each part As String In connectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then file = pair(1).Trim()
            Next
            Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            file = file.Replace("|DataDirectory|", dataDirectory.TrimEnd("\"c, "/"c) & "/").Replace("\"c, "/"c)
            If Not IO.File.Exists(file) Then
                Throw New OleDbException("Impossibile trovare il file '" & file & "'.", Nothing)
            End If
            sqlite = New SqliteConnection("Data Source=" & file)
            sqlite.Open()
        End Sub

        Public Sub Close()
            If sqlite IsNot Nothing Then
                sqlite.Close()
                sqlite = Nothing
            End If
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly values As New List(Of Object)

        ''' <summary>Jet binds each ? by position; the name is ignored.</summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly sql As String
        Private ReadOnly connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Me.sql = cmdText
            Me.connection = connection
        End Sub

        ''' <summary>
        ''' Rewrites Access's own forms into SQLite's: DELETE * FROM, the multi-table
        ''' UPDATE a, b SET a.x = b.x WHERE ... that SQLite writes as UPDATE a SET x = b.x FROM b WHERE ...,
        ''' and a comparison in ORDER BY, which sorts as Jet's True (-1).
        ''' </summary>
        Friend Shared Function ToSqlite(ByVal jet As String) As String
            Dim sql As String = Regex.Replace(jet, "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            Dim multi As Match = Regex.Match(sql, "^\s*UPDATE\s+(\w+)\s*,\s*(\w+)\s+SET\s+(.*?)\s+WHERE\s+(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If multi.Success Then
                Dim target As String = multi.Groups(1).Value
                Dim assignments As String = Regex.Replace(multi.Groups(3).Value, "(^|,)\s*" & target & "\.(\w+)\s*=", "$1$2 =", RegexOptions.IgnoreCase)
                sql = "UPDATE " & target & " SET " & assignments & " FROM " & multi.Groups(2).Value & " WHERE " & multi.Groups(4).Value
            End If
            ' Jet's True is -1, so ORDER BY descrizione = 'x' puts the matching rows first.
            sql = Regex.Replace(sql, "(ORDER BY\s+)([\w.]+\s*=\s*'(?:[^']|'')*')", "$1-($2)", RegexOptions.IgnoreCase)
            Return sql
        End Function

        Private Function Prepare() As SqliteCommand
            Dim command As New SqliteCommand(ToSqlite(sql), connection.sqlite)
            For Each value As Object In Parameters.values
                ' Jet reads a number typed with the locale's decimal comma ("7,50") into a number
                ' column; SQLite would keep it as text.
                Dim text As String = TryCast(value, String)
                Dim sep As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
                If text IsNot Nothing AndAlso sep <> "." AndAlso Regex.IsMatch(text, "^-?\d+" & Regex.Escape(sep) & "\d+$") Then
                    value = Double.Parse(text, CultureInfo.CurrentCulture)
                End If
                command.Parameters.Add(New SqliteParameter() With {.Value = If(value, DBNull.Value)})
            Next
            Return command
        End Function

        ''' <summary>
        ''' Reads every row at once, so a reader that the program leaves open holds no lock on the
        ''' file, as with Jet. A statement that is not a SELECT gives its RecordsAffected.
        ''' </summary>
        Public Function ExecuteReader() As OleDbDataReader
            Try
                Using command As SqliteCommand = Prepare()
                    If Not Regex.IsMatch(sql, "^\s*SELECT\b", RegexOptions.IgnoreCase) Then
                        Return New OleDbDataReader(command.ExecuteNonQuery())
                    End If
                    Using reader As SqliteDataReader = command.ExecuteReader()
                        Return New OleDbDataReader(reader)
                    End Using
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return ExecuteReader().RecordsAffected
        End Function

        Public Function ExecuteScalar() As Object
            Dim reader As OleDbDataReader = ExecuteReader()
            If reader.FieldCount > 0 AndAlso reader.Read() Then Return reader(0)
            Return Nothing
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly names As New List(Of String)
        Private ReadOnly rows As New List(Of Object())
        Private position As Integer = -1
        Private closed As Boolean
        Public ReadOnly Property RecordsAffected As Integer = -1

        Friend Sub New(ByVal recordsAffected As Integer)
            Me.RecordsAffected = recordsAffected
        End Sub

        ''' <summary>
        ''' As Jet does, a column name that the SELECT returns more than once is given as
        ''' table.column (lavoratori.codimpresa, imprese.anagrafica).
        ''' </summary>
        Friend Sub New(ByVal reader As SqliteDataReader)
            For i As Integer = 0 To reader.FieldCount - 1
                names.Add(reader.GetName(i))
            Next
            ' SQLite itself marks some repeated names with ":1", ":2"; those take back the name of
            ' their column.
            Dim schema As DataTable = Nothing
            For i As Integer = 0 To names.Count - 1
                If names(i).Contains(":") Then
                    If schema Is Nothing Then schema = reader.GetSchemaTable()
                    names(i) = Convert.ToString(schema.Rows(i)("BaseColumnName"))
                End If
            Next
            Dim original As New List(Of String)(names)
            For i As Integer = 0 To names.Count - 1
                Dim name As String = original(i)
                If original.FindAll(Function(n) n.Equals(name, StringComparison.OrdinalIgnoreCase)).Count > 1 Then
                    If schema Is Nothing Then schema = reader.GetSchemaTable()
                    Dim table As String = Convert.ToString(schema.Rows(i)("BaseTableName"))
                    If table <> "" Then names(i) = table & "." & name
                End If
            Next
            While reader.Read()
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                rows.Add(values)
            End While
        End Sub

        Public ReadOnly Property FieldCount As Integer
            Get
                Return names.Count
            End Get
        End Property

        ''' <summary>The type of the column's first value that is not NULL; String if none.</summary>
        Public Function GetFieldType(ByVal ordinal As Integer) As Type
            For Each values As Object() In rows
                If Not IsDBNull(values(ordinal)) Then Return values(ordinal).GetType()
            Next
            Return GetType(String)
        End Function

        Public Function GetName(ByVal ordinal As Integer) As String
            Return names(ordinal)
        End Function

        Public ReadOnly Property HasRows As Boolean
            Get
                Return rows.Count > 0
            End Get
        End Property

        Public Function Read() As Boolean
            If closed Then Throw New InvalidOperationException("Il lettore è chiuso.")
            position += 1
            Return position < rows.Count
        End Function

        ''' <summary>
        ''' The rows were read at once, so closing holds nothing back; as with Jet, the reader
        ''' reads no more, and RecordsAffected still answers.
        ''' </summary>
        Public Sub Close()
            closed = True
        End Sub

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                If closed Then Throw New InvalidOperationException("Il lettore è chiuso.")
                Return rows(position)(ordinal)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                If closed Then Throw New InvalidOperationException("Il lettore è chiuso.")
                Dim ordinal As Integer = names.FindIndex(Function(n) n.Equals(name, StringComparison.OrdinalIgnoreCase))
                If ordinal < 0 Then Throw New IndexOutOfRangeException(name)
                Return rows(position)(ordinal)
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly Property SelectCommand As OleDbCommand
        Private ReadOnly connection As OleDbConnection

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
            connection = selectConnection
        End Sub

        ''' <summary>
        ''' Adds the rows to the table, adding the columns that it lacks; a closed connection is
        ''' opened for the fill and closed again.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim opened As Boolean = connection.State = ConnectionState.Closed
            If opened Then connection.Open()
            Try
                Dim reader As OleDbDataReader = SelectCommand.ExecuteReader()
                For i As Integer = 0 To reader.FieldCount - 1
                    If Not dataTable.Columns.Contains(reader.GetName(i)) Then
                        dataTable.Columns.Add(reader.GetName(i), reader.GetFieldType(i))
                    End If
                Next
                Dim count As Integer = 0
                dataTable.BeginLoadData()
                While reader.Read()
                    Dim row As DataRow = dataTable.NewRow()
                    For i As Integer = 0 To reader.FieldCount - 1
                        row(reader.GetName(i)) = reader(i)
                    Next
                    dataTable.Rows.Add(row)
                    count += 1
                End While
                dataTable.EndLoadData()
                dataTable.AcceptChanges()
                Return count
            Finally
                If opened Then connection.Close()
            End Try
        End Function
    End Class
End Namespace
