' Reads lookup and configuration values from the database named by
' My.Settings.WICConnectionString, and runs one stored procedure that requests sending of the DP
' and DPPG data. Each method opens its own connection, runs one command, and hands back its result
' through a return value or ByRef parameters. No state is kept between calls, so the methods can
' be called in any order. Any exception is rethrown with its original stack trace after the
' connection is released.
Imports TALMEBEX.Services.FoodManagement
Imports System.Linq
Imports System.Data.SqlClient
Imports System.Data
Public Class FoodManagementDataUtility

   ''' <summary>
   ''' This Subroutine requests sending of the DP and DPPG data
   ''' </summary>
   ''' <remarks></remarks>
    Public Sub RequestToSendDPandDPPG(ByVal includePricing As Boolean)
        ' Declared outside the Try so that the Finally block can still reach the connection when
        ' opening or executing fails.
        Dim conn As New SqlConnection
        Dim comm As SqlCommand
        Try

            conn.ConnectionString = My.Settings.WICConnectionString

            comm = conn.CreateCommand
            comm.CommandType = System.Data.CommandType.StoredProcedure
            comm.CommandText = "dbo.usp_RequestToSendDPandDPPG"

            ' The Bit parameter is created first and its value is set on the next line, so the
            ' Boolean is sent as 1 or 0.
            comm.Parameters.Add(New SqlParameter("@includePricing", SqlDbType.Bit, 1))
            comm.Parameters("@includePricing").Value = includePricing

            conn.Open()

            comm.ExecuteNonQuery()
        Catch ex As Exception
            ' A bare Throw rethrows the same exception with its stack intact, so callers see the
            ' original database error.
            Throw ' Error calling usp_RequestToSendDPandDPPG stored procedure
        Finally
            ' Runs on both success and failure, and closes the connection only if Open moved it
            ' out of the Closed state.
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' UOMDescription is written only when a row matches. With no match the caller's value is left
    ''' unchanged, and with several matches the last row read wins.
    ''' </summary>
    Public Sub GetUOMDescription(ByVal UOMCd As String, ByRef UOMDescription As String)
        Try

            Using conn As New SqlConnection(My.Settings.WICConnectionString)
                Dim comm As SqlCommand = conn.CreateCommand()

                comm.CommandType = System.Data.CommandType.Text
                comm.CommandText = "Select c.LongDC from CodeType ct join Code c on ct.id = c.ct_id Where ct.ShortDc = 'USDA UOM' and c.AssignedCd = @UOMCd"
                ' A Nothing code is replaced by String.Empty, so the parameter always carries a
                ' value.
                comm.Parameters.AddWithValue("@UOMCd", If(UOMCd, String.Empty))

                comm.Connection.Open()
                ' CloseConnection closes the connection when the reader closes, and End Using
                ' disposes the connection in any case.
                Dim reader As SqlDataReader = comm.ExecuteReader(CommandBehavior.CloseConnection)

                While (reader.Read)
                    UOMDescription = reader.Item("LongDc").ToString
                End While

            End Using


        Catch ex As Exception
            Throw ' Error getting UOM Description
        End Try

    End Sub

    ''' <summary>
    ''' Returns True only when the stored text equals "Smart Card". A missing row leaves the empty
    ''' string, which gives False.
    ''' </summary>
    Public Function IsSmartEBTState() As Boolean
        Dim EBTDeliveryMethod As String = String.Empty

        Try

            Using conn As New SqlConnection(My.Settings.WICConnectionString)
                Dim comm As SqlCommand = conn.CreateCommand()

                comm.CommandType = System.Data.CommandType.Text
                comm.CommandText = "select CharacterValue from SystemParameter where Name = 'EBT.EBTDeliveryMethod'"

                comm.Connection.Open()
                Dim reader As SqlDataReader = comm.ExecuteReader(CommandBehavior.CloseConnection)

                While (reader.Read)
                    ' A NULL CharacterValue becomes an empty string through ToString, so it also
                    ' leads to False.
                    EBTDeliveryMethod = reader.Item("CharacterValue").ToString
                End While

            End Using


        Catch ex As Exception
            Throw ' Error getting EBT Delivery Method
        End Try

        Return EBTDeliveryMethod = "Smart Card"

    End Function

    ''' <summary>
    ''' Fills nine outputs from SystemParameter in one round trip. If the reader yields no row, the
    ''' callers' values are left unchanged.
    ''' </summary>
    Public Sub GetEBTHostSystemParamaters(ByRef stateAbbreviation As String, ByRef fileLocation As String, _
                                         ByRef useSFTPSite As String, ByRef sftpServerName As String, _
                                         ByRef sftpUserId As String, ByRef sftpPassword As String, _
                                         ByRef sftpLocation As String, ByRef lateMinutes As Integer, _
                                         ByRef ebtDelivery As String)

        Try

            Using conn As New SqlConnection(My.Settings.WICConnectionString)
                Dim comm As SqlCommand = conn.CreateCommand()

                comm.CommandType = System.Data.CommandType.Text
                ' Each scalar subquery forms one column, so the outer select returns exactly one
                ' row. A missing parameter name yields NULL in its column, and ToString turns that
                ' NULL into an empty string for the character outputs.
                comm.CommandText = "Select (select CharacterValue from SystemParameter where Name = 'System.StateAbbrev') AS StateAbbreviation, " + _
                                                        "(select CharacterValue from SystemParameter where Name = 'Batch.EBT.UPCPLUFile.Output.Path') AS EBTHostUPCFileLoc, " + _
                                                        "(select CharacterValue from SystemParameter where Name = 'Batch.EBT.UseEBTHostFTPSite') AS UseEBTHOSTFTPSite," + _
                                                        "(select CharacterValue from SystemParameter where Name = 'Batch.EBT.EBTHost.FTPServerName') AS EBTSFTPServerName, " + _
                                                        "(select CharacterValue from SystemParameter where Name = 'Batch.EBT.EBTHost.FTPUserID') AS EBTSFTPUserID, " + _
                                                        "(select CharacterValue from SystemParameter where Name = 'Batch.EBT.EBTHost.FTPPassword') AS EBTSFTPPassword, " + _
                                                        "(select CharacterValue from SystemParameter where Name = 'Batch.EBT.UPCPLUFile.FTP.Location') AS EBTSFTPLocation, " + _
                                                        "(select IntegerValue from SystemParameter where Name = 'Batch.EBT.UPCPLUFile.LateMinutes') AS UPCPLUFileLateMinutes, " + _
                                                        "(select CharacterValue from SystemParameter where Name = 'EBT.EBTDeliveryMethod') AS EBTDeliveryMethod "

                comm.Connection.Open()
                Dim reader As SqlDataReader = comm.ExecuteReader(CommandBehavior.CloseConnection)

                While (reader.Read)
                    stateAbbreviation = reader.Item("StateAbbreviation").ToString
                    fileLocation = reader.Item("EBTHostUPCFileLoc").ToString
                    useSFTPSite = reader.Item("UseEBTHOSTFTPSite").ToString
                    sftpServerName = reader.Item("EBTSFTPServerName").ToString
                    sftpUserId = reader.Item("EBTSFTPUserID").ToString
                    sftpPassword = reader.Item("EBTSFTPPassword").ToString
                    sftpLocation = reader.Item("EBTSFTPLocation").ToString
                    ebtDelivery = reader.Item("EBTDeliveryMethod").ToString

                    ' Store the number of minutes a transfer must be late to generate a warning
                    If TypeOf reader.Item("UPCPLUFileLateMinutes") Is Integer Then
                        lateMinutes = CType(reader.Item("UPCPLUFileLateMinutes"), Integer)
                    Else
                        lateMinutes = 0
                    End If
                End While

            End Using


        Catch ex As Exception
            Throw ' Error getting EBT FileLocation From SystemParamater
        End Try

    End Sub

    ''' <summary>
    ''' Returns the public description for the code, or Nothing when no row matches or the stored
    ''' description is NULL.
    ''' </summary>
    Public Function GetErrorMessage(ByVal errorCode As Integer) As String
        Dim errorMessage As String = Nothing

        Try

            Using conn As New SqlConnection(My.Settings.WICConnectionString)
                Dim comm As SqlCommand = conn.CreateCommand()

                comm.CommandType = System.Data.CommandType.Text
                ' The integer is written into the SQL text as digits, so errorCode 42 produces
                ' "... where PublicErrorCd = 42".
                comm.CommandText = "select PublicErrorDC from Error where PublicErrorCd = " + errorCode.ToString

                comm.Connection.Open()
                ' ExecuteScalar reads the first column of the first row. It gives Nothing when
                ' there are no rows and DBNull when the value is NULL, and the check below handles
                ' both cases.
                Dim strMsg As Object = comm.ExecuteScalar

                If strMsg IsNot Nothing AndAlso strMsg IsNot DBNull.Value Then
                    errorMessage = strMsg.ToString
                End If

            End Using


        Catch ex As Exception
            Throw ' Error getting Error Message
        End Try

        Return errorMessage

    End Function

End Class
