' Reads, inserts, updates and deletes rows of the UPCRebateRate table in SQL Server and moves them
' in and out of the UPCRebateRate table of ManufacturerDataset. A single lazily created
' SqlConnection, built from an application setting, is shared by one select command and by the
' adapter's insert, update and delete commands. The adapter and the select command are built on
' first use and reused afterwards. Callers either fill a typed table and push its changes back in
' one batch with the Update overloads, or use Insert, Update and Delete to run one statement with
' explicit column values.
Namespace ManufacturerDatasetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class UPCRebateRateTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first access through Adapter, never in the constructor. WithEvents lets a
        ''' partial class handle the adapter's row-update events.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' The one connection used by every command in this class. It is null until Connection is
        ''' first read or assigned.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds the select queries. Only slot 0 exists, and it is the query used by
        ''' GetUPCRebateRates.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' When true, GetUPCRebateRates empties the target table before loading, so the table holds
        ''' only the rows just read.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Defaults to clearing, so calling GetUPCRebateRates twice leaves one copy of the rows
            ' instead of adding them again.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Builds the adapter and its insert, update and delete commands the first time any
                ' code needs them.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Reading the connection before any assignment creates it from the configured
                ' connection string.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Adapter and CommandCollection are touched. If either
                ' is built lazily below, its init code reads Connection and so receives this new
                ' value rather than creating a second connection from settings.
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Repoints each select command as well, so reads and writes keep running against
                ' the same connection after a swap.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' The select command is created only when a fill first needs it.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' Sets up how result columns map onto the typed table and builds parameterized DELETE,
            ' INSERT and UPDATE statements. Each parameter is bound to a source column, so
            ' DataAdapter.Update can fill it from each changed row. The parameter order here is
            ' the order the explicit Insert and Update methods index by position.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name a DataAdapter gives the first result set of a query. This
            ' mapping sends that result set into the UPCRebateRate DataTable, with each column
            ' keeping the same name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "UPCRebateRate"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("DP_ID", "DP_ID")
            tableMapping.ColumnMappings.Add("RebateRt", "RebateRt")
            tableMapping.ColumnMappings.Add("InsertStfpID", "InsertStfpID")
            tableMapping.ColumnMappings.Add("InsertDt", "InsertDt")
            tableMapping.ColumnMappings.Add("ModifyStfpID", "ModifyStfpID")
            tableMapping.ColumnMappings.Add("ModifyDt", "ModifyDt")
            tableMapping.ColumnMappings.Add("EffectiveDt", "EffectiveDt")
            tableMapping.ColumnMappings.Add("EndDt", "EndDt")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Deletes by key alone. No other column is compared, so a row changed in the database
            ' since it was read is still deleted.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [UPCRebateRate] WHERE (([ID] = @Original_ID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Uses the row's Original version, so a row whose ID was edited in memory is still
            ' matched by the ID it was loaded with.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The caller supplies every column, including ID. Nothing generated by the server is
            ' read back into the row after the insert.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [UPCRebateRate] ([ID], [DP_ID], [RebateRt], [InsertStfpID], [InsertDt]"& _ 
                ", [ModifyStfpID], [ModifyDt], [EffectiveDt], [EndDt]) VALUES (@ID, @DP_ID, @Reba"& _ 
                "teRt, @InsertStfpID, @InsertDt, @ModifyStfpID, @ModifyDt, @EffectiveDt, @EndDt)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DP_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DP_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Precision 9 and scale 5 allow at most 4 digits before the decimal point and 5 after,
            ' for example 1234.56789.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RebateRt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 5, "RebateRt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' InsertDt and ModifyDt are sent as DateTime. EffectiveDt and EndDt are sent as
            ' DateTimeOffset, so those two keep the UTC offset the caller gave.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EffectiveDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The SET list includes ID itself, so an update can change the key. The WHERE clause
            ' still finds the row by its original ID.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [UPCRebateRate] SET [ID] = @ID, [DP_ID] = @DP_ID, [RebateRt] = @RebateRt, ["& _ 
                "InsertStfpID] = @InsertStfpID, [InsertDt] = @InsertDt, [ModifyStfpID] = @ModifyS"& _ 
                "tfpID, [ModifyDt] = @ModifyDt, [EffectiveDt] = @EffectiveDt, [EndDt] = @EndDt WH"& _ 
                "ERE (([ID] = @Original_ID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' These parameters read each row's Current values, while the final @Original_ID reads
            ' the Original value of ID. With that split, a row whose ID went from A to B is
            ' written as B where ID = A.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DP_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DP_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RebateRt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 5, "RebateRt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EffectiveDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' Every command in the class shares this connection. It is created closed and is
            ' opened only by the explicit command methods or by the adapter during Fill and
            ' Update.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string comes from the project's settings, so changing that setting
            ' points every command here at another database.
            Me._connection.ConnectionString = Global.TALMEBEX.Services.FoodManagement.Datasets.My.MySettings.Default.WICConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An array with one element, which is index 0.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' The carriage-return and line-feed pairs only break the SQL across lines. Rows come
            ' back newest EffectiveDt first. In SQL Server, rows whose EffectiveDt is NULL sort
            ' last in descending order.
            Me._commandCollection(0).CommandText = "SELECT        ID, DP_ID, RebateRt, InsertStfpID, InsertDt, ModifyStfpID, ModifyD"& _ 
                "t, EffectiveDt, EndDt"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            UPCRebateRate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY"& _ 
                " EffectiveDt DESC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function GetUPCRebateRates(ByVal dataTable As ManufacturerDataset.UPCRebateRateDataTable) As Integer
            ' The select command is assigned again on every call, because the adapter's
            ' SelectCommand is not set anywhere else in this class.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill set to false, the rows read are added to whatever the table
            ' already holds.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill opens the connection if it is closed and closes it again afterward. It returns
            ' the number of rows loaded, so an empty table in the database gives 0.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ManufacturerDataset.UPCRebateRateDataTable) As Integer
            ' Sends each pending change in the table to the database. Added rows run the INSERT,
            ' Modified rows run the UPDATE and Deleted rows run the DELETE. The result is the
            ' total number of rows affected, and 0 means nothing was pending.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ManufacturerDataset) As Integer
            ' Applies the pending changes of the UPCRebateRate table inside the given dataset.
            ' Other tables in the dataset are ignored.
            Return Me.Adapter.Update(dataSet, "UPCRebateRate")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in an array, so it goes through the same row-state dispatch as
            ' the array overload.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Only the given rows are sent. Other pending changes in the same table stay pending.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ID As System.Guid) As Integer
            ' Parameter 0 is @Original_ID, the only parameter of the DELETE command. The return
            ' value is 1 when a row with that ID existed and 0 when none did.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,System.Guid)
            ' The state is saved before opening, so the Finally block can put the connection back
            ' as the caller left it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' Open is a flag in ConnectionState, so this tests for the flag rather than for
            ' equality. The connection is opened only when that flag is clear.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' A connection that was already open on entry stays open. That lets a caller run
                ' several of these methods on one connection they opened and manage themselves.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ID As System.Guid, ByVal DP_ID As System.Guid, ByVal RebateRt As Global.System.Nullable(Of Decimal), ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date, ByVal EffectiveDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal EndDt As Global.System.Nullable(Of Global.System.DateTimeOffset)) As Integer
            ' Positions 0 to 8 follow the INSERT parameter order set in InitAdapter: ID, DP_ID,
            ' RebateRt, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, EffectiveDt, EndDt.
            ' Reordering those parameters there would silently send values to the wrong columns.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(DP_ID,System.Guid)
            ' A nullable argument with no value is sent as DBNull, which stores SQL NULL. Passing
            ' Nothing for RebateRt therefore writes NULL to that column.
            If (RebateRt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(RebateRt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(InsertDt,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(ModifyDt,Date)
            If (EffectiveDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(EffectiveDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (EndDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(EndDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            ' Uses the same open-if-closed and restore-on-exit pattern as Delete. The return value
            ' is the number of rows inserted, which is 1 on success, and a failure such as a
            ' duplicate ID surfaces as an exception.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ID As System.Guid, ByVal DP_ID As System.Guid, ByVal RebateRt As Global.System.Nullable(Of Decimal), ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date, ByVal EffectiveDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal EndDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal Original_ID As System.Guid) As Integer
            ' Indices 0 to 8 fill the SET list in the order set in InitAdapter. Index 9, set
            ' below, is @Original_ID, which picks the row to change.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DP_ID,System.Guid)
            ' A nullable argument with no value writes NULL to its column.
            If (RebateRt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(RebateRt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(InsertStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(InsertDt,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ModifyDt,Date)
            If (EffectiveDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(EffectiveDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (EndDt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(EndDt.Value,Global.System.DateTimeOffset)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            ' This is the key the WHERE clause matches. If it differs from ID, the row's key is
            ' changed to ID.
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_ID,System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' The return value is the number of rows changed, so 0 means no row had
                ' Original_ID.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal DP_ID As System.Guid, ByVal RebateRt As Global.System.Nullable(Of Decimal), ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date, ByVal EffectiveDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal EndDt As Global.System.Nullable(Of Global.System.DateTimeOffset), ByVal Original_ID As System.Guid) As Integer
            ' Passes Original_ID as both the new and the matched ID, so this overload updates
            ' every other column and leaves the key unchanged.
            Return Me.Update(Original_ID, DP_ID, RebateRt, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, EffectiveDt, EndDt, Original_ID)
        End Function
    End Class
    
End Namespace
