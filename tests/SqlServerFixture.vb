''' <summary>
''' Starts the SQL Server stand-in in-process with a fresh database (the schema, no rows) for one
''' test class, where the library's default connection string finds it, and puts test data in
''' through parameterized SQL (@p0, @p1, …).
''' </summary>
Public Class SqlServerFixture
    Implements IDisposable

    Private ReadOnly server As SqlServerStandIn.SqlServerStandIn

    Public Sub New()
        server = New SqlServerStandIn.SqlServerStandIn(File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "WIC.sql")))
        server.Start()
    End Sub

    Public Function Execute(sql As String, ParamArray values() As Object) As Integer
        Using connection As New SqlConnection(ConnectionString), command = Prepare(connection, sql, values)
            Return command.ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using connection As New SqlConnection(ConnectionString), command = Prepare(connection, sql, values)
            Return command.ExecuteScalar()
        End Using
    End Function

    Private Shared Function Prepare(connection As SqlConnection, sql As String, values() As Object) As SqlCommand
        Dim command = New SqlCommand(sql, connection)
        For i = 0 To values.Length - 1
            command.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
        Next
        connection.Open()
        Return command
    End Function

    ' The library's default, from its My.Settings.
    Private Const ConnectionString As String = "Data Source=localhost;Initial Catalog=WIC;User ID=wic;Password=wic;Encrypt=False"

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        server.Dispose()
    End Sub

End Class

<CollectionDefinition("SqlServer", DisableParallelization:=True)>
Public Class SqlServerCollection
End Class
