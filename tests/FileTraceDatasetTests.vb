''' <summary>
''' Checks the file trace dataset and its table adapter against the FileTrace table: a row that is
''' added and then changed is written by two saves, the adapter's own Insert, Update and Delete each
''' touch one row, and a second insert of the same ID fails. Reads go back to the database through
''' the fixture's Scalar. Insert is the shared helper that writes a minimal UPC row with the
''' optional columns left Nothing.
''' </summary>
<Collection("SqlServer")>
Public Class FileTraceDatasetTests
    Implements IClassFixture(Of SqlServerFixture)

    Private ReadOnly db As SqlServerFixture
    Private ReadOnly staff As Guid = Guid.NewGuid()
    Private ReadOnly sent As New DateTimeOffset(2025, 3, 4, 5, 6, 7, TimeSpan.FromHours(-4))

    Public Sub New(db As SqlServerFixture)
        Me.db = db
    End Sub

    ''' <summary>
    ''' Returns the adapter's count of affected rows; CalcLateDtTime is two hours after SentDtTime,
    ''' and the audit times use Date.Now.
    ''' </summary>
    Private Function Insert(id As Guid, fileName As String) As Integer
        Return New FileTraceDatasetTableAdapters.FileTraceTableAdapter().Insert(id, "UPC", fileName, sent, sent.AddHours(2), Nothing, Nothing, Nothing, Nothing, Nothing, staff, Date.Now, staff, Date.Now)
    End Function

    <Fact>
    Public Sub SaveFileTraceDatasetWritesNewAndChangedRows()
        Dim ds As New FileTraceDataset()
        ds.GetEmptyFileTrace()
        Dim row = ds.FileTrace.NewFileTraceRow()
        row.ID = Guid.NewGuid()
        row.BatchCd = "UPC"
        row.FileNm = "upc.txt"
        row.SentDtTime = sent
        row.CalcLateDtTime = sent.AddHours(2)
        row.InsertStfpID = staff
        row.InsertDt = Date.Now
        row.ModifyStfpID = staff
        row.ModifyDt = Date.Now
        ds.FileTrace.AddFileTraceRow(row)
        ds.SaveFileTraceDataset()
        ' DateTimeOffset equality compares the UTC instant, so the -4 hour value still matches if
        ' it comes back with another offset.
        Assert.Equal(sent, CType(db.Scalar("SELECT SentDtTime FROM FileTrace WHERE ID = @p0", row.ID), DateTimeOffset))

        row.ProcessRtnCd = "OK"
        ' The same row is changed after its first save, so this save goes through the update path
        ' rather than inserting a second time.
        ds.SaveFileTraceDataset()
        Assert.Equal("OK", CStr(db.Scalar("SELECT ProcessRtnCd FROM FileTrace WHERE ID = @p0", row.ID)))
    End Sub

    <Fact>
    Public Sub FileTraceTableAdapterInsertsUpdatesAndDeletes()
        Dim adapter As New FileTraceDatasetTableAdapters.FileTraceTableAdapter()
        Dim id = Guid.NewGuid()
        Assert.Equal(1, Insert(id, "plu.txt"))

        ' The ID is the last argument; the seventh argument, Rejected, lands in ProcessRtnDesc, as
        ' the next check reads back.
        Assert.Equal(1, adapter.Update("PLU", "plu2.txt", sent, sent, sent, "ERR", "Rejected", Nothing, Nothing, staff, Date.Now, staff, Date.Now, id))
        Assert.Equal("Rejected", CStr(db.Scalar("SELECT ProcessRtnDesc FROM FileTrace WHERE ID = @p0", id)))

        Assert.Equal(1, adapter.Delete(id))
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM FileTrace WHERE ID = @p0", id)))
    End Sub

    <Fact>
    Public Sub InsertOfADuplicateIdReachesTheCallerAsSqlException()
        Dim id = Guid.NewGuid()
        Insert(id, "first.txt")
        ' The duplicate key error reaches the caller as the SqlException itself, not wrapped in
        ' another exception.
        Assert.Throws(Of SqlException)(Function() Insert(id, "second.txt"))
    End Sub

End Class
