''' <summary>
''' Checks the read-only detail product dataset: a fill by one product ID loads just that product
''' and its peer-group price, and a fill by level chooses which of three tables get rows. It also
''' saves a changed rebate rate straight through the UPCRebateRateRO adapter. Products come from the
''' fixture's AddDetailProduct, which returns the new ID.
''' </summary>
<Collection("SqlServer")>
Public Class DetailProductReadOnlyDatasetTests
    Implements IClassFixture(Of SqlServerFixture)

    Private ReadOnly db As SqlServerFixture

    Public Sub New(db As SqlServerFixture)
        Me.db = db
    End Sub

    <Fact>
    Public Sub FillDetailProductLoadsOnlyThatProduct()
        Dim milk = db.AddDetailProduct("Milk 1%")
        db.AddDetailProduct("Milk 2%")

        Dim ds As New DetailProductReadOnlyDataset()
        ds.FillDetailProduct(milk)

        Dim product = ds.DetailProductReadOnly.Single()
        Assert.Equal("Milk 1%", product.Description)
        Assert.Equal("GAL", product.ContainerSizeCd)
        ' The GAL size code and the 2.5 price are the values the test expects from the rows
        ' AddDetailProduct writes with each product.
        Assert.Equal(milk, ds.DetailProductPeerGroupReadOnly.Single().DP_ID)
        Assert.Equal(2.5D, ds.DetailProductPeerGroupReadOnly.Single().PriceAmt)
    End Sub

    <Fact>
    Public Sub FillDetailProductsReadOnlyFillsByLevel()
        db.AddDetailProduct("Cheese")
        Dim counts = Function(level As Integer)
                         Dim ds As New DetailProductReadOnlyDataset()
                         ds.FillDetailProductsReadOnly(level)
                         Return {ds.DetailProductReadOnly.Count, ds.DetailProductPeerGroupReadOnly.Count, ds.UPCRebateRateRO.Count}
                     End Function
        ' Counts are compared with the whole table, since rows left by other tests in the shared
        ' database are filled too; level 1 expects one price and one rebate row per product, level
        ' 2 no prices, and level 3 products only.
        Dim all = db.Scalar("SELECT COUNT(*) FROM DetailProduct")

        Assert.Equal({CInt(all), CInt(all), CInt(all)}, counts(1))
        Assert.Equal({CInt(all), 0, CInt(all)}, counts(2))
        Assert.Equal({CInt(all), 0, 0}, counts(3))
    End Sub

    <Fact>
    Public Sub UPCRebateRateROTableAdapterSavesAChangedRate()
        Dim id = db.AddDetailProduct("Juice")
        Dim ds As New DetailProductReadOnlyDataset()
        ds.FillDetailProductsReadOnly(2)
        Dim rate = ds.UPCRebateRateRO.Single(Function(r) r.DP_ID = id)

        rate.RebateRt = 0.25D
        ' The return value of 1 shows the adapter wrote only the one rate row that was changed.
        Assert.Equal(1, New DetailProductReadOnlyDatasetTableAdapters.UPCRebateRateROTableAdapter().Update(ds.UPCRebateRateRO))

        Assert.Equal(0.25D, CDec(db.Scalar("SELECT RebateRt FROM UPCRebateRate WHERE DP_ID = @p0", id)))
    End Sub

End Class
