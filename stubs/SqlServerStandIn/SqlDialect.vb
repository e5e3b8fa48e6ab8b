' Part of the SQL Server stand-in (see TdsServer.vb): the few places where the T-SQL that the
' datasets send differs from what SQLite reads.
Friend Module SqlDialect

    ' DONE token command codes.
    Friend Const SelectCommand As UShort = &HC1
    Private Const InsertCommand As UShort = &HC3
    Private Const DeleteCommand As UShort = &HC4
    Private Const UpdateCommand As UShort = &HC5

    ' T-SQL names the DATEPART unit bare, SQLite would read it as a column: it is passed quoted to
    ' the DATEPART function below. A (max) length becomes -1, SQLite's type names take numbers only.
    Friend Function Translate(sql As String) As String
        sql = Regex.Replace(sql, "\bDATEPART\s*\(\s*(\w+)\s*,", "DATEPART('$1',", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "\(\s*max\s*\)", "(-1)", RegexOptions.IgnoreCase)
    End Function

    ' Splits a batch at the semicolons that stand outside quotes and brackets.
    Friend Function SplitStatements(sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim start = 0
        Dim closing As Char = Nothing
        For i = 0 To sql.Length - 1
            Dim c = sql(i)
            If closing <> Nothing Then
                If c = closing Then closing = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                closing = c
            ElseIf c = "["c Then
                closing = "]"c
            ElseIf c = ";"c Then
                statements.Add(sql.Substring(start, i - start))
                start = i + 1
            End If
        Next
        statements.Add(sql.Substring(start))
        statements.RemoveAll(Function(s) s.Trim().Length = 0)
        Return statements
    End Function

    Friend Function CommandCode(statement As String) As UShort
        Select Case statement.TrimStart().Split({" "c, ControlChars.Cr, ControlChars.Lf, ControlChars.Tab})(0).ToUpperInvariant()
            Case "INSERT" : Return InsertCommand
            Case "UPDATE" : Return UpdateCommand
            Case "DELETE" : Return DeleteCommand
            Case Else : Return SelectCommand
        End Select
    End Function

    ' SQL Server's numbers for the constraint errors that the datasets meet; 50000 for the rest.
    Friend Function ErrorNumber(ex As SqliteException) As Integer
        If ex.Message.Contains("FOREIGN KEY") Then Return 547
        If ex.Message.Contains("UNIQUE") Then Return 2627
        Return 50000
    End Function

    Friend Function DatePart(part As String, value As Object) As Object
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
        If Not part.Equals("year", StringComparison.OrdinalIgnoreCase) Then
            Throw New NotSupportedException("DATEPART(" & part & ") is not supported by the stand-in")
        End If
        Dim text = Convert.ToString(value, CultureInfo.InvariantCulture)
        Return If(TdsType.IsStoredDateTimeOffset(text), TdsType.ParseDateTimeOffset(text).Year, TdsType.ParseDateTime(text).Year)
    End Function

End Module
