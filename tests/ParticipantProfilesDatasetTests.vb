''' <summary>
''' Checks how ParticipantProfilesDataset loads and saves. NewProfile and NewLink insert rows with
''' SQL and return their new IDs for later lookups. The load test checks the computed
''' HasChangeFoodRule value and the link-to-profile relation. The save test edits, deletes and adds
''' rows in a filled dataset, saves once, and reads the results back with Scalar.
''' </summary>
<Collection("SqlServer")>
Public Class ParticipantProfilesDatasetTests
    Implements IClassFixture(Of SqlServerFixture)

    Private ReadOnly db As SqlServerFixture
    ''' <summary>
    ''' xUnit builds a new class instance for each test, so each test gets its own staff ID.
    ''' </summary>
    Private ReadOnly staff As Guid = Guid.NewGuid()

    Public Sub New(db As SqlServerFixture)
        Me.db = db
    End Sub

    Private Function NewProfile() As Guid
        Dim id = Guid.NewGuid()
        db.Execute("INSERT INTO ParticipantProfile (ID, ParticipantTypeCd, SpecialDietIn, MultiplesIn, MinAgeMoNr, MaxAgeMoNr, Status, ModifyStfpID, ModifyDt, " &
                   "InsertStfpID, InsertDt, FoodPackageSwitchIn, CombineAverageIn) VALUES (@p0, 'CHLD', 0, 0, 12, 24, 'A', @p1, @p2, @p1, @p2, 0, 0)",
                   id, staff, Date.Today)
        Return id
    End Function

    Private Function NewLink(profileId As Guid) As Guid
        Dim id = Guid.NewGuid()
        ' MRx_ID is a new Guid that matches no model row. Only the profile side of the link
        ' matters here.
        db.Execute("INSERT INTO ModRXPartProfile (ID, MRx_ID, PPro_ID, DefaultModelIn, InsertStfpID, InsertDt) VALUES (@p0, @p1, @p2, 1, @p3, @p4)",
                   id, Guid.NewGuid(), profileId, staff, Date.Today)
        Return id
    End Function

    <Fact>
    Public Sub LoadComputesHasChangeFoodRuleAndLinksModels()
        Dim withRule = NewProfile(), withoutRule = NewProfile()
        Dim linkId = NewLink(withRule)
        db.Execute("INSERT INTO ChangeFoodRule (ID, Name, PPro_ID, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) VALUES (@p0, 'Swap', @p1, @p2, @p3, @p2, @p3)",
                   Guid.NewGuid(), withRule, staff, Date.Today)

        Dim ds = CType(New ParticipantProfilesDataset().GetParticipantProfilesDataset(), ParticipantProfilesDataset)

        ' The profile with one ChangeFoodRule row reads 1, and the one with none reads 0.
        Assert.Equal(1, ds.ParticipantProfile.FindByID(withRule).HasChangeFoodRule)
        Assert.Equal(0, ds.ParticipantProfile.FindByID(withoutRule).HasChangeFoodRule)
        Assert.Equal(withRule, ds.ModRXPartProfile.FindByID(linkId).ParticipantProfileRow.ID)
    End Sub

    <Fact>
    Public Sub SaveWritesNewChangedAndDeletedProfilesAndLinks()
        Dim changed = NewProfile(), deleted = NewProfile()
        Dim deletedLink = NewLink(deleted)
        Dim ds As New ParticipantProfilesDataset()
        ds.FillParticipantProfilesDataset()

        ds.ParticipantProfile.FindByID(changed).Status = "I"
        ' The link is deleted along with its profile, so no saved link still points at the removed
        ' profile.
        ds.ModRXPartProfile.FindByID(deletedLink).Delete()
        ds.ParticipantProfile.FindByID(deleted).Delete()
        Dim added = ds.ParticipantProfile.AddParticipantProfileRow(Guid.NewGuid(), "PREG", False, True, 0, 0, "A", staff, Date.Today, staff, Date.Today, False, Nothing, False, 0)
        ' Passing the new profile row, not an ID, sets the link's PPro_ID from that row. The
        ' database check below confirms it.
        Dim addedLink = ds.ModRXPartProfile.AddModRXPartProfileRow(Guid.NewGuid(), Guid.NewGuid(), added, True, staff, Date.Today)
        ds.SaveParticipantProfilesDataset()

        Assert.Equal("I", CStr(db.Scalar("SELECT Status FROM ParticipantProfile WHERE ID = @p0", changed)))
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM ParticipantProfile WHERE ID = @p0", deleted)))
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM ModRXPartProfile WHERE ID = @p0", deletedLink)))
        Assert.Equal("PREG", CStr(db.Scalar("SELECT ParticipantTypeCd FROM ParticipantProfile WHERE ID = @p0", added.ID)))
        Assert.Equal(added.ID, CType(db.Scalar("SELECT PPro_ID FROM ModRXPartProfile WHERE ID = @p0", addedLink.ID), Guid))
    End Sub

End Class
