Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("FoodRulesReadOnlyDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class FoodRulesReadOnlyDataset
    Inherits Global.System.Data.DataSet
    
    Private tableProdContainerReadOnly As ProdContainerReadOnlyDataTable
    
    Private tableMPContainerReadOnly As MPContainerReadOnlyDataTable
    
    Private tableMRxReadOnly As MRxReadOnlyDataTable
    
    Private tableMRxPPReadOnly As MRxPPReadOnlyDataTable
    
    Private tablePProfileReadOnly As PProfileReadOnlyDataTable
    
    Private tableProductReadOnly As ProductReadOnlyDataTable
    
    Private tableFRProdReadOnly As FRProdReadOnlyDataTable
    
    Private tableFoodRuleReadOnly As FoodRuleReadOnlyDataTable
    
    Private tableFRPPReadOnly As FRPPReadOnlyDataTable
    
    Private tableModelForProfile As ModelForProfileDataTable
    
    Private tableFoodInModel As FoodInModelDataTable
    
    Private tableFoodRuleForProfile As FoodRuleForProfileDataTable
    
    Private tableFoodInFoodRule As FoodInFoodRuleDataTable
    
    Private tableFoodCategoryReadOnly As FoodCategoryReadOnlyDataTable
    
    Private tableDetailProductReadOnly As DetailProductReadOnlyDataTable
    
    Private tableFIRebateRateRO As FIRebateRateRODataTable
    
    Private tableUPCRebateRateRO As UPCRebateRateRODataTable
    
    Private tableDetailProductPeerGroupReadOnly As DetailProductPeerGroupReadOnlyDataTable
    
    Private tableFoodChange As FoodChangeDataTable
    
    Private tableWICFormulaLevelReadOnly As WICFormulaLevelReadOnlyDataTable
    
    Private tableInvalidDetailProductReadOnly As InvalidDetailProductReadOnlyDataTable
    
    Private relationFK_ModRXPartProfile_ModelRx As Global.System.Data.DataRelation
    
    Private relationFoodRuleForProfile_FoodInFoodRule As Global.System.Data.DataRelation
    
    Private relationPProfileReadOnly_FoodRuleForProfile As Global.System.Data.DataRelation
    
    Private relationModelForProfile_FoodInModel As Global.System.Data.DataRelation
    
    Private relationPProfileReadOnly_ModelForProfile As Global.System.Data.DataRelation
    
    Private relationFK_ChangeFoodRule_PartProfile As Global.System.Data.DataRelation
    
    Private relationFK_ModProdPkg_ProdContainer As Global.System.Data.DataRelation
    
    Private relationFK_UPCRebateRate_DetailProduct As Global.System.Data.DataRelation
    
    Private relationFK_DetailProduct_DetailProductPeerGroup As Global.System.Data.DataRelation
    
    Private relationFK_ProdContainer_DetailProduct As Global.System.Data.DataRelation
    
    Private relationFK_FIRebateRate_ProdPackage As Global.System.Data.DataRelation
    
    Private relationFK_ProdContainer_Product As Global.System.Data.DataRelation
    
    Private relationFK_Product_RXRuleProd As Global.System.Data.DataRelation
    
    Private relationFK_FoodRulePartProfile_FoodRule As Global.System.Data.DataRelation
    
    Private relationFK_PartProfile_ModRX_PartProfile As Global.System.Data.DataRelation
    
    Private relationFK_FoodRulePartProfile_PartProfile As Global.System.Data.DataRelation
    
    Private relationFK_RXRule_RXRuleProd As Global.System.Data.DataRelation
    
    Private relationFK_ModProdPkg_ModelRx As Global.System.Data.DataRelation
    
    Private relationFK_Product_FoodCategory As Global.System.Data.DataRelation
    
    Private relationFK_ProdPackage_ProdPackage As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProdContainerReadOnly() As ProdContainerReadOnlyDataTable
        Get
            Return Me.tableProdContainerReadOnly
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub FoodInModelRowChangeEventHandler(ByVal sender As Object, ByVal e As FoodInModelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub FoodRuleForProfileRowChangeEventHandler(ByVal sender As Object, ByVal e As FoodRuleForProfileRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DetailProductReadOnlyRowChangeEventHandler(ByVal sender As Object, ByVal e As DetailProductReadOnlyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub FIRebateRateRORowChangeEventHandler(ByVal sender As Object, ByVal e As FIRebateRateRORowChangeEvent)
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoodInModelDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoodInModelRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoodInModel"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ModelRxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModelRxID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoodInModelRowChanging As FoodInModelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoodInModelRowChanged As FoodInModelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoodInModelRowDeleting As FoodInModelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoodInModelRowDeleted As FoodInModelRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOddEvenCd = MyBase.Columns("OddEvenCd")
            Me.columnFIDc = MyBase.Columns("FIDc")
            Me.columnContainerID = MyBase.Columns("ContainerID")
            Me.columnFormulaTypeCd = MyBase.Columns("FormulaTypeCd")
            Me.columnInfantFoodIn = MyBase.Columns("InfantFoodIn")
            Me.columnAutoSplitAcrossFIIn = MyBase.Columns("AutoSplitAcrossFIIn")
            Me.columnFC_ID = MyBase.Columns("FC_ID")
            Me.columnSubCategoryNr = MyBase.Columns("SubCategoryNr")
            Me.columnModelRxID = MyBase.Columns("ModelRxID")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnCategoryName = MyBase.Columns("CategoryName")
            Me.columnCategoryNr = MyBase.Columns("CategoryNr")
            Me.columnFormulaIn = MyBase.Columns("FormulaIn")
            Me.columnExemptInfantFormulaIn = MyBase.Columns("ExemptInfantFormulaIn")
            Me.columnMedicalFoodIn = MyBase.Columns("MedicalFoodIn")
            Me.columnUOMCd = MyBase.Columns("UOMCd")
            Me.columnCategoryID = MyBase.Columns("CategoryID")
            Me.columnDirectShipCandidateIn = MyBase.Columns("DirectShipCandidateIn")
            Me.columnContainerSizeCd = MyBase.Columns("ContainerSizeCd")
            Me.columnCashValueVoucherIn = MyBase.Columns("CashValueVoucherIn")
            Me.columnStartFINr = MyBase.Columns("StartFINr")
            Me.columnMinimumIssuanceNr = MyBase.Columns("MinimumIssuanceNr")
            Me.columnMultiplierIssuanceNr = MyBase.Columns("MultiplierIssuanceNr")
            Me.columnCombineAverageIn = MyBase.Columns("CombineAverageIn")
            Me.columnProrateToZeroIn = MyBase.Columns("ProrateToZeroIn")
            Me.columnProrate2Pct = MyBase.Columns("Prorate2Pct")
            Me.columnProrate1Pct = MyBase.Columns("Prorate1Pct")
            Me.columnFullItemQt = MyBase.Columns("FullItemQt")
            Me.columnPartial2ItemQt = MyBase.Columns("Partial2ItemQt")
            Me.columnPartial1ItemQt = MyBase.Columns("Partial1ItemQt")
            Me.columnDecimalBasedIssuanceCd = MyBase.Columns("DecimalBasedIssuanceCd")
        End Sub
    End Class
    
    Partial Public Class FoodRuleForProfileDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoodRuleForProfileRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnProfileID = MyBase.Columns("ProfileID")
            Me.columnMaxConstraintNr = MyBase.Columns("MaxConstraintNr")
            Me.columnPartial2ConstraintNr = MyBase.Columns("Partial2ConstraintNr")
            Me.columnPartial1ConstraintNr = MyBase.Columns("Partial1ConstraintNr")
            Me.columnName = MyBase.Columns("Name")
            Me.columnFoodRuleID = MyBase.Columns("FoodRuleID")
            Me.columnEffectiveDt = MyBase.Columns("EffectiveDt")
            Me.columnEndDt = MyBase.Columns("EndDt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnProfileID = New Global.System.Data.DataColumn("ProfileID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileID)
            Me.columnMaxConstraintNr = New Global.System.Data.DataColumn("MaxConstraintNr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxConstraintNr)
            Me.columnPartial2ConstraintNr = New Global.System.Data.DataColumn("Partial2ConstraintNr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartial2ConstraintNr)
            Me.columnPartial1ConstraintNr = New Global.System.Data.DataColumn("Partial1ConstraintNr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartial1ConstraintNr)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnFoodRuleID = New Global.System.Data.DataColumn("FoodRuleID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoodRuleID)
            Me.columnEffectiveDt = New Global.System.Data.DataColumn("EffectiveDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveDt)
            Me.columnEndDt = New Global.System.Data.DataColumn("EndDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDt)
            Me.Namespace = "http://tempuri.org/FoodRulesReadOnlyDataset.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoodRuleForProfileRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoodRuleForProfileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FoodRuleForProfileRowChangedEvent) Is Nothing) Then
                RaiseEvent FoodRuleForProfileRowChanged(Me, New FoodRuleForProfileRowChangeEvent(CType(e.Row,FoodRuleForProfileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoodRuleForProfileRowChangingEvent) Is Nothing) Then
                RaiseEvent FoodRuleForProfileRowChanging(Me, New FoodRuleForProfileRowChangeEvent(CType(e.Row,FoodRuleForProfileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoodRuleForProfileRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoodRuleForProfileRowDeleted(Me, New FoodRuleForProfileRowChangeEvent(CType(e.Row,FoodRuleForProfileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoodRuleForProfileRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoodRuleForProfileRowDeleting(Me, New FoodRuleForProfileRowChangeEvent(CType(e.Row,FoodRuleForProfileRow), e.Action))
            End If
        End Sub
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DetailProductReadOnlyDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailProductReadOnlyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DetailProductReadOnly"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PCon_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCon_ID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DetailProductReadOnlyRowChanging As DetailProductReadOnlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DetailProductReadOnlyRowChanged As DetailProductReadOnlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DetailProductReadOnlyRowDeleting As DetailProductReadOnlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DetailProductReadOnlyRowDeleted As DetailProductReadOnlyRowChangeEventHandler
    End Class
    
    Partial Public Class FIRebateRateRODataTable
        Inherits Global.System.Data.TypedTableBase(Of FIRebateRateRORow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPCon_ID = MyBase.Columns("PCon_ID")
            Me.columnRebateRt = MyBase.Columns("RebateRt")
            Me.columnRebateInvoiceDc = MyBase.Columns("RebateInvoiceDc")
            Me.columnEffectiveDt = MyBase.Columns("EffectiveDt")
            Me.columnEndDt = MyBase.Columns("EndDt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPCon_ID = New Global.System.Data.DataColumn("PCon_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCon_ID)
            Me.columnRebateRt = New Global.System.Data.DataColumn("RebateRt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateRt)
            Me.columnRebateInvoiceDc = New Global.System.Data.DataColumn("RebateInvoiceDc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateInvoiceDc)
            Me.columnEffectiveDt = New Global.System.Data.DataColumn("EffectiveDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveDt)
            Me.columnEndDt = New Global.System.Data.DataColumn("EndDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnPCon_ID.AllowDBNull = false
            Me.columnRebateInvoiceDc.MaxLength = 50
            Me.Namespace = "http://tempuri.org/FoodRulesReadOnlyDataset.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FIRebateRateRORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FIRebateRateRORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FIRebateRateRORowChangedEvent) Is Nothing) Then
                RaiseEvent FIRebateRateRORowChanged(Me, New FIRebateRateRORowChangeEvent(CType(e.Row,FIRebateRateRORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FIRebateRateRORowChangingEvent) Is Nothing) Then
                RaiseEvent FIRebateRateRORowChanging(Me, New FIRebateRateRORowChangeEvent(CType(e.Row,FIRebateRateRORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FIRebateRateRORowDeletedEvent) Is Nothing) Then
                RaiseEvent FIRebateRateRORowDeleted(Me, New FIRebateRateRORowChangeEvent(CType(e.Row,FIRebateRateRORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FIRebateRateRORowDeletingEvent) Is Nothing) Then
                RaiseEvent FIRebateRateRORowDeleting(Me, New FIRebateRateRORowChangeEvent(CType(e.Row,FIRebateRateRORow), e.Action))
            End If
        End Sub
    End Class
    
End Class
