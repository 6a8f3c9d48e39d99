Namespace ModelDatsetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ProdContainerModelTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ProdContainerModel"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Prod_ID", "Prod_ID")
            tableMapping.ColumnMappings.Add("UnitsPerContainerNr", "UnitsPerContainerNr")
            tableMapping.ColumnMappings.Add("ContainerSizeCd", "ContainerSizeCd")
            tableMapping.ColumnMappings.Add("FIDc", "FIDc")
            tableMapping.ColumnMappings.Add("PreparedSizeNr", "PreparedSizeNr")
            tableMapping.ColumnMappings.Add("OPCon_ID", "OPCon_ID")
            tableMapping.ColumnMappings.Add("OPCon_OptEquivalentRt", "OPCon_OptEquivalentRt")
            tableMapping.ColumnMappings.Add("MaxOverridePriceAmt", "MaxOverridePriceAmt")
            tableMapping.ColumnMappings.Add("MinOverridePriceAmt", "MinOverridePriceAmt")
            tableMapping.ColumnMappings.Add("FC_ID", "FC_ID")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("SubCategoryNr", "SubCategoryNr")
            tableMapping.ColumnMappings.Add("UOMCd", "UOMCd")
            tableMapping.ColumnMappings.Add("FormulaTypeCd", "FormulaTypeCd")
            tableMapping.ColumnMappings.Add("InfantFoodIn", "InfantFoodIn")
            tableMapping.ColumnMappings.Add("AutoSplitAcrossFIIn", "AutoSplitAcrossFIIn")
            tableMapping.ColumnMappings.Add("CategoryNr", "CategoryNr")
            tableMapping.ColumnMappings.Add("FormulaIn", "FormulaIn")
            tableMapping.ColumnMappings.Add("ExemptInfantFormulaIn", "ExemptInfantFormulaIn")
            tableMapping.ColumnMappings.Add("MedicalFoodIn", "MedicalFoodIn")
            tableMapping.ColumnMappings.Add("DirectShipCandidateIn", "DirectShipCandidateIn")
            tableMapping.ColumnMappings.Add("PriceResendIn", "PriceResendIn")
            tableMapping.ColumnMappings.Add("CashValueVoucherIn", "CashValueVoucherIn")
            tableMapping.ColumnMappings.Add("CombineAverageIn", "CombineAverageIn")
            tableMapping.ColumnMappings.Add("ProrateToZeroIn", "ProrateToZeroIn")
            tableMapping.ColumnMappings.Add("Prorate2Pct", "Prorate2Pct")
            tableMapping.ColumnMappings.Add("Prorate1Pct", "Prorate1Pct")
            tableMapping.ColumnMappings.Add("MinimumIssuanceNr", "MinimumIssuanceNr")
            tableMapping.ColumnMappings.Add("MultiplierIssuanceNr", "MultiplierIssuanceNr")
            tableMapping.ColumnMappings.Add("DecimalBasedIssuanceCd", "DecimalBasedIssuanceCd")
            tableMapping.ColumnMappings.Add("EffectiveDt", "EffectiveDt")
            tableMapping.ColumnMappings.Add("EndDt", "EndDt")
            tableMapping.ColumnMappings.Add("ProdEffDt", "ProdEffDt")
            tableMapping.ColumnMappings.Add("ProdEdDt", "ProdEdDt")
            tableMapping.ColumnMappings.Add("ProdShortName", "ProdShortName")
            tableMapping.ColumnMappings.Add("CatEffDt", "CatEffDt")
            tableMapping.ColumnMappings.Add("CatEndDt", "CatEndDt")
            tableMapping.ColumnMappings.Add("ShortName", "ShortName")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.WICConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ProdContainer.ID, ProdContainer.Prod_ID, ProdContainer.UnitsPerConta"& _ 
                "inerNr, ProdContainer.ContainerSizeCd, ProdContainer.FIDc, ProdContainer.Prepare"& _ 
                "dSizeNr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         ProdContainer.OPCon_ID, ProdContainer.OPCon_Opt"& _ 
                "EquivalentRt, ProdContainer.MaxOverridePriceAmt, ProdContainer.MinOverridePriceA"& _ 
                "mt, Product.FC_ID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Product.Name, Product.SubCate"& _ 
                "goryNr, Product.UOMCd, Product.FormulaTypeCd, Product.InfantFoodIn, Product.AutoS"& _ 
                "plitAcrossFIIn, FoodCategory.CategoryNr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         FoodCa"& _ 
                "tegory.FormulaIn, FoodCategory.ExemptInfantFormulaIn, FoodCategory.MedicalFoodIn"& _ 
                ", ProdContainer.DirectShipCandidateIn, ProdContainer.PriceResendIn, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "& _ 
                "     FoodCategory.CashValueVoucherIn, ProdContainer.CombineAverageIn, ProdContainer"& _ 
                ".ProrateToZeroIn, ProdContainer.Prorate2Pct, ProdContainer.Prorate1Pct, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "& _ 
                "         Product.MinimumIssuanceNr, Product.MultiplierIssuanceNr, Product.DecimalBase"& _ 
                "dIssuanceCd, ProdContainer.EffectiveDt, ProdContainer.EndDt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "& _ 
                "   Product.EffectiveDt AS ProdEffDt, Product.EndDt AS ProdEdDt, FoodCategory.Short"& _ 
                "Name AS ProdShortName, FoodCategory.EffectiveDt AS CatEffDt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "& _ 
                "    FoodCategory.EndDt AS CatEndDt, Product.ShortName" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            ProdContainer INNER "& _ 
                "JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Product ON ProdContainer.Prod_ID = Product.I"& _ 
                "D INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         FoodCategory ON Product.FC_ID = FoodCateg"& _ 
                "ory.ID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY ProdContainer.FIDc"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function GetProdContainers(ByVal dataTable As ModelDatset.ProdContainerModelDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
