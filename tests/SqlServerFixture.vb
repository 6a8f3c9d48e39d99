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

    ''' <summary>
    ''' A detail product in its container, with one peer-group price and one UPC rebate rate, the
    ''' product and its price marked sent or not.
    ''' </summary>
    Public Function AddDetailProduct(description As String, Optional sent As Boolean = False) As Guid
        Dim container = Guid.NewGuid(), id = Guid.NewGuid()
        Dim stamp = Date.Now
        Dim effective As New DateTimeOffset(2025, 1, 1, 0, 0, 0, TimeSpan.FromHours(-5))
        Execute("INSERT INTO ProdContainer (ID, Prod_ID, UnitsPerContainerNr, ContainerSizeCd, FIDc, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, DirectShipCandidateIn, PriceResendIn, CombineAverageIn, ProrateToZeroIn, Prorate2Pct, Prorate1Pct, EffectiveDt, EndDt, AllowWithInfantIn) " &
                "VALUES (@p0, @p0, 1, 'GAL', 'Milk', @p0, @p1, @p0, @p1, 0, 0, 0, 0, 0, 0, @p2, @p2, 0)", container, stamp, effective)
        Execute("INSERT INTO DetailProduct (ID, PCon_ID, Description, GenericIn, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, HidePricesFromVendorIn, EffectiveDt, EndDt, SentIn) " &
                "VALUES (@p0, @p1, @p2, 0, @p1, @p3, @p1, @p3, 0, @p4, @p4, @p5)", id, container, description, stamp, effective, sent)
        Execute("INSERT INTO DetailProductPeerGroup (ID, DP_ID, PG_ID, PriceAmt, Factor, InsertDt, InsertStfpID, ModifyDt, ModifyStfpID, EffectiveDt, SentIn) " &
                "VALUES (@p0, @p1, @p0, 2.5, 1, @p2, @p0, @p2, @p0, @p3, @p4)", Guid.NewGuid(), id, stamp, effective, sent)
        Execute("INSERT INTO UPCRebateRate (ID, DP_ID, RebateRt, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, EffectiveDt) " &
                "VALUES (@p0, @p1, 0.125, @p0, @p2, @p0, @p2, @p3)", Guid.NewGuid(), id, stamp, effective)
        Return id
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
