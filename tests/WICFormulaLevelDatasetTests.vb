''' <summary>
''' Calls WICFormulaLevelTableAdapter directly. It inserts two levels, checks that the fill returns
''' them in the expected order, then saves an added, a modified and a deleted row through Update,
''' checking the database after each.
''' </summary>
<Collection("SqlServer")>
Public Class WICFormulaLevelDatasetTests
    Implements IClassFixture(Of SqlServerFixture)

    Private ReadOnly db As SqlServerFixture

    Public Sub New(db As SqlServerFixture)
        Me.db = db
    End Sub

    <Fact>
    Public Sub LevelsAreFilledInOrderAndSaved()
        Dim adapter As New WICFormulaLevelDatasetTableAdapters.WICFormulaLevelTableAdapter()
        Dim staff = Guid.NewGuid(), dt = New Date(2024, 5, 6, 7, 8, 9)
        Dim older = Guid.NewGuid(), younger = Guid.NewGuid(), added = Guid.NewGuid()
        adapter.Insert(older, 6, 11, "PWDR", 10, 20, Nothing, staff, dt, staff, dt)
        adapter.Insert(younger, 0, 5, "PWDR", 10, 20, "FULL", staff, dt, staff, dt)

        Dim ds As New WICFormulaLevelDataset()
        Assert.Equal(2, adapter.GetWICFormulaLevels(ds.WICFormulaLevel))
        ' Younger (ages 0–5) was inserted second but comes first, so the order comes from the
        ' query, not from insertion.
        Assert.Equal({younger, older}, ds.WICFormulaLevel.Select(Function(r) CType(r("ID"), Guid)))

        ' DBNull stands for the empty forms column, as Nothing did in the first Insert.
        Dim row = ds.WICFormulaLevel.Rows.Add(added, 12, 23, "CONC", 5, 9, DBNull.Value, staff, dt, staff, dt)
        adapter.Update(ds)
        Assert.Equal("CONC", CStr(db.Scalar("SELECT WICFormulaFormsCd FROM WICFormulaLevel WHERE ID = @p0", added)))

        row("MaxOunceNr") = 12S
        adapter.Update(ds)
        Assert.Equal(12, CInt(db.Scalar("SELECT MaxOunceNr FROM WICFormulaLevel WHERE ID = @p0", added)))

        row.Delete()
        adapter.Update(ds)
        ' After the added row is deleted, Delete by ID removes older directly, which leaves only
        ' younger.
        Assert.Equal(1, adapter.Delete(older))
        Assert.Equal(younger, CType(db.Scalar("SELECT ID FROM WICFormulaLevel"), Guid))
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM WICFormulaLevel")))
    End Sub

End Class
