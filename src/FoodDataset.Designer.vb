Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("FoodDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class FoodDataset
    Inherits Global.System.Data.DataSet
    
    Private tableFoodCategory As FoodCategoryDataTable
    
    Private tableProdContainer As ProdContainerDataTable
    
    Private tableContainerPeerGroup As ContainerPeerGroupDataTable
    
    Private tableDetailProductPeerGroup As DetailProductPeerGroupDataTable
    
    Private tableManufacturer As ManufacturerDataTable
    
    Private tablePeerGroup As PeerGroupDataTable
    
    Private tableDetailProduct As DetailProductDataTable
    
    Private tableProduct As ProductDataTable
    
    Private tableDetailProductAPLType As DetailProductAPLTypeDataTable
    
    Private relationFK_ProdContainer_ContainerPeerGroup As Global.System.Data.DataRelation
    
    Private relationFK_DetailProduct_DetailProductPeerGroup As Global.System.Data.DataRelation
    
    Private relationFK_DetailProductAPLType_DetailProduct As Global.System.Data.DataRelation
    
    Private relationFK_ProdContainer_DetailProduct As Global.System.Data.DataRelation
    
    Private relationFK_ProdContainer_Product As Global.System.Data.DataRelation
    
    Private relationFK_Product_FoodCategory As Global.System.Data.DataRelation
    
    Private relationFK_ProdPackage_ProdPackage As Global.System.Data.DataRelation
    
    Private relationFK_Manufacturer_Product As Global.System.Data.DataRelation
    
    Private relationFK_Manufacturer_DetailProduct As Global.System.Data.DataRelation
    
    Private relationFK_PeerGroup_ContainerPeerGroup As Global.System.Data.DataRelation
    
    Private relationFK_PeerGroup_DetailProductPeerGroup As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("FoodCategory")) Is Nothing) Then
                MyBase.Tables.Add(New FoodCategoryDataTable(ds.Tables("FoodCategory")))
            End If
            If (Not (ds.Tables("ProdContainer")) Is Nothing) Then
                MyBase.Tables.Add(New ProdContainerDataTable(ds.Tables("ProdContainer")))
            End If
            If (Not (ds.Tables("ContainerPeerGroup")) Is Nothing) Then
                MyBase.Tables.Add(New ContainerPeerGroupDataTable(ds.Tables("ContainerPeerGroup")))
            End If
            If (Not (ds.Tables("DetailProductPeerGroup")) Is Nothing) Then
                MyBase.Tables.Add(New DetailProductPeerGroupDataTable(ds.Tables("DetailProductPeerGroup")))
            End If
            If (Not (ds.Tables("Manufacturer")) Is Nothing) Then
                MyBase.Tables.Add(New ManufacturerDataTable(ds.Tables("Manufacturer")))
            End If
            If (Not (ds.Tables("PeerGroup")) Is Nothing) Then
                MyBase.Tables.Add(New PeerGroupDataTable(ds.Tables("PeerGroup")))
            End If
            If (Not (ds.Tables("DetailProduct")) Is Nothing) Then
                MyBase.Tables.Add(New DetailProductDataTable(ds.Tables("DetailProduct")))
            End If
            If (Not (ds.Tables("Product")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDataTable(ds.Tables("Product")))
            End If
            If (Not (ds.Tables("DetailProductAPLType")) Is Nothing) Then
                MyBase.Tables.Add(New DetailProductAPLTypeDataTable(ds.Tables("DetailProductAPLType")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoodCategory() As FoodCategoryDataTable
        Get
            Return Me.tableFoodCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProdContainer() As ProdContainerDataTable
        Get
            Return Me.tableProdContainer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContainerPeerGroup() As ContainerPeerGroupDataTable
        Get
            Return Me.tableContainerPeerGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetailProductPeerGroup() As DetailProductPeerGroupDataTable
        Get
            Return Me.tableDetailProductPeerGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Manufacturer() As ManufacturerDataTable
        Get
            Return Me.tableManufacturer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PeerGroup() As PeerGroupDataTable
        Get
            Return Me.tablePeerGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetailProduct() As DetailProductDataTable
        Get
            Return Me.tableDetailProduct
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Product() As ProductDataTable
        Get
            Return Me.tableProduct
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetailProductAPLType() As DetailProductAPLTypeDataTable
        Get
            Return Me.tableDetailProductAPLType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As FoodDataset = CType(MyBase.Clone,FoodDataset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("FoodCategory")) Is Nothing) Then
                MyBase.Tables.Add(New FoodCategoryDataTable(ds.Tables("FoodCategory")))
            End If
            If (Not (ds.Tables("ProdContainer")) Is Nothing) Then
                MyBase.Tables.Add(New ProdContainerDataTable(ds.Tables("ProdContainer")))
            End If
            If (Not (ds.Tables("ContainerPeerGroup")) Is Nothing) Then
                MyBase.Tables.Add(New ContainerPeerGroupDataTable(ds.Tables("ContainerPeerGroup")))
            End If
            If (Not (ds.Tables("DetailProductPeerGroup")) Is Nothing) Then
                MyBase.Tables.Add(New DetailProductPeerGroupDataTable(ds.Tables("DetailProductPeerGroup")))
            End If
            If (Not (ds.Tables("Manufacturer")) Is Nothing) Then
                MyBase.Tables.Add(New ManufacturerDataTable(ds.Tables("Manufacturer")))
            End If
            If (Not (ds.Tables("PeerGroup")) Is Nothing) Then
                MyBase.Tables.Add(New PeerGroupDataTable(ds.Tables("PeerGroup")))
            End If
            If (Not (ds.Tables("DetailProduct")) Is Nothing) Then
                MyBase.Tables.Add(New DetailProductDataTable(ds.Tables("DetailProduct")))
            End If
            If (Not (ds.Tables("Product")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDataTable(ds.Tables("Product")))
            End If
            If (Not (ds.Tables("DetailProductAPLType")) Is Nothing) Then
                MyBase.Tables.Add(New DetailProductAPLTypeDataTable(ds.Tables("DetailProductAPLType")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFoodCategory = CType(MyBase.Tables("FoodCategory"),FoodCategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoodCategory) Is Nothing) Then
                Me.tableFoodCategory.InitVars
            End If
        End If
        Me.tableProdContainer = CType(MyBase.Tables("ProdContainer"),ProdContainerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProdContainer) Is Nothing) Then
                Me.tableProdContainer.InitVars
            End If
        End If
        Me.tableContainerPeerGroup = CType(MyBase.Tables("ContainerPeerGroup"),ContainerPeerGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContainerPeerGroup) Is Nothing) Then
                Me.tableContainerPeerGroup.InitVars
            End If
        End If
        Me.tableDetailProductPeerGroup = CType(MyBase.Tables("DetailProductPeerGroup"),DetailProductPeerGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetailProductPeerGroup) Is Nothing) Then
                Me.tableDetailProductPeerGroup.InitVars
            End If
        End If
        Me.tableManufacturer = CType(MyBase.Tables("Manufacturer"),ManufacturerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableManufacturer) Is Nothing) Then
                Me.tableManufacturer.InitVars
            End If
        End If
        Me.tablePeerGroup = CType(MyBase.Tables("PeerGroup"),PeerGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePeerGroup) Is Nothing) Then
                Me.tablePeerGroup.InitVars
            End If
        End If
        Me.tableDetailProduct = CType(MyBase.Tables("DetailProduct"),DetailProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetailProduct) Is Nothing) Then
                Me.tableDetailProduct.InitVars
            End If
        End If
        Me.tableProduct = CType(MyBase.Tables("Product"),ProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct) Is Nothing) Then
                Me.tableProduct.InitVars
            End If
        End If
        Me.tableDetailProductAPLType = CType(MyBase.Tables("DetailProductAPLType"),DetailProductAPLTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetailProductAPLType) Is Nothing) Then
                Me.tableDetailProductAPLType.InitVars
            End If
        End If
        Me.relationFK_ProdContainer_ContainerPeerGroup = Me.Relations("FK_ProdContainer_ContainerPeerGroup")
        Me.relationFK_DetailProduct_DetailProductPeerGroup = Me.Relations("FK_DetailProduct_DetailProductPeerGroup")
        Me.relationFK_DetailProductAPLType_DetailProduct = Me.Relations("FK_DetailProductAPLType_DetailProduct")
        Me.relationFK_ProdContainer_DetailProduct = Me.Relations("FK_ProdContainer_DetailProduct")
        Me.relationFK_ProdContainer_Product = Me.Relations("FK_ProdContainer_Product")
        Me.relationFK_Product_FoodCategory = Me.Relations("FK_Product_FoodCategory")
        Me.relationFK_ProdPackage_ProdPackage = Me.Relations("FK_ProdPackage_ProdPackage")
        Me.relationFK_Manufacturer_Product = Me.Relations("FK_Manufacturer_Product")
        Me.relationFK_Manufacturer_DetailProduct = Me.Relations("FK_Manufacturer_DetailProduct")
        Me.relationFK_PeerGroup_ContainerPeerGroup = Me.Relations("FK_PeerGroup_ContainerPeerGroup")
        Me.relationFK_PeerGroup_DetailProductPeerGroup = Me.Relations("FK_PeerGroup_DetailProductPeerGroup")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "FoodDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FoodDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFoodCategory = New FoodCategoryDataTable()
        MyBase.Tables.Add(Me.tableFoodCategory)
        Me.tableProdContainer = New ProdContainerDataTable()
        MyBase.Tables.Add(Me.tableProdContainer)
        Me.tableContainerPeerGroup = New ContainerPeerGroupDataTable()
        MyBase.Tables.Add(Me.tableContainerPeerGroup)
        Me.tableDetailProductPeerGroup = New DetailProductPeerGroupDataTable()
        MyBase.Tables.Add(Me.tableDetailProductPeerGroup)
        Me.tableManufacturer = New ManufacturerDataTable()
        MyBase.Tables.Add(Me.tableManufacturer)
        Me.tablePeerGroup = New PeerGroupDataTable()
        MyBase.Tables.Add(Me.tablePeerGroup)
        Me.tableDetailProduct = New DetailProductDataTable()
        MyBase.Tables.Add(Me.tableDetailProduct)
        Me.tableProduct = New ProductDataTable()
        MyBase.Tables.Add(Me.tableProduct)
        Me.tableDetailProductAPLType = New DetailProductAPLTypeDataTable()
        MyBase.Tables.Add(Me.tableDetailProductAPLType)
        Me.relationFK_ProdContainer_ContainerPeerGroup = New Global.System.Data.DataRelation("FK_ProdContainer_ContainerPeerGroup", New Global.System.Data.DataColumn() {Me.tableProdContainer.IDColumn}, New Global.System.Data.DataColumn() {Me.tableContainerPeerGroup.PCon_IDColumn}, false)
        Me.relationFK_ProdContainer_ContainerPeerGroup.Nested = true
        Me.Relations.Add(Me.relationFK_ProdContainer_ContainerPeerGroup)
        Me.relationFK_DetailProduct_DetailProductPeerGroup = New Global.System.Data.DataRelation("FK_DetailProduct_DetailProductPeerGroup", New Global.System.Data.DataColumn() {Me.tableDetailProduct.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDetailProductPeerGroup.DP_IDColumn}, false)
        Me.relationFK_DetailProduct_DetailProductPeerGroup.Nested = true
        Me.Relations.Add(Me.relationFK_DetailProduct_DetailProductPeerGroup)
        Me.relationFK_DetailProductAPLType_DetailProduct = New Global.System.Data.DataRelation("FK_DetailProductAPLType_DetailProduct", New Global.System.Data.DataColumn() {Me.tableDetailProduct.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDetailProductAPLType.DP_IDColumn}, false)
        Me.relationFK_DetailProductAPLType_DetailProduct.Nested = true
        Me.Relations.Add(Me.relationFK_DetailProductAPLType_DetailProduct)
        Me.relationFK_ProdContainer_DetailProduct = New Global.System.Data.DataRelation("FK_ProdContainer_DetailProduct", New Global.System.Data.DataColumn() {Me.tableProdContainer.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDetailProduct.PCon_IDColumn}, false)
        Me.relationFK_ProdContainer_DetailProduct.Nested = true
        Me.Relations.Add(Me.relationFK_ProdContainer_DetailProduct)
        Me.relationFK_ProdContainer_Product = New Global.System.Data.DataRelation("FK_ProdContainer_Product", New Global.System.Data.DataColumn() {Me.tableProduct.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProdContainer.Prod_IDColumn}, false)
        Me.relationFK_ProdContainer_Product.Nested = true
        Me.Relations.Add(Me.relationFK_ProdContainer_Product)
        Me.relationFK_Product_FoodCategory = New Global.System.Data.DataRelation("FK_Product_FoodCategory", New Global.System.Data.DataColumn() {Me.tableFoodCategory.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProduct.FC_IDColumn}, false)
        Me.relationFK_Product_FoodCategory.Nested = true
        Me.Relations.Add(Me.relationFK_Product_FoodCategory)
        Me.relationFK_ProdPackage_ProdPackage = New Global.System.Data.DataRelation("FK_ProdPackage_ProdPackage", New Global.System.Data.DataColumn() {Me.tableProdContainer.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProdContainer.OPCon_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_ProdPackage_ProdPackage)
        Me.relationFK_Manufacturer_Product = New Global.System.Data.DataRelation("FK_Manufacturer_Product", New Global.System.Data.DataColumn() {Me.tableManufacturer.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProduct.Man_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_Manufacturer_Product)
        Me.relationFK_Manufacturer_DetailProduct = New Global.System.Data.DataRelation("FK_Manufacturer_DetailProduct", New Global.System.Data.DataColumn() {Me.tableManufacturer.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDetailProduct.Man_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_Manufacturer_DetailProduct)
        Me.relationFK_PeerGroup_ContainerPeerGroup = New Global.System.Data.DataRelation("FK_PeerGroup_ContainerPeerGroup", New Global.System.Data.DataColumn() {Me.tablePeerGroup.IDColumn}, New Global.System.Data.DataColumn() {Me.tableContainerPeerGroup.PG_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_PeerGroup_ContainerPeerGroup)
        Me.relationFK_PeerGroup_DetailProductPeerGroup = New Global.System.Data.DataRelation("FK_PeerGroup_DetailProductPeerGroup", New Global.System.Data.DataColumn() {Me.tablePeerGroup.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDetailProductPeerGroup.PG_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_PeerGroup_DetailProductPeerGroup)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFoodCategory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProdContainer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeContainerPeerGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDetailProductPeerGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeManufacturer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePeerGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDetailProduct() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProduct() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDetailProductAPLType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As FoodDataset = New FoodDataset()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
End Class
