Option Strict Off
Option Explicit On

Namespace FoodDatasetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ProdContainerTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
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
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ProdContainer"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Prod_ID", "Prod_ID")
            tableMapping.ColumnMappings.Add("UnitsPerContainerNr", "UnitsPerContainerNr")
            tableMapping.ColumnMappings.Add("ContainerSizeCd", "ContainerSizeCd")
            tableMapping.ColumnMappings.Add("FIDc", "FIDc")
            tableMapping.ColumnMappings.Add("PreparedSizeNr", "PreparedSizeNr")
            tableMapping.ColumnMappings.Add("OPCon_ID", "OPCon_ID")
            tableMapping.ColumnMappings.Add("OPCon_OptEquivalentRt", "OPCon_OptEquivalentRt")
            tableMapping.ColumnMappings.Add("MaxOverridePriceAmt", "MaxOverridePriceAmt")
            tableMapping.ColumnMappings.Add("InsertStfpID", "InsertStfpID")
            tableMapping.ColumnMappings.Add("InsertDt", "InsertDt")
            tableMapping.ColumnMappings.Add("ModifyStfpID", "ModifyStfpID")
            tableMapping.ColumnMappings.Add("ModifyDt", "ModifyDt")
            tableMapping.ColumnMappings.Add("DirectShipCandidateIn", "DirectShipCandidateIn")
            tableMapping.ColumnMappings.Add("PriceResendIn", "PriceResendIn")
            tableMapping.ColumnMappings.Add("CombineAverageIn", "CombineAverageIn")
            tableMapping.ColumnMappings.Add("ProrateToZeroIn", "ProrateToZeroIn")
            tableMapping.ColumnMappings.Add("Prorate2Pct", "Prorate2Pct")
            tableMapping.ColumnMappings.Add("Prorate1Pct", "Prorate1Pct")
            tableMapping.ColumnMappings.Add("EffectiveDt", "EffectiveDt")
            tableMapping.ColumnMappings.Add("EndDt", "EndDt")
            tableMapping.ColumnMappings.Add("MinOverridePriceAmt", "MinOverridePriceAmt")
            tableMapping.ColumnMappings.Add("AllowWithInfantIn", "AllowWithInfantIn")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ProdContainer] WHERE (([ID] = @Original_ID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ProdContainer] ([ID], [Prod_ID], [UnitsPerContainerNr], [ContainerS"& _ 
                "izeCd], [FIDc], [PreparedSizeNr], [OPCon_ID], [OPCon_OptEquivalentRt], [MaxOver"& _ 
                "ridePriceAmt], [ModifyDt], [ModifyStfpID], [InsertDt], [InsertStfpID], [MinOver"& _ 
                "ridePriceAmt], [DirectShipCandidateIn], [PriceResendIn], [CombineAverageIn], [P"& _ 
                "rorateToZeroIn], [Prorate2Pct], [Prorate1Pct], [EffectiveDt], [EndDt], [AllowWi"& _ 
                "thInfantIn]) VALUES (@ID, @Prod_ID, @UnitsPerContainerNr, @ContainerSizeCd, @FID"& _ 
                "c, @PreparedSizeNr, @OPCon_ID, @OPCon_OptEquivalentRt, @MaxOverridePriceAmt, @Mo"& _ 
                "difyDt, @ModifyStfpID, @InsertDt, @InsertStfpID, @MinOverridePriceAmt, @DirectSh"& _ 
                "ipCandidateIn, @PriceResendIn, @CombineAverageIn, @ProrateToZeroIn, @Prorate2Pct"& _ 
                ", @Prorate1Pct, @EffectiveDt, @EndDt, @AllowWithInfantIn)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Prod_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prod_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsPerContainerNr", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 5, "UnitsPerContainerNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContainerSizeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContainerSizeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FIDc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FIDc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreparedSizeNr", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 5, "PreparedSizeNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OPCon_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OPCon_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OPCon_OptEquivalentRt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 5, "OPCon_OptEquivalentRt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaxOverridePriceAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 5, "MaxOverridePriceAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinOverridePriceAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 5, "MinOverridePriceAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectShipCandidateIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectShipCandidateIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceResendIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceResendIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CombineAverageIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CombineAverageIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProrateToZeroIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProrateToZeroIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Prorate2Pct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 3, "Prorate2Pct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Prorate1Pct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 3, "Prorate1Pct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EffectiveDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllowWithInfantIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowWithInfantIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ProdContainer] SET [ID] = @ID, [Prod_ID] = @Prod_ID, [UnitsPerContainerN"& _ 
                "r] = @UnitsPerContainerNr, [ContainerSizeCd] = @ContainerSizeCd, [FIDc] = @FIDc,"& _ 
                " [PreparedSizeNr] = @PreparedSizeNr, [OPCon_ID] = @OPCon_ID, [OPCon_OptEquivalen"& _ 
                "tRt] = @OPCon_OptEquivalentRt, [MaxOverridePriceAmt] = @MaxOverridePriceAmt, [Mo"& _ 
                "difyDt] = @ModifyDt, [ModifyStfpID] = @ModifyStfpID, [InsertDt] = @InsertDt, [In"& _ 
                "sertStfpID] = @InsertStfpID, [MinOverridePriceAmt] = @MinOverridePriceAmt, [Dire"& _ 
                "ctShipCandidateIn] = @DirectShipCandidateIn, [PriceResendIn] = @PriceResendIn, ["& _ 
                "CombineAverageIn] = @CombineAverageIn, [ProrateToZeroIn] = @ProrateToZeroIn, [Pr"& _ 
                "orate2Pct] = @Prorate2Pct, [Prorate1Pct] = @Prorate1Pct, [EffectiveDt] = @Effect"& _ 
                "iveDt, [EndDt] = @EndDt, [AllowWithInfantIn] = @AllowWithInfantIn WHERE (([ID] ="& _ 
                " @Original_ID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Prod_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prod_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsPerContainerNr", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 5, "UnitsPerContainerNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContainerSizeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContainerSizeCd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FIDc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FIDc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreparedSizeNr", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 5, "PreparedSizeNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OPCon_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OPCon_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OPCon_OptEquivalentRt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 5, "OPCon_OptEquivalentRt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaxOverridePriceAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 5, "MaxOverridePriceAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifyStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifyStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertStfpID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinOverridePriceAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 5, "MinOverridePriceAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectShipCandidateIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectShipCandidateIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceResendIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriceResendIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CombineAverageIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CombineAverageIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProrateToZeroIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProrateToZeroIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Prorate2Pct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 3, "Prorate2Pct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Prorate1Pct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 3, "Prorate1Pct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EffectiveDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndDt", Global.System.Data.SqlDbType.DateTimeOffset, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllowWithInfantIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowWithInfantIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.[Default].WICConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ID, Prod_ID, UnitsPerContainerNr, ContainerSizeCd, FIDc, PreparedS"& _ 
                "izeNr, OPCon_ID, OPCon_OptEquivalentRt, MaxOverridePriceAmt, ModifyDt, ModifyStf"& _ 
                "pID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         InsertDt, InsertS"& _ 
                "tfpID, MinOverridePriceAmt, DirectShipCandidateIn, PriceResendIn, CombineAverage"& _ 
                "In, ProrateToZeroIn, Prorate2Pct, Prorate1Pct, EffectiveDt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "& _ 
                "    EndDt, AllowWithInfantIn" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            ProdContainer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY FI"& _ 
                "Dc"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function GetContainers(ByVal dataTable As FoodDataset.ProdContainerDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As FoodDataset.ProdContainerDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As FoodDataset) As Integer
            Return Me.Adapter.Update(dataSet, "ProdContainer")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ID As System.Guid, ByVal Prod_ID As System.Guid, ByVal UnitsPerContainerNr As Decimal, ByVal ContainerSizeCd As String, ByVal FIDc As String, ByVal PreparedSizeNr As Global.System.Nullable(Of Decimal), ByVal OPCon_ID As Global.System.Nullable(Of System.Guid), ByVal OPCon_OptEquivalentRt As Global.System.Nullable(Of Decimal), ByVal MaxOverridePriceAmt As Global.System.Nullable(Of Decimal), ByVal ModifyDt As Date, ByVal ModifyStfpID As System.Guid, ByVal InsertDt As Date, ByVal InsertStfpID As System.Guid, ByVal MinOverridePriceAmt As Global.System.Nullable(Of Decimal), ByVal DirectShipCandidateIn As Boolean, ByVal PriceResendIn As Boolean, ByVal CombineAverageIn As Boolean, ByVal ProrateToZeroIn As Boolean, ByVal Prorate2Pct As Decimal, ByVal Prorate1Pct As Decimal, ByVal EffectiveDt As Global.System.DateTimeOffset, ByVal EndDt As Global.System.DateTimeOffset, ByVal AllowWithInfantIn As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Prod_ID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(UnitsPerContainerNr,Decimal)
            If (ContainerSizeCd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ContainerSizeCd,String)
            End If
            If (FIDc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FIDc")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(FIDc,String)
            End If
            If (PreparedSizeNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PreparedSizeNr.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (OPCon_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(OPCon_ID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (OPCon_OptEquivalentRt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(OPCon_OptEquivalentRt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MaxOverridePriceAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MaxOverridePriceAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(ModifyDt,Date)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(InsertDt,Date)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(InsertStfpID,System.Guid)
            If (MinOverridePriceAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(MinOverridePriceAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(DirectShipCandidateIn,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(PriceResendIn,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(CombineAverageIn,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(ProrateToZeroIn,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Prorate2Pct,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Prorate1Pct,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(EffectiveDt,Global.System.DateTimeOffset)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(EndDt,Global.System.DateTimeOffset)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(AllowWithInfantIn,Boolean)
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
        Public Overloads Overridable Function Update(ByVal ID As System.Guid, ByVal Prod_ID As System.Guid, ByVal UnitsPerContainerNr As Decimal, ByVal ContainerSizeCd As String, ByVal FIDc As String, ByVal PreparedSizeNr As Global.System.Nullable(Of Decimal), ByVal OPCon_ID As Global.System.Nullable(Of System.Guid), ByVal OPCon_OptEquivalentRt As Global.System.Nullable(Of Decimal), ByVal MaxOverridePriceAmt As Global.System.Nullable(Of Decimal), ByVal ModifyDt As Date, ByVal ModifyStfpID As System.Guid, ByVal InsertDt As Date, ByVal InsertStfpID As System.Guid, ByVal MinOverridePriceAmt As Global.System.Nullable(Of Decimal), ByVal DirectShipCandidateIn As Boolean, ByVal PriceResendIn As Boolean, ByVal CombineAverageIn As Boolean, ByVal ProrateToZeroIn As Boolean, ByVal Prorate2Pct As Decimal, ByVal Prorate1Pct As Decimal, ByVal EffectiveDt As Global.System.DateTimeOffset, ByVal EndDt As Global.System.DateTimeOffset, ByVal AllowWithInfantIn As Boolean, ByVal Original_ID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Prod_ID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(UnitsPerContainerNr,Decimal)
            If (ContainerSizeCd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ContainerSizeCd,String)
            End If
            If (FIDc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FIDc")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(FIDc,String)
            End If
            If (PreparedSizeNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PreparedSizeNr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (OPCon_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(OPCon_ID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (OPCon_OptEquivalentRt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(OPCon_OptEquivalentRt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MaxOverridePriceAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MaxOverridePriceAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ModifyDt,Date)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ModifyStfpID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(InsertDt,Date)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(InsertStfpID,System.Guid)
            If (MinOverridePriceAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(MinOverridePriceAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(DirectShipCandidateIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(PriceResendIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CombineAverageIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ProrateToZeroIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Prorate2Pct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Prorate1Pct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(EffectiveDt,Global.System.DateTimeOffset)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(EndDt,Global.System.DateTimeOffset)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(AllowWithInfantIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_ID,System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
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
        Public Overloads Overridable Function Update(ByVal Prod_ID As System.Guid, ByVal UnitsPerContainerNr As Decimal, ByVal ContainerSizeCd As String, ByVal FIDc As String, ByVal PreparedSizeNr As Global.System.Nullable(Of Decimal), ByVal OPCon_ID As Global.System.Nullable(Of System.Guid), ByVal OPCon_OptEquivalentRt As Global.System.Nullable(Of Decimal), ByVal MaxOverridePriceAmt As Global.System.Nullable(Of Decimal), ByVal ModifyDt As Date, ByVal ModifyStfpID As System.Guid, ByVal InsertDt As Date, ByVal InsertStfpID As System.Guid, ByVal MinOverridePriceAmt As Global.System.Nullable(Of Decimal), ByVal DirectShipCandidateIn As Boolean, ByVal PriceResendIn As Boolean, ByVal CombineAverageIn As Boolean, ByVal ProrateToZeroIn As Boolean, ByVal Prorate2Pct As Decimal, ByVal Prorate1Pct As Decimal, ByVal EffectiveDt As Global.System.DateTimeOffset, ByVal EndDt As Global.System.DateTimeOffset, ByVal AllowWithInfantIn As Boolean, ByVal Original_ID As System.Guid) As Integer
            Return Me.Update(Original_ID, Prod_ID, UnitsPerContainerNr, ContainerSizeCd, FIDc, PreparedSizeNr, OPCon_ID, OPCon_OptEquivalentRt, MaxOverridePriceAmt, ModifyDt, ModifyStfpID, InsertDt, InsertStfpID, MinOverridePriceAmt, DirectShipCandidateIn, PriceResendIn, CombineAverageIn, ProrateToZeroIn, Prorate2Pct, Prorate1Pct, EffectiveDt, EndDt, AllowWithInfantIn, Original_ID)
        End Function
    End Class
    
End Namespace
