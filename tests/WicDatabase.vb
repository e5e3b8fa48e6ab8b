' Starts the SQL Server stand-in once, on the port that App.config's WICConnectionString names,
' so that the library reaches it as a calling program's config would point it; and writes the
' rows that the tests start from.
Public Class WicDatabase
    Implements IDisposable

    Private ReadOnly _server As TdsServer
    Public ReadOnly ConnectionString As String

    Public Sub New()
        ConnectionString = ConfigurationManager.ConnectionStrings("TALMEBEX.Services.SystemAdministration.Datasets.My.MySettings.WICConnectionString").ConnectionString
        Dim dataSource = New SqlConnectionStringBuilder(ConnectionString).DataSource
        _server = New TdsServer(Integer.Parse(dataSource.Substring(dataSource.LastIndexOf(","c) + 1)), Path.Combine(AppContext.BaseDirectory, "WIC.sql"))
        _server.Start()
    End Sub

    ' Empties every table, children first.
    Public Sub Clear()
        For Each table In {"TimeStudyStaff", "TimeStudy", "SerializedInventoryItemHistory", "SerializedInventoryItem", "SerializedInventoryType",
                           "SerializedInventoryCategory", "NonSerializedInventoryType", "NonSerializedInventoryCategory", "TimeStudyActivityType", "CompetencyType"}
            Execute("DELETE FROM [" & table & "]")
        Next
    End Sub

    ' Inserts one row, its values in the order of the table's columns.
    Public Sub Insert(table As String, ParamArray values As Object())
        Execute("INSERT INTO [" & table & "] VALUES (" & String.Join(", ", values.Select(Function(v, i) "@p" & i)) & ")", values)
    End Sub

    Public Function Execute(sql As String, ParamArray values As Object()) As Integer
        Return Run(sql, values, Function(command) command.ExecuteNonQuery())
    End Function

    Public Function Scalar(sql As String, ParamArray values As Object()) As Object
        Return Run(sql, values, Function(command) command.ExecuteScalar())
    End Function

    Private Function Run(Of T)(sql As String, values As Object(), action As Func(Of SqlCommand, T)) As T
        Using connection As New SqlConnection(ConnectionString), command As New SqlCommand(sql, connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            connection.Open()
            Return action(command)
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _server.Dispose()
    End Sub

End Class

<CollectionDefinition("WIC")>
Public Class WicCollection
    Implements ICollectionFixture(Of WicDatabase)
End Class
