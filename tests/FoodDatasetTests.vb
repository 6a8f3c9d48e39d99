''' <summary>
''' Runs FoodDataset through full round trips against a shared database: AddChain builds a linked
''' set of catalogue rows in memory, SaveFoodDataset writes them, and new datasets read them back
''' through GetFoodDataset or FillDetailproduct. Later steps edit, delete and save again, then check
''' the database through the fixture's Scalar. Two steps change rows with raw SQL between the read
''' and the save to show that the optimistic checks refuse the stale write. Every row gets a new
''' Guid, so repeated chains do not collide and lookups go by those IDs.
''' </summary>
<Collection("SqlServer")>
Public Class FoodDatasetTests
    Implements IClassFixture(Of SqlServerFixture)

    ''' <summary>
    ''' These are Shared, so every test in the class stamps the same staff ID and times; Eff is UTC
    ''' midnight, and each end date is five years after it.
    ''' </summary>
    Private Shared ReadOnly Staff As Guid = Guid.NewGuid()
    Private Shared ReadOnly Stamp As New Date(2024, 5, 6, 7, 8, 9)
    Private Shared ReadOnly Eff As New DateTimeOffset(2024, 1, 1, 0, 0, 0, TimeSpan.Zero)

    Private ReadOnly db As SqlServerFixture

    Public Sub New(db As SqlServerFixture)
        Me.db = db
    End Sub

    ' Adds to ds a manufacturer and a chain category -> product -> container -> container price ->
    ' detail product -> detail price and APL type. The peer group the prices point at goes in
    ' through SQL, as the dataset does not save peer groups, and is read back through its adapter.
    Private Function AddChain(ds As FoodDataset) As (Man As FoodDataset.ManufacturerRow, Cpg As FoodDataset.ContainerPeerGroupRow, Price As FoodDataset.DetailProductPeerGroupRow, Apl As FoodDataset.DetailProductAPLTypeRow)
        Dim pgId = Guid.NewGuid()
        db.Execute("INSERT INTO PeerGroup (ID, PeerGroupNumber, Status, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) VALUES (@p0, 7, 'A', @p1, @p2, @p1, @p2)", pgId, Staff, Stamp)
        ' Reading the peer group through the adapter puts it in ds.PeerGroup, so the price rows
        ' below can take it as their parent row.
        Call New FoodDatasetTableAdapters.PeerGroupTableAdapter().GetPeerGroups(ds.PeerGroup)
        ' The fill brings back every peer group in the database, so Single picks the one just
        ' inserted by its ID.
        Dim pg = ds.PeerGroup.Single(Function(r) r.ID = pgId)

        ' None of the chain rows takes the manufacturer as a parent, so deleting it later leaves
        ' the rest of the chain alone.
        Dim man = ds.Manufacturer.NewManufacturerRow()
        man.ID = Guid.NewGuid() : man.Name = "Maker" : man.Status = "A"
        man.InsertStfpID = Staff : man.InsertDt = Stamp : man.ModifyStfpID = Staff : man.ModifyDt = Stamp
        ds.Manufacturer.AddManufacturerRow(man)

        Dim fc = ds.FoodCategory.AddFoodCategoryRow(Guid.NewGuid(), "Cereal", 3, False, False, False, Staff, Stamp, Staff, Stamp, False, Eff, Eff.AddYears(5), "CER")
        Dim p = ds.Product.AddProductRow(Guid.NewGuid(), fc, "Oats", 1, "OZ", "N", Nothing, False, False, Nothing, 1D, 1D, Staff, Stamp, Staff, Stamp, Eff, Eff.AddYears(5), "OATS", 1)
        ' ProdContainer is added from a value array and cast back; the product is given as p.ID
        ' rather than as the row, and the relation finds the parent by that key.
        Dim pc = CType(ds.ProdContainer.Rows.Add(Guid.NewGuid(), p.ID, 12D, "OZ", "FID", Nothing, Nothing, Nothing, Nothing, Staff, Stamp, Staff, Stamp,
                                                 False, False, False, False, 0D, 0D, Eff, Eff.AddYears(5), Nothing, False), FoodDataset.ProdContainerRow)
        Dim cpg = ds.ContainerPeerGroup.AddContainerPeerGroupRow(Guid.NewGuid(), pc, pg, 2.5D, 0.1D, 1D, Staff, Stamp, Staff, Stamp, Eff)
        Dim dp = ds.DetailProduct.AddDetailProductRow(Guid.NewGuid(), pc, "Oats 12 oz", "012345678905", "012345678905", "UPC", "OZ", 12D, 12D, "12 OZ", 1D,
                                                      False, False, Nothing, Staff, Stamp, Staff, Stamp, False, Eff, Eff.AddYears(5), False, Eff)
        ' The price links the detail product to the same peer group that the container price uses.
        Dim price = ds.DetailProductPeerGroup.AddDetailProductPeerGroupRow(Guid.NewGuid(), dp, pg, False, 2.5D, 0.1D, 1D, Stamp, Staff, Stamp, Staff, Eff, False, Eff)
        Dim apl = ds.DetailProductAPLType.AddDetailProductAPLTypeRow(Guid.NewGuid(), dp, "WIC", Staff, Stamp)
        Return (man, cpg, price, apl)
    End Function

    ' A fresh dataset loads the saved catalogue as typed rows whose relations resolve.
    <Fact>
    Public Sub GetFoodDataset_LoadsTheCatalogueWithItsRelations()
        Dim seed As New FoodDataset()
        Dim chain = AddChain(seed)
        seed.SaveFoodDataset()

        Dim ds As New FoodDataset()
        ' GetFoodDataset returns the dataset it filled, so the call can be chained.
        Assert.Same(ds, ds.GetFoodDataset())

        Dim cpg = ds.ContainerPeerGroup.FindByID(chain.Cpg.ID)
        Assert.Equal(7, cpg.PeerGroupRow.PeerGroupNumber)
        Dim product = cpg.ProdContainerRow.ProductRow
        Assert.Equal("Oats", product.Name)
        Assert.Equal("Cereal", product.FoodCategoryRow.Name)
        ' Assert.Same holds because both relation paths end at the single ProductRow object that
        ' this dataset holds for that key.
        Assert.Same(product, ds.DetailProductAPLType.FindByID(chain.Apl.ID).DetailProductRow.ProdContainerRow.ProductRow)
        Assert.Equal("Maker", ds.Manufacturer.FindByID(chain.Man.ID).Name)
    End Sub

    ' One save inserts the chain; a second save writes updates (FoodCategory and APL type through
    ' their optimistic checks, on values their refresh SELECTs brought back) and deletes.
    <Fact>
    Public Sub SaveFoodDataset_InsertsUpdatesAndDeletesAcrossTheTables()
        Dim ds As New FoodDataset()
        Dim chain = AddChain(ds)
        ds.SaveFoodDataset()
        Dim dp = chain.Apl.DetailProductRow
        Dim product = dp.ProdContainerRow.ProductRow
        Dim category = product.FoodCategoryRow
        ' The IDs are taken before the deletes, because a deleted row's values can no longer be
        ' read.
        Dim manId = chain.Man.ID, priceId = chain.Price.ID
        For Each saved In {("FoodCategory", category.ID), ("Product", product.ID), ("ProdContainer", dp.PCon_ID), ("ContainerPeerGroup", chain.Cpg.ID),
                           ("DetailProduct", dp.ID), ("DetailProductPeerGroup", priceId), ("DetailProductAPLType", chain.Apl.ID), ("Manufacturer", manId)}
            ' The table names come from the fixed list, so each pass of the concatenated SQL names
            ' one of these eight tables.
            Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM " & saved.Item1 & " WHERE ID = @p0", saved.Item2)))
        Next

        category.Name = "Grains"
        product.Name = "Rolled oats"
        chain.Cpg.PriceAmt = 3.25D
        chain.Apl.APLTypeCd = "CVB"
        ' The price and the manufacturer are deleted while the other rows are edited, so this one
        ' save covers both updates and deletes.
        chain.Price.Delete()
        chain.Man.Delete()
        ds.SaveFoodDataset()

        Dim again As New FoodDataset()
        again.GetFoodDataset()
        Assert.Equal("Grains", again.FoodCategory.FindByID(category.ID).Name)
        Assert.Equal("Rolled oats", again.Product.FindByID(product.ID).Name)
        Assert.Equal(3.25D, again.ContainerPeerGroup.FindByID(chain.Cpg.ID).PriceAmt)
        ' APLTypeCd is trimmed before the comparison, so padding on the stored code does not
        ' affect the match.
        Assert.Equal("CVB", again.DetailProductAPLType.FindByID(chain.Apl.ID).APLTypeCd.Trim())
        Assert.Null(again.Manufacturer.FindByID(manId))
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM DetailProductPeerGroup WHERE ID = @p0", priceId)))
    End Sub

    ' A FoodCategory or APL-type row changed in the database after it was read is not overwritten.
    <Fact>
    Public Sub Save_RefusesRowsChangedUnderneath()
        Dim ds As New FoodDataset()
        Dim chain = AddChain(ds)
        ds.SaveFoodDataset()
        Dim category = chain.Apl.DetailProductRow.ProdContainerRow.ProductRow.FoodCategoryRow

        db.Execute("UPDATE FoodCategory SET Name = @p0 WHERE ID = @p1", "Changed elsewhere", category.ID)
        category.Name = "Mine"
        ' The category row still holds the first-read original values, and the save must fail
        ' rather than overwrite the newer name.
        Assert.Throws(Of DBConcurrencyException)(Sub() ds.SaveFoodDataset())
        Assert.Equal("Changed elsewhere", CStr(db.Scalar("SELECT Name FROM FoodCategory WHERE ID = @p0", category.ID)))

        db.Execute("UPDATE DetailProductAPLType SET APLTypeCd = @p0 WHERE ID = @p1", "ELSE", chain.Apl.ID)
        chain.Apl.APLTypeCd = "CVB"
        ' The APL type goes through SaveDetailProduct, the narrower save that the next test also
        ' uses.
        Assert.Throws(Of DBConcurrencyException)(Sub() ds.SaveDetailProduct())
        Assert.Equal("ELSE", CStr(db.Scalar("SELECT APLTypeCd FROM DetailProductAPLType WHERE ID = @p0", chain.Apl.ID)))
    End Sub

    ' One detail product's rows load alone and save back; the pricing query reads every price.
    <Fact>
    Public Sub FillDetailproduct_LoadsOneDetailProduct_AndSaveDetailProductWritesIt()
        Dim seed As New FoodDataset()
        Dim mine = AddChain(seed)
        ' A second chain gives the fill another detail product and another price that it must
        ' leave out.
        Dim other = AddChain(seed)
        seed.SaveFoodDataset()
        Dim dpId = mine.Apl.DetailProductRow.ID

        Dim ds As New FoodDataset()
        ds.FillDetailproduct(dpId)
        Assert.Equal(dpId, ds.DetailProduct.Single().ID)
        ' Single throws if the other chain's price came in as well, so this shows the fill is
        ' limited to the one detail product.
        Dim price = ds.DetailProductPeerGroup.Single()
        Assert.Equal(mine.Price.ID, price.ID)
        Assert.Equal(mine.Apl.ID, ds.DetailProductAPLType.Single().ID)

        price.PriceAmt = 4.75D
        ' The APL type row is deleted while the price is edited, so SaveDetailProduct is checked
        ' for both an update and a delete.
        ds.DetailProductAPLType.Single().Delete()
        ds.SaveDetailProduct()
        Assert.Equal(4.75D, CDec(db.Scalar("SELECT PriceAmt FROM DetailProductPeerGroup WHERE ID = @p0", price.ID)))
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM DetailProductAPLType WHERE ID = @p0", mine.Apl.ID)))

        ' The pricing query fills a standalone table and returns the prices of both chains, unlike
        ' the single-product fill.
        Dim pricing As New FoodDataset.DetailProductPeerGroupDataTable()
        Call New FoodDatasetTableAdapters.DetailProductPeerGroupTableAdapter().GetDetailProductPeerGroupPricing(pricing)
        Assert.Equal(4.75D, pricing.FindByID(mine.Price.ID).PriceAmt)
        Assert.NotNull(pricing.FindByID(other.Price.ID))
    End Sub
End Class
