''' <summary>
''' Checks the ProdContainerReadOnly table adapter: GetAllProdContainer loads every container row,
''' Update writes back an edited row and a deleted one, and a row changed in the database after the
''' load is refused. AddContainer inserts the rows with raw SQL, so the adapter starts from known
''' values. The rows are read and edited by column name through the untyped indexer.
''' </summary>
<Collection("SqlServer")>
Public Class FoodRulesReadOnlyDatasetTests
    Implements IClassFixture(Of SqlServerFixture)

    Private ReadOnly db As SqlServerFixture

    Public Sub New(db As SqlServerFixture)
        Me.db = db
    End Sub

    ' One ProdContainer row: the optional columns NULL, or all given.
    Private Sub AddContainer(id As Guid, fidc As String, withOptions As Boolean)
        Dim effective = New DateTimeOffset(2024, 1, 1, 0, 0, 0, TimeSpan.FromHours(-5))
        ' opt hands back the value only when withOptions is set, so each optional column gets
        ' either its value or Nothing.
        Dim opt = Function(v As Object) If(withOptions, v, Nothing)
        ' Parameters are reused: p10 and p11 fill both the insert and the modify audit columns,
        ' p12 True sets DirectShipCandidateIn, CombineAverageIn and AllowWithInfantIn, and p13
        ' False sets PriceResendIn and ProrateToZeroIn.
        db.Execute("INSERT INTO ProdContainer (ID, Prod_ID, UnitsPerContainerNr, ContainerSizeCd, FIDc, PreparedSizeNr, OPCon_ID, OPCon_OptEquivalentRt, MaxOverridePriceAmt, MinOverridePriceAmt, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, DirectShipCandidateIn, PriceResendIn, CombineAverageIn, ProrateToZeroIn, Prorate2Pct, Prorate1Pct, EffectiveDt, EndDt, AllowWithInfantIn) " &
                   "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p10, @p11, @p12, @p13, @p12, @p13, @p14, @p15, @p16, @p17, @p12)",
                   id, Guid.NewGuid(), 12.5D, opt("LG"), fidc, opt(2.25D), opt(Guid.NewGuid()), opt(0.5D), opt(9.99D), opt(1.25D),
                   Guid.NewGuid(), New Date(2024, 5, 1), True, False, 0.5D, 0.25D, effective, effective.AddYears(1))
    End Sub

    ' The dataset builds all its tables and relations; GetAllProdContainer fills the containers
    ' as typed rows; a changed container and a deleted one are saved through Update.
    <Fact>
    Public Sub ProductContainersLoadAndSave()
        Dim changedId = Guid.NewGuid(), deletedId = Guid.NewGuid()
        ' The changed container has no optional values, so its ContainerSizeCd starts as NULL; the
        ' deleted one has all of them, which gives it the 9.99 maximum override price.
        AddContainer(changedId, "Milk 1 gal", False)
        AddContainer(deletedId, "Cheese 16 oz", True)
        Dim adapter As New FoodRulesReadOnlyDatasetTableAdapters.ProdContainerReadOnlyTableAdapter()

        Dim ds As New FoodRulesReadOnlyDataset()
        ' The dataset is expected to hold 21 tables and 20 relations as soon as it is constructed.
        Assert.Equal(21, ds.Tables.Count)
        Assert.Equal(20, ds.Relations.Count)
        ' The count the fill returns must equal every row now in ProdContainer.
        Assert.Equal(CInt(db.Scalar("SELECT COUNT(*) FROM ProdContainer")), adapter.GetAllProdContainer(ds.ProdContainerReadOnly))
        Dim changed As FoodRulesReadOnlyDataset.ProdContainerReadOnlyRow = ds.ProdContainerReadOnly.Single(Function(r) r("ID").Equals(changedId))
        Dim deleted = ds.ProdContainerReadOnly.Single(Function(r) r("ID").Equals(deletedId))
        Assert.Equal(9.99D, CDec(deleted("MaxOverridePriceAmt")))

        changed("FIDc") = "Milk 1/2 gal"
        changed("ContainerSizeCd") = "SM"
        deleted.Delete()
        ' The count of 2 is one update and one delete.
        Assert.Equal(2, adapter.Update(ds))
        Assert.Equal("Milk 1/2 gal", CStr(db.Scalar("SELECT FIDc FROM ProdContainer WHERE ID = @p0", changedId)))
        ' ContainerSizeCd is trimmed before the comparison, so padding on the stored code does not
        ' affect the match.
        Assert.Equal("SM", CStr(db.Scalar("SELECT ContainerSizeCd FROM ProdContainer WHERE ID = @p0", changedId)).Trim())
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM ProdContainer WHERE ID = @p0", deletedId)))
    End Sub

    ' A container changed in the database after it was loaded is refused by the optimistic WHERE.
    <Fact>
    Public Sub ContainerChangedUnderneathIsRefused()
        Dim id = Guid.NewGuid()
        AddContainer(id, "Juice 64 oz", True)
        Dim adapter As New FoodRulesReadOnlyDatasetTableAdapters.ProdContainerReadOnlyTableAdapter()
        Dim ds As New FoodRulesReadOnlyDataset()
        adapter.GetAllProdContainer(ds.ProdContainerReadOnly)
        Dim row = ds.ProdContainerReadOnly.Single(Function(r) r("ID").Equals(id))

        ' Only MaxOverridePriceAmt changes underneath, while the test edits FIDc, so the refusal
        ' shows that the WHERE compares columns beyond the edited one.
        db.Execute("UPDATE ProdContainer SET MaxOverridePriceAmt = @p0 WHERE ID = @p1", 4.5D, id)
        row("FIDc") = "Juice 48 oz"
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(ds))
        Assert.Equal("Juice 64 oz", CStr(db.Scalar("SELECT FIDc FROM ProdContainer WHERE ID = @p0", id)))
    End Sub

End Class
