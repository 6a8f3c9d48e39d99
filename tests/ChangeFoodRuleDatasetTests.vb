''' <summary>
''' Checks that a rule row and its container row make a round trip through SaveChangeFoodRuleDataset
''' and FillChangeFoodRuleDataset, and that a save is refused when the database row changed after it
''' was read. Each check reads back through a new dataset from Filled, so the assertions see what
''' the database holds rather than the rows still in memory. The class shares one SqlServerFixture
''' across its tests, used for raw SQL writes and reads, and sits in the SqlServer collection.
''' </summary>
<Collection("SqlServer")>
Public Class ChangeFoodRuleDatasetTests
    Implements IClassFixture(Of SqlServerFixture)

    Private ReadOnly db As SqlServerFixture
    Private ReadOnly staff As Guid = Guid.NewGuid()
    Private ReadOnly dt As New Date(2024, 5, 6, 7, 8, 9)

    Public Sub New(db As SqlServerFixture)
        Me.db = db
    End Sub

    Private Shared Function Filled() As ChangeFoodRuleDataset
        Dim ds As New ChangeFoodRuleDataset()
        ds.FillChangeFoodRuleDataset()
        Return ds
    End Function

    <Fact>
    Public Sub RulesAndContainersAreSavedAndFilled()
        Dim ds As New ChangeFoodRuleDataset()
        Dim rule = ds.ChangeFoodRule.AddChangeFoodRuleRow(Guid.NewGuid(), "Rule A", Guid.NewGuid(), staff, dt, staff, dt)
        Dim item = ds.ChangeFoodRuleProdContainer.AddChangeFoodRuleProdContainerRow(Guid.NewGuid(), rule, Guid.NewGuid(), "INCR", 1.5D, staff, dt, staff, dt)
        ds.SaveChangeFoodRuleDataset()
        ' saved.ChangeFoodRuleRow resolves the parent through the dataset relation, which works
        ' because the fill loads both tables.
        Dim saved = Filled().ChangeFoodRuleProdContainer.FindByID(item.ID)
        Assert.Equal("Rule A", saved.ChangeFoodRuleRow.Name)
        Assert.Equal(1.5D, saved.ChangeQt)

        rule.Name = "Rule B"
        item.ChangeQt = 2.25D
        ds.SaveChangeFoodRuleDataset()
        saved = Filled().ChangeFoodRuleProdContainer.FindByID(item.ID)
        Assert.Equal("Rule B", saved.ChangeFoodRuleRow.Name)
        Assert.Equal(2.25D, saved.ChangeQt)

        ' The IDs are read before Delete, because a deleted row's values can no longer be read
        ' from its current version.
        Dim ruleId = rule.ID, itemId = item.ID
        item.Delete()
        rule.Delete()
        ds.SaveChangeFoodRuleDataset()
        Dim after = Filled()
        Assert.Null(after.ChangeFoodRule.FindByID(ruleId))
        Assert.Null(after.ChangeFoodRuleProdContainer.FindByID(itemId))
    End Sub

    <Fact>
    Public Sub RuleChangedUnderneathIsRefused()
        Dim ds As New ChangeFoodRuleDataset()
        Dim rule = ds.ChangeFoodRule.AddChangeFoodRuleRow(Guid.NewGuid(), "Rule A", Guid.NewGuid(), staff, dt, staff, dt)
        ds.SaveChangeFoodRuleDataset()
        ' The stored Name changes after the dataset read the row, so the dataset's original values
        ' no longer match the database.
        db.Execute("UPDATE ChangeFoodRule SET Name = @p1 WHERE ID = @p0", rule.ID, "Theirs")

        rule.Name = "Mine"
        Assert.Throws(Of DBConcurrencyException)(Sub() ds.SaveChangeFoodRuleDataset())
        ' The refused save leaves the other writer's value in place.
        Assert.Equal("Theirs", CStr(db.Scalar("SELECT Name FROM ChangeFoodRule WHERE ID = @p0", rule.ID)))
    End Sub

End Class
