' Stand-in for the Access OLE DB provider (Microsoft.ACE.OLEDB.12.0): commands, their parameters,
' the data adapter and the data reader, run through OleDbConnection's SQLite database.
' Only the members that TEXTBOOK calls are here.
Imports System.Collections.ObjectModel
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Class OleDbParameter
        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Property ParameterName As String
        ''' <summary>
        ''' OleDbType is stored but never used when binding, since only Value is passed on. The real
        ''' provider converts the value to the declared type.
        ''' </summary>
        Public Property OleDbType As OleDbType
        Public Property Value As Object
    End Class

    ' Bound by position, whatever the names, as OLE DB does.
    Public Class OleDbParameterCollection
        Inherits Collection(Of OleDbParameter)

        Public Function AddWithValue(name As String, value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter(name, value)
            Add(parameter)
            Return parameter
        End Function

        Public Overloads Function Add(name As String, type As OleDbType) As OleDbParameter
            Dim parameter As New OleDbParameter(name, Nothing) With {.OleDbType = type}
            Add(parameter)
            Return parameter
        End Function

        Public Sub AddRange(parameters As OleDbParameter())
            For Each parameter In parameters
                Add(parameter)
            Next
        End Sub

        Friend Function Values() As Object()
            Return Me.Select(Function(p) p.Value).ToArray()
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Sub New()
        End Sub

        Public Sub New(commandText As String)
            Me.CommandText = commandText
        End Sub

        Public Sub New(commandText As String, connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ' SQLite runs every command of the connection inside the transaction that it has open.
        Public Sub New(commandText As String, connection As OleDbConnection, transaction As OleDbTransaction)
            ' The transaction argument is dropped and this stub has no Transaction property. The
            ' real constructor assigns it to the command.
            Me.New(commandText, connection)
        End Sub

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection()

        Public Function ExecuteNonQuery() As Integer
            ' With no Connection set, this fails with a NullReferenceException. The real
            ' OleDbCommand throws an InvalidOperationException instead.
            Return Connection.Execute(CommandText, Parameters.Values())
        End Function

        Public Function ExecuteScalar() As Object
            Dim table As DataTable = Connection.Query(CommandText, Parameters.Values())
            Return If(table.Rows.Count = 0, Nothing, table.Rows(0)(0))
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            ' The whole result is read into a DataTable before the reader is returned. Unlike a
            ' real OleDbDataReader, it can still be read after the connection closes.
            Return New OleDbDataReader(Connection.Query(CommandText, Parameters.Values()))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable

        Private ReadOnly command As OleDbCommand

        Public Sub New(selectCommand As OleDbCommand)
            command = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, connection As OleDbConnection)
            command = New OleDbCommand(selectCommandText, connection)
        End Sub

        ' Opens and closes the connection itself when it was closed, as Fill does in ADO.NET.
        Public Function Fill(table As DataTable) As Integer
            Dim wasClosed As Boolean = command.Connection.State = ConnectionState.Closed
            If wasClosed Then command.Connection.Open()
            Try
                Dim result As DataTable = command.Connection.Query(command.CommandText, command.Parameters.Values())
                For Each column As DataColumn In result.Columns
                    If Not table.Columns.Contains(column.ColumnName) Then table.Columns.Add(column.ColumnName, column.DataType)
                Next
                table.BeginLoadData()
                For Each row As DataRow In result.Rows
                    Dim newRow As DataRow = table.NewRow()
                    For Each column As DataColumn In result.Columns
                        newRow(column.ColumnName) = row(column)
                    Next
                    table.Rows.Add(newRow)
                Next
                table.EndLoadData()
                ' This AcceptChanges also accepts any changes still pending in rows the table held
                ' before Fill. The real Fill accepts only the rows it adds.
                table.AcceptChanges()
                Return result.Rows.Count
            Finally
                If wasClosed Then command.Connection.Close()
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ' The rows of a query, read forward as from Access.
    Public Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly rows As DataTableReader

        Friend Sub New(table As DataTable)
            rows = table.CreateDataReader()
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return rows.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return rows.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return rows.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return rows.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return rows.RecordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return rows(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return rows(name)
            End Get
        End Property

        Public Overrides Sub Close()
            rows.Close()
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Return rows.GetSchemaTable()
        End Function

        Public Overrides Function Read() As Boolean
            Return rows.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return rows.NextResult()
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return rows.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return rows.GetOrdinal(name)
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return rows.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return rows.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return rows.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(values As Object()) As Integer
            Return rows.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return rows.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return rows.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return rows.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer As Byte(), bufferOffset As Integer, length As Integer) As Long
            Return rows.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return rows.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer As Char(), bufferOffset As Integer, length As Integer) As Long
            Return rows.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return rows.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return rows.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return rows.GetDouble(ordinal)
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return rows.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return rows.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return rows.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return rows.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return rows.GetInt64(ordinal)
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return rows.GetString(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return CType(rows, IEnumerable).GetEnumerator()
        End Function
    End Class

End Namespace
