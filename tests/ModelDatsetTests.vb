''' <summary>
''' Checks that a model saved through three table adapters, plus its linked rows inserted with raw
''' SQL, comes back complete from both of the dataset's loading routes. The fixture gives each test
''' class a fresh database and runs parameterized SQL, and the Add helper builds rows for the
''' adapter saves. IDs are created up front so that every row can point at the others. Parent rows
''' (category, product, container, detail product) are inserted before the rows that refer to them,
''' so each referenced ID already exists. Both loaded datasets then face the same assertions, one
''' row per table and navigable relations.
''' </summary>
<Collection("SqlServer")>
Public Class ModelDatsetTests
    Implements IClassFixture(Of SqlServerFixture)

    Private ReadOnly db As SqlServerFixture
    ''' <summary>
    ''' A fixed UTC midnight used for every effective and end date, so the values in the database
    ''' are the same on each run.
    ''' </summary>
    Private Shared ReadOnly Day As New DateTimeOffset(2024, 1, 1, 0, 0, 0, TimeSpan.Zero)

    Public Sub New(db As SqlServerFixture)
        Me.db = db
    End Sub

    ' Sets the audit columns every table has, then adds the row.
    Private Shared Sub Add(table As DataTable, ParamArray values() As Object)
        Dim row = table.NewRow()
        ' The values are read as name/value pairs, so the count must be even. For example, ("ID",
        ' modelId, "Name", "Model A") sets row("ID") and row("Name").
        For i = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        ' The audit columns are filled only when the table has them, so one helper serves tables
        ' with different schemas. Each staff ID is a new Guid.
        For Each name In {"InsertStfpID", "ModifyStfpID"}
            If table.Columns.Contains(name) Then row(name) = Guid.NewGuid()
        Next
        For Each name In {"InsertDt", "ModifyDt"}
            If table.Columns.Contains(name) Then row(name) = Date.Today
        Next
        table.Rows.Add(row)
    End Sub

    <Fact>
    Public Sub SavedModelShowsInANewLoadOfAllEightTables()
        Dim modelId = Guid.NewGuid(), profileId = Guid.NewGuid(), pconId = Guid.NewGuid(), dpId = Guid.NewGuid()
        Dim fcId = Guid.NewGuid(), prodId = Guid.NewGuid(), staff = Guid.NewGuid()

        Dim saved As New ModelDatset()
        Add(saved.ModelRx, "ID", modelId, "Name", "Model A", "DisplaySeqNr", 1, "EffectiveDt", Day, "EndDt", Day.AddYears(1))
        Add(saved.ModProdContainer, "ID", Guid.NewGuid(), "MRx_ID", modelId, "PCon_ID", pconId,
            "FullItemQt", 2D, "Partial2ItemQt", 1D, "Partial1ItemQt", 0.5D)
        Add(saved.ParticipantProfile, "ID", profileId, "ParticipantTypeCd", "WOM", "SpecialDietIn", False, "MultiplesIn", False,
            "FoodPackageSwitchIn", False, "Status", "A", "CombineAverageIn", False)
        ' Update returns the number of rows written. Each table holds one Added row, so 1 is
        ' expected.
        Assert.Equal(1, New ModelDatsetTableAdapters.ModelRxTableAdapter().Update(saved.ModelRx))
        Assert.Equal(1, New ModelDatsetTableAdapters.ModProdContainerTableAdapter().Update(saved.ModProdContainer))
        Assert.Equal(1, New ModelDatsetTableAdapters.ParticipantProfileTableAdapter().Update(saved.ParticipantProfile))

        ' Parameters bind by position: the first value becomes @p0, the next @p1, and so on.
        db.Execute("INSERT INTO ModRXPartProfile (ID, MRx_ID, PPro_ID, DefaultModelIn, InsertStfpID, InsertDt) VALUES (@p0, @p1, @p2, 1, @p3, @p4)",
                   Guid.NewGuid(), modelId, profileId, staff, Date.Today)
        db.Execute("INSERT INTO FoodCategory (ID, Name, CategoryNr, FormulaIn, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, EffectiveDt, EndDt, ShortName) " &
                   "VALUES (@p0, 'Milk', 1, 0, @p1, @p2, @p1, @p2, @p3, @p3, 'MLK')", fcId, staff, Date.Today, Day)
        db.Execute("INSERT INTO Product (ID, FC_ID, Name, SubCategoryNr, UOMCd, DecimalBasedIssuanceCd, InfantFoodIn, AutoSplitAcrossFIIn, MinimumIssuanceNr, " &
                   "InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, EffectiveDt, EndDt, ShortName) " &
                   "VALUES (@p0, @p1, 'Whole milk', 1, 'GAL', 'NONE', 0, 0, 1, @p2, @p3, @p2, @p3, @p4, @p4, 'WMILK')", prodId, fcId, staff, Date.Today, Day)
        db.Execute("INSERT INTO ProdContainer (ID, Prod_ID, UnitsPerContainerNr, FIDc, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, DirectShipCandidateIn, " &
                   "PriceResendIn, CombineAverageIn, ProrateToZeroIn, Prorate2Pct, Prorate1Pct, EffectiveDt, EndDt, AllowWithInfantIn) " &
                   "VALUES (@p0, @p1, 1, 'Milk gallon', @p2, @p3, @p2, @p3, 0, 0, 0, 0, 0.5, 0.25, @p4, @p4, 0)", pconId, prodId, staff, Date.Today, Day)
        db.Execute("INSERT INTO FIRebateRate (ID, PCon_ID, RebateRt, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) VALUES (@p0, @p1, 0.1, @p2, @p3, @p2, @p3)",
                   Guid.NewGuid(), pconId, staff, Date.Today)
        db.Execute("INSERT INTO DetailProduct (ID, PCon_ID, Description, GenericIn, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, HidePricesFromVendorIn, " &
                   "EffectiveDt, EndDt, SentIn) VALUES (@p0, @p1, 'Brand milk', 0, @p2, @p3, @p2, @p3, 0, @p4, @p4, 0)", dpId, pconId, staff, Date.Today, Day)
        db.Execute("INSERT INTO UPCRebateRate (ID, DP_ID, RebateRt, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) VALUES (@p0, @p1, 0.2, @p2, @p3, @p2, @p3)",
                   Guid.NewGuid(), dpId, staff, Date.Today)

        ' There are two loading routes: GetModelDataset returns a dataset that is cast back, and
        ' FillModelDataset fills an existing instance. The loop below checks both the same way.
        Dim ds = CType(New ModelDatset().GetModelDataset(), ModelDatset)
        Dim filled As New ModelDatset()
        filled.FillModelDataset()

        For Each loaded In {ds, filled}
            ' Every table holds exactly one row, so the load added no duplicates and dropped no
            ' table.
            Assert.All(loaded.Tables.Cast(Of DataTable)(), Sub(t) Assert.Equal(1, t.Rows.Count))
            Dim model = Assert.IsType(Of ModelDatset.ModelRxRow)(loaded.ModelRx.Rows(0))
            Assert.Equal("Model A", CStr(model("Name")))
            ' The container ID saved through the ModProdContainer adapter must be reachable from
            ' the model through this relation.
            Assert.Equal(pconId, CType(model.GetChildRows("FK_ModProdPkg_ModelRx").Single()("PCon_ID"), Guid))
            Dim link = model.GetChildRows("FK_ModRXPartProfile_ModelRx").Single()
            Assert.IsType(Of ModelDatset.ParticipantProfileRow)(link.GetParentRow("FK_PartProfile_ModRX_PartProfile"))
            Dim pcon = Assert.IsType(Of ModelDatset.ProdContainerModelRow)(loaded.ProdContainerModel.Rows(0))
            ' The name expected here is the product's, not the container's FIDc, so the row is
            ' loaded with its product's name.
            Assert.Equal("Whole milk", CStr(pcon("Name")))
            Assert.Single(pcon.GetChildRows("ProdContainerModel_FIRebateRate"))
            Dim dp = pcon.GetChildRows("ProdContainerModel_DetailProduct").Single()
            ' The UPC rebate rate is reached through the detail product, two levels below the
            ' container.
            Assert.IsType(Of ModelDatset.UPCRebateRateModelRow)(dp.GetChildRows("FK_UPCRebateRate_DetailProduct").Single())
        Next
    End Sub

End Class
