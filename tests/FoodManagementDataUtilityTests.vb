''' <summary>
''' Checks FoodManagementDataUtility against rows written straight into the SystemParameter, Code,
''' CodeType, DetailProduct and Error tables: a reset of the sent flags, a unit description lookup,
''' the smart card test, the read of the EBT host settings and the error text lookup. Each test
''' seeds only the rows it needs and reads the result from the utility's return value, from its
''' ByRef arguments, or back from the database.
''' </summary>
<Collection("SqlServer")>
Public Class FoodManagementDataUtilityTests
    Implements IClassFixture(Of SqlServerFixture)

    Private ReadOnly db As SqlServerFixture
    Private ReadOnly utility As New FoodManagementDataUtility()

    Public Sub New(db As SqlServerFixture)
        Me.db = db
    End Sub

    ''' <summary>
    ''' Writes one SystemParameter row; integerValue defaults to Nothing, so only the character
    ''' value is set unless a number is given.
    ''' </summary>
    Private Sub AddParameter(name As String, characterValue As String, Optional integerValue As Object = Nothing)
        db.Execute("INSERT INTO SystemParameter (ID, Name, CharacterValue, IntegerValue) VALUES (@p0, @p1, @p2, @p3)", Guid.NewGuid(), name, characterValue, integerValue)
    End Sub

    <Fact>
    Public Sub RequestToSendDPandDPPGMarksPricesOnlyWithPricing()
        db.AddDetailProduct("Milk", sent:=True)

        ' With False, only DetailProduct.SentIn is cleared and the prices stay marked as sent;
        ' True clears DetailProductPeerGroup as well.
        utility.RequestToSendDPandDPPG(False)
        Assert.False(CBool(db.Scalar("SELECT SentIn FROM DetailProduct")))
        Assert.True(CBool(db.Scalar("SELECT SentIn FROM DetailProductPeerGroup")))

        utility.RequestToSendDPandDPPG(True)
        Assert.False(CBool(db.Scalar("SELECT SentIn FROM DetailProductPeerGroup")))
    End Sub

    <Fact>
    Public Sub GetUOMDescriptionKeepsTheCallersValueWithoutAMatch()
        Dim codeType = Guid.NewGuid()
        db.Execute("INSERT INTO CodeType (ID, ShortDc) VALUES (@p0, 'USDA UOM')", codeType)
        db.Execute("INSERT INTO Code (ID, CT_ID, AssignedCd, LongDC) VALUES (@p0, @p1, 'OZ', 'Ounces')", Guid.NewGuid(), codeType)

        Dim description = "unchanged"
        ' description is passed ByRef and is overwritten only when a code under the USDA UOM type
        ' matches; LB has no match, so the caller's text stays.
        utility.GetUOMDescription("OZ", description)
        Assert.Equal("Ounces", description)

        description = "unchanged"
        utility.GetUOMDescription("LB", description)
        Assert.Equal("unchanged", description)
    End Sub

    <Fact>
    Public Sub IsSmartEBTStateOnlyForSmartCard()
        ' With no EBT.EBTDeliveryMethod row the answer is False, and Online is also False; only
        ' Smart Card gives True.
        Assert.False(utility.IsSmartEBTState())
        AddParameter("EBT.EBTDeliveryMethod", "Online")
        Assert.False(utility.IsSmartEBTState())
        db.Execute("UPDATE SystemParameter SET CharacterValue = 'Smart Card' WHERE Name = 'EBT.EBTDeliveryMethod'")
        Assert.True(utility.IsSmartEBTState())
    End Sub

    <Fact>
    Public Sub GetEBTHostSystemParamatersReadsAllNine()
        Dim values = {"MI", "/out", "Y", "sftp.host", "user", "secret", "/in"}
        Dim names = {"System.StateAbbrev", "Batch.EBT.UPCPLUFile.Output.Path", "Batch.EBT.UseEBTHostFTPSite", "Batch.EBT.EBTHost.FTPServerName",
                     "Batch.EBT.EBTHost.FTPUserID", "Batch.EBT.EBTHost.FTPPassword", "Batch.EBT.UPCPLUFile.FTP.Location"}
        For i = 0 To names.Length - 1
            AddParameter(names(i), values(i))
        Next
        AddParameter("EBT.EBTDeliveryMethod", "Smart Card")

        ' got(6) holds seven strings, and the delivery method and late minutes make nine outputs
        ' in all; lateMinutes starts at -1 to show the read sets it to 0 when there is no
        ' LateMinutes row.
        Dim got(6) As String, ebtDelivery As String = Nothing, lateMinutes = -1
        utility.GetEBTHostSystemParamaters(got(0), got(1), got(2), got(3), got(4), got(5), got(6), lateMinutes, ebtDelivery)
        Assert.Equal(values, got)
        Assert.Equal("Smart Card", ebtDelivery)
        Assert.Equal(0, lateMinutes)

        ' LateMinutes is stored in IntegerValue with no character value, and the 45 comes back
        ' through the same ByRef argument.
        AddParameter("Batch.EBT.UPCPLUFile.LateMinutes", Nothing, 45)
        utility.GetEBTHostSystemParamaters(got(0), got(1), got(2), got(3), got(4), got(5), got(6), lateMinutes, ebtDelivery)
        Assert.Equal(45, lateMinutes)
    End Sub

    <Fact>
    Public Sub GetErrorMessageGivesNothingWithoutARow()
        db.Execute("INSERT INTO Error (ID, PublicErrorCd, PublicErrorDC) VALUES (@p0, 17, 'Card expired')", Guid.NewGuid())
        Assert.Equal("Card expired", utility.GetErrorMessage(17))
        ' A missing error code gives Nothing rather than an exception.
        Assert.Null(utility.GetErrorMessage(18))
    End Sub

End Class
