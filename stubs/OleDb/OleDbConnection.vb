' Stand-in for the Access OLE DB provider (Microsoft.ACE.OLEDB.12.0), which is a Windows component.
' The .mdb files it opens are SQLite databases (Mono.Data.Sqlite); an Excel workbook (Extended
' Properties naming Excel) is read with ClosedXML into an in-memory database, one table a sheet.
' Only the members that TEXTBOOK calls are here.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports ClosedXML.Excel
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Date] = 7
        VarWChar = 202
    End Enum

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

    Public Class OleDbConnectionStringBuilder
        Inherits DbConnectionStringBuilder

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property Provider As String
            Get
                Return Text("Provider")
            End Get
            Set(value As String)
                Me("Provider") = value
            End Set
        End Property

        Public Property DataSource As String
            Get
                Return Text("Data Source")
            End Get
            Set(value As String)
                Me("Data Source") = value
            End Set
        End Property

        Friend Function Text(key As String) As String
            Dim value As Object = Nothing
            Return If(TryGetValue(key, value), Convert.ToString(value), "")
        End Function
    End Class

    Public Class OleDbTransaction
        Private ReadOnly connection As OleDbConnection

        Friend Sub New(connection As OleDbConnection)
            Me.connection = connection
        End Sub

        Public Sub Commit()
            connection.Execute("COMMIT", {})
        End Sub
    End Class

    Public Class OleDbConnection
        Implements IDisposable

        Private db As SqliteConnection

        Public Sub New()
            ConnectionString = ""
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(db Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ' The file as written, else with '\' read as '/'; a missing file fails as it does in Access.
        Private Shared Function LocateFile(dataSource As String) As String
            If File.Exists(dataSource) Then Return dataSource
            Dim unixPath As String = dataSource.Replace("\"c, "/"c)
            If File.Exists(unixPath) Then Return unixPath
            ' The real provider reports a missing file as an OleDbException. A Catch written for
            ' OleDbException therefore misses this FileNotFoundException in the stub.
            Throw New FileNotFoundException("Could not find file '" & dataSource & "'.", dataSource)
        End Function

        Public Sub Open()
            If db IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            ' The Provider keyword is never read, so any provider name opens the file. The real
            ' class throws for a provider that is not registered.
            Dim settings As New OleDbConnectionStringBuilder(ConnectionString)
            Dim file As String = LocateFile(settings.DataSource)
            If settings.Text("Extended Properties").IndexOf("Excel", StringComparison.OrdinalIgnoreCase) >= 0 Then
                db = New SqliteConnection("Data Source=:memory:")
                db.Open()
                LoadWorkbook(file)
            Else
                db = New SqliteConnection("Data Source=" & file)
                db.Open()
            End If
        End Sub

        ' One table a worksheet, named "<sheet>$", its first row giving the column names (HDR=YES).
        Private Sub LoadWorkbook(file As String)
            Using book As New XLWorkbook(file)
                For Each sheet As IXLWorksheet In book.Worksheets
                    Dim used As IXLRange = sheet.RangeUsed()
                    If used Is Nothing Then Continue For
                    Dim rows = used.Rows().Skip(1).Select(Function(r) r.Cells().Select(Function(c) If(c.IsEmpty(), DBNull.Value, c.Value)).ToArray()).ToList()
                    Dim columns As New List(Of String)
                    For i As Integer = 1 To used.ColumnCount()
                        Dim index As Integer = i - 1
                        Dim title As String = used.Cell(1, i).GetString().Trim()
                        ' A column whose values are all dates is declared so, to read back as dates.
                        Dim values = rows.Select(Function(r) r(index)).Where(Function(v) v IsNot DBNull.Value).ToList()
                        Dim isDate As Boolean = values.Count > 0 AndAlso values.All(Function(v) TypeOf v Is Date)
                        columns.Add("[" & If(title = "", "F" & i, title) & "]" & If(isDate, " DATETIME", ""))
                    Next
                    Execute("CREATE TABLE [" & sheet.Name & "$] (" & String.Join(", ", columns) & ")", {})
                    Dim insert As String = "INSERT INTO [" & sheet.Name & "$] VALUES (" & String.Join(", ", Enumerable.Repeat("?", columns.Count)) & ")"
                    For Each values In rows
                        Execute(insert, values)
                    Next
                Next
            End Using
        End Sub

        Public Sub Close()
            If db IsNot Nothing Then
                db.Dispose()
                db = Nothing
            End If
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        ' Closing the connection before Commit undoes what the transaction wrote, as in Access.
        Public Function BeginTransaction() As OleDbTransaction
            Execute("BEGIN", {})
            Return New OleDbTransaction(Me)
        End Function

        Public Function GetSchema(collectionName As String) As DataTable
            ' The collection name is ignored and only a TABLE_NAME column comes back. The real
            ' GetSchema returns the named collection, with columns such as TABLE_TYPE.
            Return Query("SELECT name AS TABLE_NAME FROM sqlite_master WHERE type = 'table' ORDER BY name", {})
        End Function

        Public Function GetOleDbSchemaTable(schema As Guid, restrictions As Object()) As DataTable
            ' The schema GUID and the restrictions are ignored, so a TABLE_TYPE restriction
            ' filters nothing here. The real method applies both.
            Return GetSchema("Tables")
        End Function

        ' Access's SQL as the files write it, in SQLite's words: TOP n, UCASE, @Name parameters.
        Private Shared Function Translate(sql As String) As String
            sql = Regex.Replace(sql, "@\w+", "?")
            sql = Regex.Replace(sql, "\bUCASE\s*\(", "UPPER(", RegexOptions.IgnoreCase)
            Dim top As Match = Regex.Match(sql, "^\s*SELECT\s+TOP\s+(\d+)\s+", RegexOptions.IgnoreCase)
            If top.Success Then sql = "SELECT " & sql.Substring(top.Length) & " LIMIT " & top.Groups(1).Value
            Return sql
        End Function

        Private Function Prepare(sql As String, values As IEnumerable(Of Object)) As SqliteCommand
            If db Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
            Dim cmd As New SqliteCommand(Translate(sql), db)
            For Each value As Object In values
                ' Parameters are bound by position; Access writes a whole number as "12", not "12.0".
                If value Is Nothing Then value = DBNull.Value
                If (TypeOf value Is Double OrElse TypeOf value Is Single OrElse TypeOf value Is Decimal) AndAlso
                    Math.Truncate(Convert.ToDecimal(value)) = Convert.ToDecimal(value) Then value = Convert.ToInt64(value)
                cmd.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            Return cmd
        End Function

        Friend Function Execute(sql As String, values As IEnumerable(Of Object)) As Integer
            Using cmd As SqliteCommand = Prepare(sql, values)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Friend Function Query(sql As String, values As IEnumerable(Of Object)) As DataTable
            Dim table As New DataTable()
            Using cmd As SqliteCommand = Prepare(sql, values), reader As SqliteDataReader = cmd.ExecuteReader()
                Dim rows As New List(Of Object())
                While reader.Read()
                    Dim row(reader.FieldCount - 1) As Object
                    For i As Integer = 0 To row.Length - 1
                        Try
                            row(i) = reader.GetValue(i)
                        Catch ex As FormatException
                            ' A date column holding a date written as text: Access reads it in the
                            ' current culture.
                            Dim text As String = reader.GetString(i)
                            Dim day As Date
                            row(i) = If(Date.TryParse(text, day), CObj(day), text)
                        End Try
                    Next
                    rows.Add(row)
                End While
                For i As Integer = 0 To reader.FieldCount - 1
                    Dim index As Integer = i
                    ' A column takes the type its values share, else the declared one, else Object.
                    Dim types = rows.Select(Function(r) r(index)).Where(Function(v) v IsNot DBNull.Value).Select(Function(v) v.GetType()).Distinct().ToList()
                    Dim type As Type = If(types.Count = 1, types(0), If(types.Count = 0, reader.GetFieldType(i), GetType(Object)))
                    table.Columns.Add(reader.GetName(i), type)
                Next
                For Each row In rows
                    table.Rows.Add(row)
                Next
            End Using
            table.AcceptChanges()
            Return table
        End Function
    End Class

End Namespace
