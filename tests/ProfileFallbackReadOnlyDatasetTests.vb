''' <summary>
''' Inserts one ProfileFallback row and checks that the read-only fill returns it as the single row,
''' with the ID and the four small numeric columns as Byte, in column order.
''' </summary>
<Collection("SqlServer")>
Public Class ProfileFallbackReadOnlyDatasetTests
    Implements IClassFixture(Of SqlServerFixture)

    Private ReadOnly db As SqlServerFixture

    Public Sub New(db As SqlServerFixture)
        Me.db = db
    End Sub

    <Fact>
    Public Sub FallbacksAreFilled()
        Dim id = Guid.NewGuid()
        db.Execute("INSERT INTO ProfileFallback (ID, MinAge, MaxAge, [Order], Fallback) VALUES (@p0, 6, 11, 2, 1)", id)

        Dim ds As New ProfileFallbackReadOnlyDataset()
        ds.FillProfileFallbacksReadOnly()

        Dim row = ds.ProfileFallbackReadOnly.Single()
        Assert.Equal(New Object() {id, CByte(6), CByte(11), CByte(2), CByte(1)}, row.ItemArray)
    End Sub

End Class
