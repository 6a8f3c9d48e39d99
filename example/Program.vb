' Uses the library against the SQL Server stand-in (see README): puts in a little data of its
' own, records a sent file through FileTraceDataset, and reads back what the library finds.
Module Program

    Private Const ConnectionString As String = "Data Source=localhost;Initial Catalog=WIC;User ID=wic;Password=wic;Encrypt=False"

    Private Function Execute(sql As String, ParamArray values() As Object) As Object
        Using connection As New SqlConnection(ConnectionString), command As New SqlCommand(sql, connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    Sub Main()
        ' One id ties the Code row to its CodeType row through CT_ID, so both inserts must use the
        ' same value.
        Dim codeType = Guid.NewGuid()
        Execute("INSERT INTO CodeType (ID, ShortDc) VALUES (@p0, 'USDA UOM')", codeType)
        Execute("INSERT INTO Code (ID, CT_ID, AssignedCd, LongDC) VALUES (@p0, @p1, 'OZ', 'Ounces')", Guid.NewGuid(), codeType)
        Execute("INSERT INTO SystemParameter (ID, Name, CharacterValue) VALUES (@p0, 'System.StateAbbrev', 'MI')", Guid.NewGuid())
        Execute("INSERT INTO SystemParameter (ID, Name, IntegerValue) VALUES (@p0, 'Batch.EBT.UPCPLUFile.LateMinutes', 30)", Guid.NewGuid())
        Execute("INSERT INTO SystemParameter (ID, Name, CharacterValue) VALUES (@p0, 'EBT.EBTDeliveryMethod', 'Smart Card')", Guid.NewGuid())

        Dim trace As New FileTraceDataset()
        trace.GetEmptyFileTrace()
        Dim staff = Guid.NewGuid()
        trace.FileTrace.AddFileTraceRow(Guid.NewGuid(), "UPC", "upcplu.txt", DateTimeOffset.Now, DateTimeOffset.Now.AddMinutes(30),
                                        DateTimeOffset.Now, "OK", "Accepted", DateTimeOffset.Now, DateTimeOffset.Now, staff, Date.Now, staff, Date.Now)
        trace.SaveFileTraceDataset()
        Console.WriteLine("File recorded: " & CStr(Execute("SELECT FileNm FROM FileTrace")))

        Dim utility As New FoodManagementDataUtility()
        Dim state = "", location = "", useSftp = "", server = "", user = "", password = "", sftpLocation = "", delivery = ""
        Dim lateMinutes As Integer
        utility.GetEBTHostSystemParamaters(state, location, useSftp, server, user, password, sftpLocation, lateMinutes, delivery)
        Console.WriteLine("EBT host: state " & state & ", late after " & lateMinutes & " minutes, delivery " & delivery)
        Console.WriteLine("Smart EBT state: " & utility.IsSmartEBTState())

        ' Preset so that the output reads (none) if the call leaves the value as it is.
        Dim description = "(none)"
        utility.GetUOMDescription("OZ", description)
        Console.WriteLine("Unit of measure OZ: " & description)
    End Sub

End Module
