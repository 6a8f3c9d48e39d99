Partial Public Class FoodRulesReadOnlyDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ProdContainerReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New ProdContainerReadOnlyDataTable(ds.Tables("ProdContainerReadOnly")))
            End If
            If (Not (ds.Tables("MPContainerReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New MPContainerReadOnlyDataTable(ds.Tables("MPContainerReadOnly")))
            End If
            If (Not (ds.Tables("MRxReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New MRxReadOnlyDataTable(ds.Tables("MRxReadOnly")))
            End If
            If (Not (ds.Tables("MRxPPReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New MRxPPReadOnlyDataTable(ds.Tables("MRxPPReadOnly")))
            End If
            If (Not (ds.Tables("PProfileReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New PProfileReadOnlyDataTable(ds.Tables("PProfileReadOnly")))
            End If
            If (Not (ds.Tables("ProductReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New ProductReadOnlyDataTable(ds.Tables("ProductReadOnly")))
            End If
            If (Not (ds.Tables("FRProdReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New FRProdReadOnlyDataTable(ds.Tables("FRProdReadOnly")))
            End If
            If (Not (ds.Tables("FoodRuleReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New FoodRuleReadOnlyDataTable(ds.Tables("FoodRuleReadOnly")))
            End If
            If (Not (ds.Tables("FRPPReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New FRPPReadOnlyDataTable(ds.Tables("FRPPReadOnly")))
            End If
            If (Not (ds.Tables("ModelForProfile")) Is Nothing) Then
                MyBase.Tables.Add(New ModelForProfileDataTable(ds.Tables("ModelForProfile")))
            End If
            If (Not (ds.Tables("FoodInModel")) Is Nothing) Then
                MyBase.Tables.Add(New FoodInModelDataTable(ds.Tables("FoodInModel")))
            End If
            If (Not (ds.Tables("FoodRuleForProfile")) Is Nothing) Then
                MyBase.Tables.Add(New FoodRuleForProfileDataTable(ds.Tables("FoodRuleForProfile")))
            End If
            If (Not (ds.Tables("FoodInFoodRule")) Is Nothing) Then
                MyBase.Tables.Add(New FoodInFoodRuleDataTable(ds.Tables("FoodInFoodRule")))
            End If
            If (Not (ds.Tables("FoodCategoryReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New FoodCategoryReadOnlyDataTable(ds.Tables("FoodCategoryReadOnly")))
            End If
            If (Not (ds.Tables("DetailProductReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New DetailProductReadOnlyDataTable(ds.Tables("DetailProductReadOnly")))
            End If
            If (Not (ds.Tables("FIRebateRateRO")) Is Nothing) Then
                MyBase.Tables.Add(New FIRebateRateRODataTable(ds.Tables("FIRebateRateRO")))
            End If
            If (Not (ds.Tables("UPCRebateRateRO")) Is Nothing) Then
                MyBase.Tables.Add(New UPCRebateRateRODataTable(ds.Tables("UPCRebateRateRO")))
            End If
            If (Not (ds.Tables("DetailProductPeerGroupReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New DetailProductPeerGroupReadOnlyDataTable(ds.Tables("DetailProductPeerGroupReadOnly")))
            End If
            If (Not (ds.Tables("FoodChange")) Is Nothing) Then
                MyBase.Tables.Add(New FoodChangeDataTable(ds.Tables("FoodChange")))
            End If
            If (Not (ds.Tables("WICFormulaLevelReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New WICFormulaLevelReadOnlyDataTable(ds.Tables("WICFormulaLevelReadOnly")))
            End If
            If (Not (ds.Tables("InvalidDetailProductReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New InvalidDetailProductReadOnlyDataTable(ds.Tables("InvalidDetailProductReadOnly")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableProdContainerReadOnly = CType(MyBase.Tables("ProdContainerReadOnly"),ProdContainerReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProdContainerReadOnly) Is Nothing) Then
                Me.tableProdContainerReadOnly.InitVars
            End If
        End If
        Me.tableMPContainerReadOnly = CType(MyBase.Tables("MPContainerReadOnly"),MPContainerReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMPContainerReadOnly) Is Nothing) Then
                Me.tableMPContainerReadOnly.InitVars
            End If
        End If
        Me.tableMRxReadOnly = CType(MyBase.Tables("MRxReadOnly"),MRxReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMRxReadOnly) Is Nothing) Then
                Me.tableMRxReadOnly.InitVars
            End If
        End If
        Me.tableMRxPPReadOnly = CType(MyBase.Tables("MRxPPReadOnly"),MRxPPReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMRxPPReadOnly) Is Nothing) Then
                Me.tableMRxPPReadOnly.InitVars
            End If
        End If
        Me.tablePProfileReadOnly = CType(MyBase.Tables("PProfileReadOnly"),PProfileReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePProfileReadOnly) Is Nothing) Then
                Me.tablePProfileReadOnly.InitVars
            End If
        End If
        Me.tableProductReadOnly = CType(MyBase.Tables("ProductReadOnly"),ProductReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductReadOnly) Is Nothing) Then
                Me.tableProductReadOnly.InitVars
            End If
        End If
        Me.tableFRProdReadOnly = CType(MyBase.Tables("FRProdReadOnly"),FRProdReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFRProdReadOnly) Is Nothing) Then
                Me.tableFRProdReadOnly.InitVars
            End If
        End If
        Me.tableFoodRuleReadOnly = CType(MyBase.Tables("FoodRuleReadOnly"),FoodRuleReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoodRuleReadOnly) Is Nothing) Then
                Me.tableFoodRuleReadOnly.InitVars
            End If
        End If
        Me.tableFRPPReadOnly = CType(MyBase.Tables("FRPPReadOnly"),FRPPReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFRPPReadOnly) Is Nothing) Then
                Me.tableFRPPReadOnly.InitVars
            End If
        End If
        Me.tableModelForProfile = CType(MyBase.Tables("ModelForProfile"),ModelForProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModelForProfile) Is Nothing) Then
                Me.tableModelForProfile.InitVars
            End If
        End If
        Me.tableFoodInModel = CType(MyBase.Tables("FoodInModel"),FoodInModelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoodInModel) Is Nothing) Then
                Me.tableFoodInModel.InitVars
            End If
        End If
        Me.tableFoodRuleForProfile = CType(MyBase.Tables("FoodRuleForProfile"),FoodRuleForProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoodRuleForProfile) Is Nothing) Then
                Me.tableFoodRuleForProfile.InitVars
            End If
        End If
        Me.tableFoodInFoodRule = CType(MyBase.Tables("FoodInFoodRule"),FoodInFoodRuleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoodInFoodRule) Is Nothing) Then
                Me.tableFoodInFoodRule.InitVars
            End If
        End If
        Me.tableFoodCategoryReadOnly = CType(MyBase.Tables("FoodCategoryReadOnly"),FoodCategoryReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoodCategoryReadOnly) Is Nothing) Then
                Me.tableFoodCategoryReadOnly.InitVars
            End If
        End If
        Me.tableDetailProductReadOnly = CType(MyBase.Tables("DetailProductReadOnly"),DetailProductReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetailProductReadOnly) Is Nothing) Then
                Me.tableDetailProductReadOnly.InitVars
            End If
        End If
        Me.tableFIRebateRateRO = CType(MyBase.Tables("FIRebateRateRO"),FIRebateRateRODataTable)
        If (initTable = true) Then
            If (Not (Me.tableFIRebateRateRO) Is Nothing) Then
                Me.tableFIRebateRateRO.InitVars
            End If
        End If
        Me.tableUPCRebateRateRO = CType(MyBase.Tables("UPCRebateRateRO"),UPCRebateRateRODataTable)
        If (initTable = true) Then
            If (Not (Me.tableUPCRebateRateRO) Is Nothing) Then
                Me.tableUPCRebateRateRO.InitVars
            End If
        End If
        Me.tableDetailProductPeerGroupReadOnly = CType(MyBase.Tables("DetailProductPeerGroupReadOnly"),DetailProductPeerGroupReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetailProductPeerGroupReadOnly) Is Nothing) Then
                Me.tableDetailProductPeerGroupReadOnly.InitVars
            End If
        End If
        Me.tableFoodChange = CType(MyBase.Tables("FoodChange"),FoodChangeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoodChange) Is Nothing) Then
                Me.tableFoodChange.InitVars
            End If
        End If
        Me.tableWICFormulaLevelReadOnly = CType(MyBase.Tables("WICFormulaLevelReadOnly"),WICFormulaLevelReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWICFormulaLevelReadOnly) Is Nothing) Then
                Me.tableWICFormulaLevelReadOnly.InitVars
            End If
        End If
        Me.tableInvalidDetailProductReadOnly = CType(MyBase.Tables("InvalidDetailProductReadOnly"),InvalidDetailProductReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvalidDetailProductReadOnly) Is Nothing) Then
                Me.tableInvalidDetailProductReadOnly.InitVars
            End If
        End If
        Me.relationFK_ModRXPartProfile_ModelRx = Me.Relations("FK_ModRXPartProfile_ModelRx")
        Me.relationFoodRuleForProfile_FoodInFoodRule = Me.Relations("FoodRuleForProfile_FoodInFoodRule")
        Me.relationPProfileReadOnly_FoodRuleForProfile = Me.Relations("PProfileReadOnly_FoodRuleForProfile")
        Me.relationModelForProfile_FoodInModel = Me.Relations("ModelForProfile_FoodInModel")
        Me.relationPProfileReadOnly_ModelForProfile = Me.Relations("PProfileReadOnly_ModelForProfile")
        Me.relationFK_ChangeFoodRule_PartProfile = Me.Relations("FK_ChangeFoodRule_PartProfile")
        Me.relationFK_ModProdPkg_ProdContainer = Me.Relations("FK_ModProdPkg_ProdContainer")
        Me.relationFK_UPCRebateRate_DetailProduct = Me.Relations("FK_UPCRebateRate_DetailProduct")
        Me.relationFK_DetailProduct_DetailProductPeerGroup = Me.Relations("FK_DetailProduct_DetailProductPeerGroup")
        Me.relationFK_ProdContainer_DetailProduct = Me.Relations("FK_ProdContainer_DetailProduct")
        Me.relationFK_FIRebateRate_ProdPackage = Me.Relations("FK_FIRebateRate_ProdPackage")
        Me.relationFK_ProdContainer_Product = Me.Relations("FK_ProdContainer_Product")
        Me.relationFK_Product_RXRuleProd = Me.Relations("FK_Product_RXRuleProd")
        Me.relationFK_FoodRulePartProfile_FoodRule = Me.Relations("FK_FoodRulePartProfile_FoodRule")
        Me.relationFK_PartProfile_ModRX_PartProfile = Me.Relations("FK_PartProfile_ModRX_PartProfile")
        Me.relationFK_FoodRulePartProfile_PartProfile = Me.Relations("FK_FoodRulePartProfile_PartProfile")
        Me.relationFK_RXRule_RXRuleProd = Me.Relations("FK_RXRule_RXRuleProd")
        Me.relationFK_ModProdPkg_ModelRx = Me.Relations("FK_ModProdPkg_ModelRx")
        Me.relationFK_Product_FoodCategory = Me.Relations("FK_Product_FoodCategory")
        Me.relationFK_ProdPackage_ProdPackage = Me.Relations("FK_ProdPackage_ProdPackage")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "FoodRulesReadOnlyDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FoodRulesReadOnlyDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableProdContainerReadOnly = New ProdContainerReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableProdContainerReadOnly)
        Me.tableMPContainerReadOnly = New MPContainerReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableMPContainerReadOnly)
        Me.tableMRxReadOnly = New MRxReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableMRxReadOnly)
        Me.tableMRxPPReadOnly = New MRxPPReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableMRxPPReadOnly)
        Me.tablePProfileReadOnly = New PProfileReadOnlyDataTable()
        MyBase.Tables.Add(Me.tablePProfileReadOnly)
        Me.tableProductReadOnly = New ProductReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableProductReadOnly)
        Me.tableFRProdReadOnly = New FRProdReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableFRProdReadOnly)
        Me.tableFoodRuleReadOnly = New FoodRuleReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableFoodRuleReadOnly)
        Me.tableFRPPReadOnly = New FRPPReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableFRPPReadOnly)
        Me.tableModelForProfile = New ModelForProfileDataTable()
        MyBase.Tables.Add(Me.tableModelForProfile)
        Me.tableFoodInModel = New FoodInModelDataTable()
        MyBase.Tables.Add(Me.tableFoodInModel)
        Me.tableFoodRuleForProfile = New FoodRuleForProfileDataTable()
        MyBase.Tables.Add(Me.tableFoodRuleForProfile)
        Me.tableFoodInFoodRule = New FoodInFoodRuleDataTable()
        MyBase.Tables.Add(Me.tableFoodInFoodRule)
        Me.tableFoodCategoryReadOnly = New FoodCategoryReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableFoodCategoryReadOnly)
        Me.tableDetailProductReadOnly = New DetailProductReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableDetailProductReadOnly)
        Me.tableFIRebateRateRO = New FIRebateRateRODataTable()
        MyBase.Tables.Add(Me.tableFIRebateRateRO)
        Me.tableUPCRebateRateRO = New UPCRebateRateRODataTable()
        MyBase.Tables.Add(Me.tableUPCRebateRateRO)
        Me.tableDetailProductPeerGroupReadOnly = New DetailProductPeerGroupReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableDetailProductPeerGroupReadOnly)
        Me.tableFoodChange = New FoodChangeDataTable()
        MyBase.Tables.Add(Me.tableFoodChange)
        Me.tableWICFormulaLevelReadOnly = New WICFormulaLevelReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableWICFormulaLevelReadOnly)
        Me.tableInvalidDetailProductReadOnly = New InvalidDetailProductReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableInvalidDetailProductReadOnly)
        Me.relationFK_ModRXPartProfile_ModelRx = New Global.System.Data.DataRelation("FK_ModRXPartProfile_ModelRx", New Global.System.Data.DataColumn() {Me.tableMRxReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMRxPPReadOnly.MRx_IDColumn}, false)
        Me.relationFK_ModRXPartProfile_ModelRx.Nested = true
        Me.Relations.Add(Me.relationFK_ModRXPartProfile_ModelRx)
        Me.relationFoodRuleForProfile_FoodInFoodRule = New Global.System.Data.DataRelation("FoodRuleForProfile_FoodInFoodRule", New Global.System.Data.DataColumn() {Me.tableFoodRuleForProfile.FoodRuleIDColumn}, New Global.System.Data.DataColumn() {Me.tableFoodInFoodRule.FoodRuleIDColumn}, false)
        Me.relationFoodRuleForProfile_FoodInFoodRule.Nested = true
        Me.Relations.Add(Me.relationFoodRuleForProfile_FoodInFoodRule)
        Me.relationPProfileReadOnly_FoodRuleForProfile = New Global.System.Data.DataRelation("PProfileReadOnly_FoodRuleForProfile", New Global.System.Data.DataColumn() {Me.tablePProfileReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFoodRuleForProfile.ProfileIDColumn}, false)
        Me.relationPProfileReadOnly_FoodRuleForProfile.Nested = true
        Me.Relations.Add(Me.relationPProfileReadOnly_FoodRuleForProfile)
        Me.relationModelForProfile_FoodInModel = New Global.System.Data.DataRelation("ModelForProfile_FoodInModel", New Global.System.Data.DataColumn() {Me.tableModelForProfile.ModelRxIDColumn}, New Global.System.Data.DataColumn() {Me.tableFoodInModel.ModelRxIDColumn}, false)
        Me.relationModelForProfile_FoodInModel.Nested = true
        Me.Relations.Add(Me.relationModelForProfile_FoodInModel)
        Me.relationPProfileReadOnly_ModelForProfile = New Global.System.Data.DataRelation("PProfileReadOnly_ModelForProfile", New Global.System.Data.DataColumn() {Me.tablePProfileReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableModelForProfile.ProfileIDColumn}, false)
        Me.relationPProfileReadOnly_ModelForProfile.Nested = true
        Me.Relations.Add(Me.relationPProfileReadOnly_ModelForProfile)
        Me.relationFK_ChangeFoodRule_PartProfile = New Global.System.Data.DataRelation("FK_ChangeFoodRule_PartProfile", New Global.System.Data.DataColumn() {Me.tablePProfileReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFoodChange.PPro_IDColumn}, false)
        Me.relationFK_ChangeFoodRule_PartProfile.Nested = true
        Me.Relations.Add(Me.relationFK_ChangeFoodRule_PartProfile)
        Me.relationFK_ModProdPkg_ProdContainer = New Global.System.Data.DataRelation("FK_ModProdPkg_ProdContainer", New Global.System.Data.DataColumn() {Me.tableProdContainerReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMPContainerReadOnly.PCon_IDColumn}, false)
        Me.relationFK_ModProdPkg_ProdContainer.Nested = true
        Me.Relations.Add(Me.relationFK_ModProdPkg_ProdContainer)
        Me.relationFK_UPCRebateRate_DetailProduct = New Global.System.Data.DataRelation("FK_UPCRebateRate_DetailProduct", New Global.System.Data.DataColumn() {Me.tableDetailProductReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableUPCRebateRateRO.DP_IDColumn}, false)
        Me.relationFK_UPCRebateRate_DetailProduct.Nested = true
        Me.Relations.Add(Me.relationFK_UPCRebateRate_DetailProduct)
        Me.relationFK_DetailProduct_DetailProductPeerGroup = New Global.System.Data.DataRelation("FK_DetailProduct_DetailProductPeerGroup", New Global.System.Data.DataColumn() {Me.tableDetailProductReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDetailProductPeerGroupReadOnly.DP_IDColumn}, false)
        Me.relationFK_DetailProduct_DetailProductPeerGroup.Nested = true
        Me.Relations.Add(Me.relationFK_DetailProduct_DetailProductPeerGroup)
        Me.relationFK_ProdContainer_DetailProduct = New Global.System.Data.DataRelation("FK_ProdContainer_DetailProduct", New Global.System.Data.DataColumn() {Me.tableProdContainerReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDetailProductReadOnly.PCon_IDColumn}, false)
        Me.relationFK_ProdContainer_DetailProduct.Nested = true
        Me.Relations.Add(Me.relationFK_ProdContainer_DetailProduct)
        Me.relationFK_FIRebateRate_ProdPackage = New Global.System.Data.DataRelation("FK_FIRebateRate_ProdPackage", New Global.System.Data.DataColumn() {Me.tableProdContainerReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFIRebateRateRO.PCon_IDColumn}, false)
        Me.relationFK_FIRebateRate_ProdPackage.Nested = true
        Me.Relations.Add(Me.relationFK_FIRebateRate_ProdPackage)
        Me.relationFK_ProdContainer_Product = New Global.System.Data.DataRelation("FK_ProdContainer_Product", New Global.System.Data.DataColumn() {Me.tableProductReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProdContainerReadOnly.Prod_IDColumn}, false)
        Me.relationFK_ProdContainer_Product.Nested = true
        Me.Relations.Add(Me.relationFK_ProdContainer_Product)
        Me.relationFK_Product_RXRuleProd = New Global.System.Data.DataRelation("FK_Product_RXRuleProd", New Global.System.Data.DataColumn() {Me.tableProductReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFRProdReadOnly.Prod_IDColumn}, false)
        Me.relationFK_Product_RXRuleProd.Nested = true
        Me.Relations.Add(Me.relationFK_Product_RXRuleProd)
        Me.relationFK_FoodRulePartProfile_FoodRule = New Global.System.Data.DataRelation("FK_FoodRulePartProfile_FoodRule", New Global.System.Data.DataColumn() {Me.tableFoodRuleReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFRPPReadOnly.FDR_IDColumn}, false)
        Me.relationFK_FoodRulePartProfile_FoodRule.Nested = true
        Me.Relations.Add(Me.relationFK_FoodRulePartProfile_FoodRule)
        Me.relationFK_PartProfile_ModRX_PartProfile = New Global.System.Data.DataRelation("FK_PartProfile_ModRX_PartProfile", New Global.System.Data.DataColumn() {Me.tablePProfileReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMRxPPReadOnly.PPro_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_PartProfile_ModRX_PartProfile)
        Me.relationFK_FoodRulePartProfile_PartProfile = New Global.System.Data.DataRelation("FK_FoodRulePartProfile_PartProfile", New Global.System.Data.DataColumn() {Me.tablePProfileReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFRPPReadOnly.PPro_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_FoodRulePartProfile_PartProfile)
        Me.relationFK_RXRule_RXRuleProd = New Global.System.Data.DataRelation("FK_RXRule_RXRuleProd", New Global.System.Data.DataColumn() {Me.tableFoodRuleReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFRProdReadOnly.FDR_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_RXRule_RXRuleProd)
        Me.relationFK_ModProdPkg_ModelRx = New Global.System.Data.DataRelation("FK_ModProdPkg_ModelRx", New Global.System.Data.DataColumn() {Me.tableMRxReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMPContainerReadOnly.MRx_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_ModProdPkg_ModelRx)
        Me.relationFK_Product_FoodCategory = New Global.System.Data.DataRelation("FK_Product_FoodCategory", New Global.System.Data.DataColumn() {Me.tableFoodCategoryReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProductReadOnly.FC_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_Product_FoodCategory)
        Me.relationFK_ProdPackage_ProdPackage = New Global.System.Data.DataRelation("FK_ProdPackage_ProdPackage", New Global.System.Data.DataColumn() {Me.tableProdContainerReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProdContainerReadOnly.OPCon_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_ProdPackage_ProdPackage)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeProdContainerReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeMPContainerReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeMRxReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeMRxPPReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePProfileReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeProductReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFRProdReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoodRuleReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFRPPReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeModelForProfile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoodInModel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFoodRuleForProfile() As Boolean
        Return false
    End Function
    
End Class
