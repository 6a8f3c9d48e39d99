Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ModelDatset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ModelDatset
    Inherits Global.System.Data.DataSet
    
    Private tableModelRx As ModelRxDataTable
    
    Private tableModProdContainer As ModProdContainerDataTable
    
    Private tableModRXPartProfile As ModRXPartProfileDataTable
    
    Private tableProdContainerModel As ProdContainerModelDataTable
    
    Private tableParticipantProfile As ParticipantProfileDataTable
    
    Private tableFIRebateRateModel As FIRebateRateModelDataTable
    
    Private tableDetailProductModel As DetailProductModelDataTable
    
    Private tableUPCRebateRateModel As UPCRebateRateModelDataTable
    
    Private relationFK_ModRXPartProfile_ModelRx As Global.System.Data.DataRelation
    
    Private relationFK_ModProdPkg_ModelRx As Global.System.Data.DataRelation
    
    Private relationProdContainerModel_FIRebateRate As Global.System.Data.DataRelation
    
    Private relationFK_UPCRebateRate_DetailProduct As Global.System.Data.DataRelation
    
    Private relationProdContainerModel_DetailProduct As Global.System.Data.DataRelation
    
    Private relationFK_ProdPackage_ProdPackage As Global.System.Data.DataRelation
    
    Private relationFK_PartProfile_ModRX_PartProfile As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
            If (Not (ds.Tables("ModelRx")) Is Nothing) Then
                MyBase.Tables.Add(New ModelRxDataTable(ds.Tables("ModelRx")))
            End If
            If (Not (ds.Tables("ModProdContainer")) Is Nothing) Then
                MyBase.Tables.Add(New ModProdContainerDataTable(ds.Tables("ModProdContainer")))
            End If
            If (Not (ds.Tables("ModRXPartProfile")) Is Nothing) Then
                MyBase.Tables.Add(New ModRXPartProfileDataTable(ds.Tables("ModRXPartProfile")))
            End If
            If (Not (ds.Tables("ProdContainerModel")) Is Nothing) Then
                MyBase.Tables.Add(New ProdContainerModelDataTable(ds.Tables("ProdContainerModel")))
            End If
            If (Not (ds.Tables("ParticipantProfile")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantProfileDataTable(ds.Tables("ParticipantProfile")))
            End If
            If (Not (ds.Tables("FIRebateRateModel")) Is Nothing) Then
                MyBase.Tables.Add(New FIRebateRateModelDataTable(ds.Tables("FIRebateRateModel")))
            End If
            If (Not (ds.Tables("DetailProductModel")) Is Nothing) Then
                MyBase.Tables.Add(New DetailProductModelDataTable(ds.Tables("DetailProductModel")))
            End If
            If (Not (ds.Tables("UPCRebateRateModel")) Is Nothing) Then
                MyBase.Tables.Add(New UPCRebateRateModelDataTable(ds.Tables("UPCRebateRateModel")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ModelRx() As ModelRxDataTable
        Get
            Return Me.tableModelRx
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ModProdContainer() As ModProdContainerDataTable
        Get
            Return Me.tableModProdContainer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ModRXPartProfile() As ModRXPartProfileDataTable
        Get
            Return Me.tableModRXPartProfile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProdContainerModel() As ProdContainerModelDataTable
        Get
            Return Me.tableProdContainerModel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ParticipantProfile() As ParticipantProfileDataTable
        Get
            Return Me.tableParticipantProfile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FIRebateRateModel() As FIRebateRateModelDataTable
        Get
            Return Me.tableFIRebateRateModel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetailProductModel() As DetailProductModelDataTable
        Get
            Return Me.tableDetailProductModel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UPCRebateRateModel() As UPCRebateRateModelDataTable
        Get
            Return Me.tableUPCRebateRateModel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ModelDatset = CType(MyBase.Clone,ModelDatset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ModelRx")) Is Nothing) Then
                MyBase.Tables.Add(New ModelRxDataTable(ds.Tables("ModelRx")))
            End If
            If (Not (ds.Tables("ModProdContainer")) Is Nothing) Then
                MyBase.Tables.Add(New ModProdContainerDataTable(ds.Tables("ModProdContainer")))
            End If
            If (Not (ds.Tables("ModRXPartProfile")) Is Nothing) Then
                MyBase.Tables.Add(New ModRXPartProfileDataTable(ds.Tables("ModRXPartProfile")))
            End If
            If (Not (ds.Tables("ProdContainerModel")) Is Nothing) Then
                MyBase.Tables.Add(New ProdContainerModelDataTable(ds.Tables("ProdContainerModel")))
            End If
            If (Not (ds.Tables("ParticipantProfile")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantProfileDataTable(ds.Tables("ParticipantProfile")))
            End If
            If (Not (ds.Tables("FIRebateRateModel")) Is Nothing) Then
                MyBase.Tables.Add(New FIRebateRateModelDataTable(ds.Tables("FIRebateRateModel")))
            End If
            If (Not (ds.Tables("DetailProductModel")) Is Nothing) Then
                MyBase.Tables.Add(New DetailProductModelDataTable(ds.Tables("DetailProductModel")))
            End If
            If (Not (ds.Tables("UPCRebateRateModel")) Is Nothing) Then
                MyBase.Tables.Add(New UPCRebateRateModelDataTable(ds.Tables("UPCRebateRateModel")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableModelRx = CType(MyBase.Tables("ModelRx"),ModelRxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModelRx) Is Nothing) Then
                Me.tableModelRx.InitVars
            End If
        End If
        Me.tableModProdContainer = CType(MyBase.Tables("ModProdContainer"),ModProdContainerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModProdContainer) Is Nothing) Then
                Me.tableModProdContainer.InitVars
            End If
        End If
        Me.tableModRXPartProfile = CType(MyBase.Tables("ModRXPartProfile"),ModRXPartProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModRXPartProfile) Is Nothing) Then
                Me.tableModRXPartProfile.InitVars
            End If
        End If
        Me.tableProdContainerModel = CType(MyBase.Tables("ProdContainerModel"),ProdContainerModelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProdContainerModel) Is Nothing) Then
                Me.tableProdContainerModel.InitVars
            End If
        End If
        Me.tableParticipantProfile = CType(MyBase.Tables("ParticipantProfile"),ParticipantProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantProfile) Is Nothing) Then
                Me.tableParticipantProfile.InitVars
            End If
        End If
        Me.tableFIRebateRateModel = CType(MyBase.Tables("FIRebateRateModel"),FIRebateRateModelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFIRebateRateModel) Is Nothing) Then
                Me.tableFIRebateRateModel.InitVars
            End If
        End If
        Me.tableDetailProductModel = CType(MyBase.Tables("DetailProductModel"),DetailProductModelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetailProductModel) Is Nothing) Then
                Me.tableDetailProductModel.InitVars
            End If
        End If
        Me.tableUPCRebateRateModel = CType(MyBase.Tables("UPCRebateRateModel"),UPCRebateRateModelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUPCRebateRateModel) Is Nothing) Then
                Me.tableUPCRebateRateModel.InitVars
            End If
        End If
        Me.relationFK_ModRXPartProfile_ModelRx = Me.Relations("FK_ModRXPartProfile_ModelRx")
        Me.relationFK_ModProdPkg_ModelRx = Me.Relations("FK_ModProdPkg_ModelRx")
        Me.relationProdContainerModel_FIRebateRate = Me.Relations("ProdContainerModel_FIRebateRate")
        Me.relationFK_UPCRebateRate_DetailProduct = Me.Relations("FK_UPCRebateRate_DetailProduct")
        Me.relationProdContainerModel_DetailProduct = Me.Relations("ProdContainerModel_DetailProduct")
        Me.relationFK_ProdPackage_ProdPackage = Me.Relations("FK_ProdPackage_ProdPackage")
        Me.relationFK_PartProfile_ModRX_PartProfile = Me.Relations("FK_PartProfile_ModRX_PartProfile")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ModelDatset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ModelDatset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableModelRx = New ModelRxDataTable()
        MyBase.Tables.Add(Me.tableModelRx)
        Me.tableModProdContainer = New ModProdContainerDataTable()
        MyBase.Tables.Add(Me.tableModProdContainer)
        Me.tableModRXPartProfile = New ModRXPartProfileDataTable()
        MyBase.Tables.Add(Me.tableModRXPartProfile)
        Me.tableProdContainerModel = New ProdContainerModelDataTable()
        MyBase.Tables.Add(Me.tableProdContainerModel)
        Me.tableParticipantProfile = New ParticipantProfileDataTable()
        MyBase.Tables.Add(Me.tableParticipantProfile)
        Me.tableFIRebateRateModel = New FIRebateRateModelDataTable()
        MyBase.Tables.Add(Me.tableFIRebateRateModel)
        Me.tableDetailProductModel = New DetailProductModelDataTable()
        MyBase.Tables.Add(Me.tableDetailProductModel)
        Me.tableUPCRebateRateModel = New UPCRebateRateModelDataTable()
        MyBase.Tables.Add(Me.tableUPCRebateRateModel)
        Me.relationFK_ModRXPartProfile_ModelRx = New Global.System.Data.DataRelation("FK_ModRXPartProfile_ModelRx", New Global.System.Data.DataColumn() {Me.tableModelRx.IDColumn}, New Global.System.Data.DataColumn() {Me.tableModRXPartProfile.MRx_IDColumn}, false)
        Me.relationFK_ModRXPartProfile_ModelRx.Nested = true
        Me.Relations.Add(Me.relationFK_ModRXPartProfile_ModelRx)
        Me.relationFK_ModProdPkg_ModelRx = New Global.System.Data.DataRelation("FK_ModProdPkg_ModelRx", New Global.System.Data.DataColumn() {Me.tableModelRx.IDColumn}, New Global.System.Data.DataColumn() {Me.tableModProdContainer.MRx_IDColumn}, false)
        Me.relationFK_ModProdPkg_ModelRx.Nested = true
        Me.Relations.Add(Me.relationFK_ModProdPkg_ModelRx)
        Me.relationProdContainerModel_FIRebateRate = New Global.System.Data.DataRelation("ProdContainerModel_FIRebateRate", New Global.System.Data.DataColumn() {Me.tableProdContainerModel.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFIRebateRateModel.PCon_IDColumn}, false)
        Me.relationProdContainerModel_FIRebateRate.Nested = true
        Me.Relations.Add(Me.relationProdContainerModel_FIRebateRate)
        Me.relationFK_UPCRebateRate_DetailProduct = New Global.System.Data.DataRelation("FK_UPCRebateRate_DetailProduct", New Global.System.Data.DataColumn() {Me.tableDetailProductModel.IDColumn}, New Global.System.Data.DataColumn() {Me.tableUPCRebateRateModel.DP_IDColumn}, false)
        Me.relationFK_UPCRebateRate_DetailProduct.Nested = true
        Me.Relations.Add(Me.relationFK_UPCRebateRate_DetailProduct)
        Me.relationProdContainerModel_DetailProduct = New Global.System.Data.DataRelation("ProdContainerModel_DetailProduct", New Global.System.Data.DataColumn() {Me.tableProdContainerModel.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDetailProductModel.PCon_IDColumn}, false)
        Me.relationProdContainerModel_DetailProduct.Nested = true
        Me.Relations.Add(Me.relationProdContainerModel_DetailProduct)
        Me.relationFK_ProdPackage_ProdPackage = New Global.System.Data.DataRelation("FK_ProdPackage_ProdPackage", New Global.System.Data.DataColumn() {Me.tableProdContainerModel.IDColumn}, New Global.System.Data.DataColumn() {Me.tableProdContainerModel.OPCon_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_ProdPackage_ProdPackage)
        Me.relationFK_PartProfile_ModRX_PartProfile = New Global.System.Data.DataRelation("FK_PartProfile_ModRX_PartProfile", New Global.System.Data.DataColumn() {Me.tableParticipantProfile.IDColumn}, New Global.System.Data.DataColumn() {Me.tableModRXPartProfile.PPro_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_PartProfile_ModRX_PartProfile)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeModelRx() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeModProdContainer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeModRXPartProfile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeProdContainerModel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeParticipantProfile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeFIRebateRateModel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeDetailProductModel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeUPCRebateRateModel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ModelDatset = New ModelDatset()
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
