' A stand-in for SQL Server, which can't be had here. It listens on 127.0.0.1, speaks as much
' of SQL Server's wire protocol (TDS 7.4) as System.Data.SqlClient and the datasets use, and
' hands the SQL to one in-memory SQLite database that every connection shares for as long as
' the server runs. The schema script given at start creates that database's tables.
Public Class TdsServer
    Implements IDisposable

    Private ReadOnly _listener As TcpListener
    Private ReadOnly _database As SqliteConnection
    ' Declared column types by table, read from SQLite's table_info.
    Private ReadOnly _declaredTypes As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

    Public Sub New(port As Integer, schemaScriptPath As String)
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        _database = New SqliteConnection("Data Source=:memory:")
        _database.Open()
        _database.CreateFunction(Of String, Object, Object)("DATEPART", AddressOf SqlDialect.DatePart)
        _database.CreateFunction("GETDATE", Function() Date.Now)
        Using command = _database.CreateCommand()
            command.CommandText = "PRAGMA foreign_keys = ON;" & SqlDialect.Translate(File.ReadAllText(schemaScriptPath))
            command.ExecuteNonQuery()
        End Using
        _listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    Public Sub Start()
        _listener.Start()
        Dim acceptor As New Thread(AddressOf AcceptClients) With {.IsBackground = True}
        acceptor.Start()
    End Sub

    Private Sub AcceptClients()
        Try
            Do
                Dim session As New TdsSession(_listener.AcceptTcpClient(), Me)
                Dim worker As New Thread(AddressOf session.Run) With {.IsBackground = True}
                worker.Start()
            Loop
        Catch ex As SocketException
            ' The listener was stopped.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    ' Runs each statement of the batch in turn with the given parameter values, and stops at the
    ' first statement that SQLite refuses.
    Friend Function Execute(sql As String, parameters As IList(Of KeyValuePair(Of String, Object))) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        SyncLock _database
            For Each statement In SqlDialect.SplitStatements(SqlDialect.Translate(sql))
                Using command = _database.CreateCommand()
                    command.CommandText = statement
                    For Each parameter In parameters
                        command.Parameters.AddWithValue(parameter.Key, parameter.Value)
                    Next
                    Try
                        Using reader = command.ExecuteReader()
                            results.Add(ReadResult(reader, statement))
                        End Using
                    Catch ex As SqliteException
                        results.Add(New StatementResult With {.ErrorMessage = ex.Message, .ErrorNumber = SqlDialect.ErrorNumber(ex)})
                        Exit For
                    End Try
                End Using
            Next
        End SyncLock
        Return results
    End Function

    Private Function ReadResult(reader As SqliteDataReader, statement As String) As StatementResult
        Dim result As New StatementResult With {.Command = SqlDialect.CommandCode(statement)}
        If reader.FieldCount = 0 Then
            result.RowCount = reader.RecordsAffected
            Return result
        End If
        Dim schema = reader.GetSchemaTable()
        result.Rows = New List(Of Object())
        Do While reader.Read()
            Dim values(reader.FieldCount - 1) As Object
            reader.GetValues(values)
            result.Rows.Add(values)
        Loop
        result.RowCount = result.Rows.Count
        result.Columns = New List(Of TdsColumn)
        For i = 0 To reader.FieldCount - 1
            Dim ordinal = i
            Dim declared = DeclaredType(TryCast(schema.Rows(i)("BaseTableName"), String), TryCast(schema.Rows(i)("BaseColumnName"), String))
            Dim type = If(declared Is Nothing, TdsType.FromValues(result.Rows.Select(Function(row) row(ordinal))), TdsType.Parse(declared))
            result.Columns.Add(New TdsColumn With {.Name = reader.GetName(i), .Type = type})
        Next
        Return result
    End Function

    Private Function DeclaredType(table As String, column As String) As String
        If String.IsNullOrEmpty(table) OrElse String.IsNullOrEmpty(column) Then Return Nothing
        Dim columns As Dictionary(Of String, String) = Nothing
        If Not _declaredTypes.TryGetValue(table, columns) Then
            columns = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using command = _database.CreateCommand()
                command.CommandText = "SELECT name, type FROM pragma_table_info(@table)"
                command.Parameters.AddWithValue("@table", table)
                Using reader = command.ExecuteReader()
                    Do While reader.Read()
                        columns(reader.GetString(0)) = reader.GetString(1)
                    Loop
                End Using
            End Using
            _declaredTypes(table) = columns
        End If
        Dim type As String = Nothing
        Return If(columns.TryGetValue(column, type), type, Nothing)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _listener.Stop()
        _database.Dispose()
    End Sub

End Class

' What one statement of a batch gave back: rows under typed columns, or a row count, or an error.
Friend Class StatementResult
    Public Columns As List(Of TdsColumn)
    Public Rows As List(Of Object())
    Public RowCount As Integer
    Public Command As UShort
    Public ErrorMessage As String
    Public ErrorNumber As Integer
End Class

Friend Class TdsColumn
    Public Name As String
    Public Type As TdsType
End Class
