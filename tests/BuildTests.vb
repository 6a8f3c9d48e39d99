Public Class BuildTests

    <Fact>
    Public Sub UtilityIsCreated()
        Assert.NotNull(New FoodManagementDataUtility())
    End Sub

End Class
