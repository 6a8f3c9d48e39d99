Option Strict Off
Option Explicit On

Partial Public Class FoodDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProdContainerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProductRow() As ProductRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ProdContainer_Product")),ProductRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ProdContainer_Product"))
            End Set
        End Property
        
    End Class
    
    Partial Public Class DetailProductPeerGroupRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDetailProductPeerGroup = CType(Me.Table,DetailProductPeerGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableDetailProductPeerGroup.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableDetailProductPeerGroup.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriceAmt() As Decimal
            Get
                Return CType(Me(Me.tableDetailProductPeerGroup.PriceAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableDetailProductPeerGroup.PriceAmtColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ProductRow
        Inherits Global.System.Data.DataRow
        
        Private tableProduct As ProductDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProduct = CType(Me.Table,ProductDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableProduct.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableProduct.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableProduct.NameColumn),String)
            End Get
            Set
                Me(Me.tableProduct.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FoodCategoryRow() As FoodCategoryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Product_FoodCategory")),FoodCategoryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Product_FoodCategory"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ManufacturerRow() As ManufacturerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Manufacturer_Product")),ManufacturerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Manufacturer_Product"))
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ContainerPeerGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableContainerPeerGroup As ContainerPeerGroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContainerPeerGroup = CType(Me.Table,ContainerPeerGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableContainerPeerGroup.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableContainerPeerGroup.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriceAmt() As Decimal
            Get
                Return CType(Me(Me.tableContainerPeerGroup.PriceAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableContainerPeerGroup.PriceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdContainerRow() As ProdContainerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ProdContainer_ContainerPeerGroup")),ProdContainerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ProdContainer_ContainerPeerGroup"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PeerGroupRow() As PeerGroupRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PeerGroup_ContainerPeerGroup")),PeerGroupRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PeerGroup_ContainerPeerGroup"))
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DetailProductAPLTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableDetailProductAPLType As DetailProductAPLTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDetailProductAPLType = CType(Me.Table,DetailProductAPLTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableDetailProductAPLType.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableDetailProductAPLType.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APLTypeCd() As String
            Get
                Return CType(Me(Me.tableDetailProductAPLType.APLTypeCdColumn),String)
            End Get
            Set
                Me(Me.tableDetailProductAPLType.APLTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailProductRow() As DetailProductRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_DetailProductAPLType_DetailProduct")),DetailProductRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_DetailProductAPLType_DetailProduct"))
            End Set
        End Property
        
    End Class
    
End Class
