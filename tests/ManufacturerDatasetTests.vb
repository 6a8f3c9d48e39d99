''' <summary>
''' Saves a manufacturer, a UPC rebate rate and an FI rebate rate through three table adapters, then
''' reloads them into a second dataset, edits and saves them again, and deletes them. Last, it
''' writes and removes rates with each adapter's direct Insert and Delete. Each Update call writes
''' only its own table, which is why all three are called after every round of changes. The results
''' are checked against the database with the fixture's Scalar.
''' </summary>
<Collection("SqlServer")>
Public Class ManufacturerDatasetTests
    Implements IClassFixture(Of SqlServerFixture)

    Private ReadOnly db As SqlServerFixture

    Public Sub New(db As SqlServerFixture)
        Me.db = db
    End Sub

    ' Manufacturers and rebate rates are saved through Update, loaded into a new dataset as
    ' typed rows, changed and saved again, and deleted; the direct Insert/Delete write and remove a rate.
    <Fact>
    Public Sub ManufacturersAndRebateRatesLoadAndSave()
        Dim manufacturers As New ManufacturerDatasetTableAdapters.ManufacturerTableAdapter()
        Dim upcRates As New ManufacturerDatasetTableAdapters.UPCRebateRateTableAdapter()
        Dim fiRates As New ManufacturerDatasetTableAdapters.FIRebateRateTableAdapter()
        Dim staff = Guid.NewGuid(), stamp = New Date(2024, 5, 1, 10, 30, 0)
        Dim effective = New DateTimeOffset(2024, 1, 1, 0, 0, 0, TimeSpan.FromHours(-5))
        Dim manufacturerId = Guid.NewGuid(), upcId = Guid.NewGuid(), fiId = Guid.NewGuid()

        Dim ds As New ManufacturerDataset()
        ' Only the name, the two numeric strings, Springfield, IL, 62701, the audit fields and
        ' status A are given; every other column is Nothing.
        ds.Manufacturer.AddManufacturerRow(manufacturerId, Nothing, "Acme Foods", "555", "1234567", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Springfield", "IL", "62701", Nothing, Nothing, Nothing, staff, stamp, staff, stamp, "A")
        ds.UPCRebateRate.AddUPCRebateRateRow(upcId, Guid.NewGuid(), 1.25D, staff, stamp, staff, stamp, effective, effective.AddYears(1))
        ds.FIRebateRate.AddFIRebateRateRow(fiId, Guid.NewGuid(), 2.5D, "INV-1", staff, stamp, staff, stamp, effective, effective.AddYears(1))
        ' Each adapter returns 1 even though the dataset holds three added rows, because it saves
        ' only its own table.
        Assert.Equal(1, manufacturers.Update(ds))
        Assert.Equal(1, upcRates.Update(ds))
        Assert.Equal(1, fiRates.Update(ds))

        Dim loaded As New ManufacturerDataset()
        ' Each load count of 1 expects these rows to be the only ones in their tables.
        Assert.Equal(1, manufacturers.GetManufacturers(loaded.Manufacturer))
        Assert.Equal(1, upcRates.GetUPCRebateRates(loaded.UPCRebateRate))
        Assert.Equal(1, fiRates.GetFIRebateRates(loaded.FIRebateRate))
        Dim manufacturer = loaded.Manufacturer.FindByID(manufacturerId)
        Dim upc = loaded.UPCRebateRate.FindByID(upcId), fi = loaded.FIRebateRate.FindByID(fiId)
        Assert.Equal("Acme Foods", manufacturer.Name)
        Assert.Equal("IL", manufacturer.State)
        Assert.True(manufacturer.IsEmailAddressNull())
        Assert.Equal(stamp, manufacturer.InsertDt)
        Assert.Equal(1.25D, CDec(upc(loaded.UPCRebateRate.RebateRtColumn)))
        ' DateTimeOffset equality compares the UTC instant, so the -5 hour value still matches if
        ' the offset differs.
        Assert.Equal(effective, CType(upc(loaded.UPCRebateRate.EffectiveDtColumn), DateTimeOffset))
        Assert.Equal("INV-1", CStr(fi(loaded.FIRebateRate.RebateInvoiceDcColumn)))

        manufacturer.Name = "Acme Foods Inc"
        ' SetCityNull stores DBNull, and the saved NULL reads back as DBNull, as checked below.
        manufacturer.SetCityNull()
        upc(loaded.UPCRebateRate.RebateRtColumn) = 1.5D
        ' 3.125 is an exact decimal, so it must come back unrounded.
        fi(loaded.FIRebateRate.RebateRtColumn) = 3.125D
        Assert.Equal(1, manufacturers.Update(loaded))
        Assert.Equal(1, upcRates.Update(loaded))
        Assert.Equal(1, fiRates.Update(loaded))
        Assert.Equal("Acme Foods Inc", CStr(db.Scalar("SELECT Name FROM Manufacturer WHERE ID = @p0", manufacturerId)))
        Assert.IsType(Of DBNull)(db.Scalar("SELECT City FROM Manufacturer WHERE ID = @p0", manufacturerId))
        Assert.Equal(1.5D, CDec(db.Scalar("SELECT RebateRt FROM UPCRebateRate WHERE ID = @p0", upcId)))
        Assert.Equal(3.125D, CDec(db.Scalar("SELECT RebateRt FROM FIRebateRate WHERE ID = @p0", fiId)))

        manufacturer.Delete()
        upc.Delete()
        fi.Delete()
        Assert.Equal(1, manufacturers.Update(loaded))
        Assert.Equal(1, upcRates.Update(loaded))
        Assert.Equal(1, fiRates.Update(loaded))
        ' The three counts are added before CInt, so a result of 0 means all three tables are
        ' empty.
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM Manufacturer") + db.Scalar("SELECT COUNT(*) FROM UPCRebateRate") + db.Scalar("SELECT COUNT(*) FROM FIRebateRate")))

        Dim upcId2 = Guid.NewGuid(), fiId2 = Guid.NewGuid()
        ' The direct Insert takes column values: the UPC rate is stored without an end date, and
        ' the FI rate without a rate or any dates.
        Assert.Equal(1, upcRates.Insert(upcId2, Guid.NewGuid(), 0.75D, staff, stamp, staff, stamp, effective, Nothing))
        Assert.Equal(1, fiRates.Insert(fiId2, Guid.NewGuid(), Nothing, "INV-2", staff, stamp, staff, stamp, Nothing, Nothing))
        Assert.Equal(0.75D, CDec(db.Scalar("SELECT RebateRt FROM UPCRebateRate WHERE ID = @p0", upcId2)))
        Assert.Equal("INV-2", CStr(db.Scalar("SELECT RebateInvoiceDc FROM FIRebateRate WHERE ID = @p0", fiId2)))
        ' Delete by ID removes one row from each table, leaving both rate tables empty again.
        Assert.Equal(1, upcRates.Delete(upcId2))
        Assert.Equal(1, fiRates.Delete(fiId2))
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM UPCRebateRate") + db.Scalar("SELECT COUNT(*) FROM FIRebateRate")))
    End Sub

End Class
