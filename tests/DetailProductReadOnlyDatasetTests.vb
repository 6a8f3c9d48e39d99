<Collection("SqlServer")>
Public Class DetailProductReadOnlyDatasetTests
    Implements IClassFixture(Of SqlServerFixture)

    Private ReadOnly db As SqlServerFixture
    Private ReadOnly stamp As Date = Date.Now
    Private ReadOnly effective As New DateTimeOffset(2025, 1, 1, 0, 0, 0, TimeSpan.FromHours(-5))

    Public Sub New(db As SqlServerFixture)
        Me.db = db
    End Sub

    ''' <summary>A detail product in its container, with one peer-group price and one UPC rebate rate.</summary>
    Private Function AddDetailProduct(description As String) As Guid
        Dim container = Guid.NewGuid(), id = Guid.NewGuid()
        db.Execute("INSERT INTO ProdContainer (ID, Prod_ID, UnitsPerContainerNr, ContainerSizeCd, FIDc, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, DirectShipCandidateIn, PriceResendIn, CombineAverageIn, ProrateToZeroIn, Prorate2Pct, Prorate1Pct, EffectiveDt, EndDt, AllowWithInfantIn) " &
                   "VALUES (@p0, @p0, 1, 'GAL', 'Milk', @p0, @p1, @p0, @p1, 0, 0, 0, 0, 0, 0, @p2, @p2, 0)", container, stamp, effective)
        db.Execute("INSERT INTO DetailProduct (ID, PCon_ID, Description, GenericIn, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, HidePricesFromVendorIn, EffectiveDt, EndDt, SentIn) " &
                   "VALUES (@p0, @p1, @p2, 0, @p1, @p3, @p1, @p3, 0, @p4, @p4, 0)", id, container, description, stamp, effective)
        db.Execute("INSERT INTO DetailProductPeerGroup (ID, DP_ID, PG_ID, PriceAmt, Factor, InsertDt, InsertStfpID, ModifyDt, ModifyStfpID, EffectiveDt, SentIn) " &
                   "VALUES (@p0, @p1, @p0, 2.5, 1, @p2, @p0, @p2, @p0, @p3, 0)", Guid.NewGuid(), id, stamp, effective)
        db.Execute("INSERT INTO UPCRebateRate (ID, DP_ID, RebateRt, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, EffectiveDt) " &
                   "VALUES (@p0, @p1, 0.125, @p0, @p2, @p0, @p2, @p3)", Guid.NewGuid(), id, stamp, effective)
        Return id
    End Function

    <Fact>
    Public Sub FillDetailProductLoadsOnlyThatProduct()
        Dim milk = AddDetailProduct("Milk 1%")
        AddDetailProduct("Milk 2%")

        Dim ds As New DetailProductReadOnlyDataset()
        ds.FillDetailProduct(milk)

        Dim product = ds.DetailProductReadOnly.Single()
        Assert.Equal("Milk 1%", product.Description)
        Assert.Equal("GAL", product.ContainerSizeCd)
        Assert.Equal(milk, ds.DetailProductPeerGroupReadOnly.Single().DP_ID)
        Assert.Equal(2.5D, ds.DetailProductPeerGroupReadOnly.Single().PriceAmt)
    End Sub

    <Fact>
    Public Sub FillDetailProductsReadOnlyFillsByLevel()
        AddDetailProduct("Cheese")
        Dim counts = Function(level As Integer)
                         Dim ds As New DetailProductReadOnlyDataset()
                         ds.FillDetailProductsReadOnly(level)
                         Return {ds.DetailProductReadOnly.Count, ds.DetailProductPeerGroupReadOnly.Count, ds.UPCRebateRateRO.Count}
                     End Function
        Dim all = db.Scalar("SELECT COUNT(*) FROM DetailProduct")

        Assert.Equal({CInt(all), CInt(all), CInt(all)}, counts(1))
        Assert.Equal({CInt(all), 0, CInt(all)}, counts(2))
        Assert.Equal({CInt(all), 0, 0}, counts(3))
    End Sub

    <Fact>
    Public Sub UPCRebateRateROTableAdapterSavesAChangedRate()
        Dim id = AddDetailProduct("Juice")
        Dim ds As New DetailProductReadOnlyDataset()
        ds.FillDetailProductsReadOnly(2)
        Dim rate = ds.UPCRebateRateRO.Single(Function(r) r.DP_ID = id)

        rate.RebateRt = 0.25D
        Assert.Equal(1, New DetailProductReadOnlyDatasetTableAdapters.UPCRebateRateROTableAdapter().Update(ds.UPCRebateRateRO))

        Assert.Equal(0.25D, CDec(db.Scalar("SELECT RebateRt FROM UPCRebateRate WHERE DP_ID = @p0", id)))
    End Sub

End Class
