''' <summary>
''' Loads participant profiles through ParticipantProfileTableAdapter, then saves an edit, a delete
''' and an insert with one Update call. Rows are located with Rows.Find, which searches by the
''' table's primary key, here ID.
''' </summary>
<Collection("SqlServer")>
Public Class FoodRulesDatasetTests
    Implements IClassFixture(Of SqlServerFixture)

    Private ReadOnly db As SqlServerFixture

    Public Sub New(db As SqlServerFixture)
        Me.db = db
    End Sub

    <Fact>
    Public Sub ProfilesAreFilledAndSaved()
        Dim staff = Guid.NewGuid(), dt = New Date(2024, 5, 6, 7, 8, 9)
        Dim kept = Guid.NewGuid(), gone = Guid.NewGuid(), added = Guid.NewGuid()
        For Each id In {kept, gone}
            db.Execute("INSERT INTO ParticipantProfile (ID, ParticipantTypeCd, SpecialDietIn, MultiplesIn, MinAgeMoNr, MaxAgeMoNr, FoodPackageSwitchIn, Status, ModifyStfpID, ModifyDt, InsertStfpID, InsertDt, BFLevelCd, CombineAverageIn) " &
                       "VALUES (@p0, 'INFT', 0, 0, 0, 5, 0, 'A', @p1, @p2, @p1, @p2, NULL, 0)", id, staff, dt)
        Next
        Dim adapter As New FoodRulesDatasetTableAdapters.ParticipantProfileTableAdapter()
        Dim ds As New FoodRulesDataset()
        ' The fill count of 2 expects the two profiles inserted just above to be the only rows in
        ' the table.
        Assert.Equal(2, adapter.GetPartProfiles(ds.ParticipantProfile))

        ds.ParticipantProfile.Rows.Find(kept)("Status") = "I"
        ds.ParticipantProfile.Rows.Find(gone).Delete()
        ' The values follow the table's column order, the same order as the INSERT above, with
        ' BFLevelCd set to DBNull.
        ds.ParticipantProfile.Rows.Add(added, "CHLD", True, False, 12, 59, True, "A", staff, dt, staff, dt, DBNull.Value, True)
        ' The count of 3 is one update, one delete and one insert, all in a single call.
        Assert.Equal(3, adapter.Update(ds))

        Assert.Equal("I", CStr(db.Scalar("SELECT Status FROM ParticipantProfile WHERE ID = @p0", kept)))
        Assert.Null(db.Scalar("SELECT ID FROM ParticipantProfile WHERE ID = @p0", gone))
        Assert.Equal(59, CInt(db.Scalar("SELECT MaxAgeMoNr FROM ParticipantProfile WHERE ID = @p0", added)))
    End Sub

End Class
