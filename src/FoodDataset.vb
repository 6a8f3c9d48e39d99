' Loads and saves a food catalogue held in one typed DataSet, and defines the schema of its
' FoodCategory table. Each loader makes fresh table adapters, fills the matching tables on this
' instance and leaves the results in memory, so a caller loads first, edits rows, then calls a
' save method on the same instance. Both save methods push pending deletions first, ordered from
' child tables to parent tables, and then push inserts and edits from parents down to children.
' FoodCategoryDataTable fixes the column types, the nullability, two length limits and the ID
' primary key that every FoodCategory row must satisfy.
Option Strict Off
Option Explicit On

Partial Public Class FoodDataset
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Fills the three detail tables with the rows that belong to one DPId, using a new adapter for
    ''' each table. A DetailProduct row is meant to be edited in memory and then written back with
    ''' SaveDetailProduct.
    ''' </summary>
    Public Sub FillDetailproduct(ByVal DPId As Guid)

        ' The parent row is loaded first, and the peer-group and APL-type rows loaded after it
        ' relate to that same DPId.
        Dim dtad As New FoodDatasetTableAdapters.DetailProductTableAdapter
        dtad.GetDetailProduct(Me.DetailProduct, DPId)

        Dim dppgad As New FoodDatasetTableAdapters.DetailProductPeerGroupTableAdapter
        dppgad.GetDetailProductPeerGroups(Me.DetailProductPeerGroup, DPId)

        Dim dpapltad As New FoodDatasetTableAdapters.DetailProductAPLTypeTableAdapter
        ' The APL-type adapter is called through its method named GetDetailProductPeerGroups, with
        ' the same DPId as above, and the rows go into DetailProductAPLType.
        dpapltad.GetDetailProductPeerGroups(Me.DetailProductAPLType, DPId)

    End Sub

    ''' <summary>
    ''' Writes pending changes in the three detail tables only, in two passes: deletions from child
    ''' tables up to DetailProduct, then inserts and edits from DetailProduct down. Being
    ''' Overridable, a derived dataset can replace this order.
    ''' </summary>
    Public Overridable Sub SaveDetailProduct()
        Dim dtad As New FoodDatasetTableAdapters.DetailProductTableAdapter
        Dim dppgad As New FoodDatasetTableAdapters.DetailProductPeerGroupTableAdapter
        Dim dpapltad As New FoodDatasetTableAdapters.DetailProductAPLTypeTableAdapter

        ' DataTable.Select with no filter and no sort returns every row in the given state, and an
        ' empty array when there are none. Deleted rows are sent alone here so that they run
        ' before any inserts in other tables.
        Dim rows() As DataRow = Me.DetailProductAPLType.Select(Nothing, Nothing, DataViewRowState.Deleted)
        dpapltad.Update(rows)

        rows = Me.DetailProductPeerGroup.Select(Nothing, Nothing, DataViewRowState.Deleted)
        dppgad.Update(rows)

        ' DetailProduct deletions go last in this pass, after every APL-type and peer-group row
        ' that might point to them has been sent.
        rows = Me.DetailProduct.Select(Nothing, Nothing, DataViewRowState.Deleted)
        dtad.Update(rows)

        ' Added and modified rows follow. The parent DetailProduct goes first, so its children can
        ' be inserted against it.
        rows = Me.DetailProduct.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' ModifiedCurrent takes the current version of each edited row. Unchanged rows fall into
        ' neither state and are not sent.
        dtad.Update(rows)
        rows = Me.DetailProductPeerGroup.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        dppgad.Update(rows)
        rows = Me.DetailProductAPLType.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        dpapltad.Update(rows)


    End Sub

    ''' <summary>
    ''' Fills eight tables of this instance through a fresh adapter for each table and returns the
    ''' same instance typed as DataSet, not a copy. Rows already in a table are kept alongside the
    ''' newly loaded ones as far as the adapter's fill allows.
    ''' </summary>
    Public Function GetFoodDataset() As DataSet

        Dim foodcatad As New FoodDatasetTableAdapters.FoodCategoryTableAdapter()
        foodcatad.GetFoodCategories(Me.FoodCategory)

        Dim productad As New FoodDatasetTableAdapters.ProductTableAdapter()
        productad.GetProducts(Me.Product)

        Dim prodcontainerad As New FoodDatasetTableAdapters.ProdContainerTableAdapter()
        prodcontainerad.GetContainers(Me.ProdContainer)

        Dim containerpeergroupad As New FoodDatasetTableAdapters.ContainerPeerGroupTableAdapter()
        containerpeergroupad.GetContainerPeerGroups(Me.ContainerPeerGroup)

        Dim detailproductad As New FoodDatasetTableAdapters.DetailProductTableAdapter()
        ' This loads the DetailProduct rows for all products, whereas FillDetailproduct loads them
        ' for one DPId.
        detailproductad.GetDetailProducts(Me.DetailProduct)

        Dim manufacturerad As New FoodDatasetTableAdapters.ManufacturerTableAdapter()
        manufacturerad.GetManufacturers(Me.Manufacturer)

        Dim peergroupad As New FoodDatasetTableAdapters.PeerGroupTableAdapter()
        peergroupad.GetPeerGroups(Me.PeerGroup)

        Dim detailproductapltypead As New FoodDatasetTableAdapters.DetailProductAPLTypeTableAdapter()
        detailproductapltypead.GetDetailProductAPLTypes(Me.DetailProductAPLType)


        ' Returning Me means the caller and this object share the same tables, so edits through
        ' the returned reference reach SaveFoodDataset.
        Return Me

    End Function

    ''' <summary>
    ''' Saves the catalogue tables in a fixed order. Deletions run from the deepest child,
    ''' DetailProductAPLType, up to FoodCategory. Inserts and edits then run in the exact reverse,
    ''' FoodCategory first. Manufacturer is handled separately at the end, deletes then inserts and
    ''' edits. For example, a new FoodCategory with a new Product under it is inserted before that
    ''' Product row is sent.
    ''' </summary>
    Public Overridable Sub SaveFoodDataset()

        Dim foodcatad As New FoodDatasetTableAdapters.FoodCategoryTableAdapter()
        Dim prodcontainerad As New FoodDatasetTableAdapters.ProdContainerTableAdapter()
        Dim containerpeergroupad As New FoodDatasetTableAdapters.ContainerPeerGroupTableAdapter()
        Dim detailproductpeergroupad As New FoodDatasetTableAdapters.DetailProductPeerGroupTableAdapter()
        Dim manufacturerad As New FoodDatasetTableAdapters.ManufacturerTableAdapter()
        Dim detailproductad As New FoodDatasetTableAdapters.DetailProductTableAdapter()
        Dim productad As New FoodDatasetTableAdapters.ProductTableAdapter()
        Dim detailproductapltypead As New FoodDatasetTableAdapters.DetailProductAPLTypeTableAdapter()

        Dim rows() As System.Data.DataRow

        ' Deletion pass, in this order: APL types, detail peer groups, detail products, container
        ' peer groups, containers, products, then categories.
        rows = Me.DetailProductAPLType.Select(Nothing, Nothing, DataViewRowState.Deleted)
        detailproductapltypead.Update(rows)

        rows = Me.DetailProductPeerGroup.Select(Nothing, Nothing, DataViewRowState.Deleted)
        detailproductpeergroupad.Update(rows)

        rows = Me.DetailProduct.Select(Nothing, Nothing, DataViewRowState.Deleted)
        detailproductad.Update(rows)

        rows = Me.ContainerPeerGroup.Select(Nothing, Nothing, DataViewRowState.Deleted)
        containerpeergroupad.Update(rows)

        rows = Me.ProdContainer.Select(Nothing, Nothing, DataViewRowState.Deleted)
        prodcontainerad.Update(rows)

        rows = Me.Product.Select(Nothing, Nothing, DataViewRowState.Deleted)
        productad.Update(rows)

        rows = Me.FoodCategory.Select(Nothing, Nothing, DataViewRowState.Deleted)
        foodcatad.Update(rows)


        ' Insert-and-edit pass, reversed: categories, products, containers, container peer groups,
        ' detail products, detail peer groups, then APL types.
        rows = Me.FoodCategory.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        foodcatad.Update(rows)

        rows = Me.Product.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        productad.Update(rows)

        rows = Me.ProdContainer.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        prodcontainerad.Update(rows)

        rows = Me.ContainerPeerGroup.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        containerpeergroupad.Update(rows)

        rows = Me.DetailProduct.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        detailproductad.Update(rows)

        rows = Me.DetailProductPeerGroup.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        detailproductpeergroupad.Update(rows)

        rows = Me.DetailProductAPLType.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        detailproductapltypead.Update(rows)

        ' Manufacturer rows get their own delete pass and insert-and-edit pass after all other
        ' tables have been written.
        rows = Me.Manufacturer.Select(Nothing, Nothing, DataViewRowState.Deleted)
        manufacturerad.Update(rows)

        rows = Me.Manufacturer.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        manufacturerad.Update(rows)

    End Sub

    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoodCategoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoodCategoryRow)
        
        ''' <summary>
        ''' Each field keeps the DataColumn for one FoodCategory column, so the accessors need no
        ''' lookup by name. InitClass creates them when a table is built, and InitVars binds them
        ''' again by name after cloning or deserialization.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnCategoryNr As Global.System.Data.DataColumn
        
        Private columnFormulaIn As Global.System.Data.DataColumn
        
        Private columnExemptInfantFormulaIn As Global.System.Data.DataColumn
        
        Private columnMedicalFoodIn As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        Private columnCashValueVoucherIn As Global.System.Data.DataColumn
        
        Private columnEffectiveDt As Global.System.Data.DataColumn
        
        Private columnEndDt As Global.System.Data.DataColumn
        
        Private columnShortName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty FoodCategory table. InitClass runs between BeginInit and EndInit, so the
        ''' columns and constraints are added while the table is in its initializing state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoodCategory"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies naming and sizing settings from an existing table but no columns or rows. The
        ''' table must belong to a DataSet, because its settings are compared with the dataset's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's values. Otherwise the new table keeps its own default.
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
        
        ''' <summary>
        ''' Used when the table is deserialized. The base constructor rebuilds the columns from the
        ''' serialized data, and InitVars then points the cached column fields at them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Exposes the key column, for example to build filter expressions or bind controls without
        ''' writing the column name as a string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CategoryNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoryNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FormulaInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormulaIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExemptInfantFormulaInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExemptInfantFormulaIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedicalFoodInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicalFoodIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InsertStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InsertDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifyStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifyDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CashValueVoucherInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashValueVoucherIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EffectiveDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffectiveDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EndDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShortNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShortName
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the Rows collection, including rows marked deleted whose removal has
        ''' not been accepted yet. Browsable(false) keeps the property out of designer property
        ''' grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Gives typed access by position. An index outside 0 to Count minus 1 makes Rows throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoodCategoryRow
            Get
                Return CType(Me.Rows(index),FoodCategoryRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Declared with the FoodCategoryRowChangeEventHandler delegate, so handlers receive the
        ''' typed row rather than a plain DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FoodCategoryRowChanging As FoodCategoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FoodCategoryRowChanged As FoodCategoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FoodCategoryRowDeleting As FoodCategoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FoodCategoryRowDeleted As FoodCategoryRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller has already built, normally one from NewFoodCategoryRow. The
        ''' constraints from InitClass are checked when the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFoodCategoryRow(ByVal row As FoodCategoryRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from fourteen values, appends it and returns it. A duplicate ID makes
        ''' Rows.Add throw, and a Name over 60 characters or a ShortName over 20 fails when
        ''' ItemArray is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFoodCategoryRow(ByVal ID As System.Guid, ByVal Name As String, ByVal CategoryNr As Byte, ByVal FormulaIn As Boolean, ByVal ExemptInfantFormulaIn As Boolean, ByVal MedicalFoodIn As Boolean, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date, ByVal CashValueVoucherIn As Boolean, ByVal EffectiveDt As System.DateTimeOffset, ByVal EndDt As System.DateTimeOffset, ByVal ShortName As String) As FoodCategoryRow
            Dim rowFoodCategoryRow As FoodCategoryRow = CType(Me.NewRow,FoodCategoryRow)
            ' The array order must match the column order in InitClass: index 0 is ID, 1 is Name,
            ' and so on up to index 13, ShortName. Swapping two arguments of the same type, such
            ' as InsertDt and ModifyDt, is not caught.
            Dim columnValuesArray() As Object = New Object() {ID, Name, CategoryNr, FormulaIn, ExemptInfantFormulaIn, MedicalFoodIn, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, CashValueVoucherIn, EffectiveDt, EndDt, ShortName}
            rowFoodCategoryRow.ItemArray = columnValuesArray
            ' The row is attached only after all values are set, so it is checked once against the
            ' non-null rules and the primary key.
            Me.Rows.Add(rowFoodCategoryRow)
            Return rowFoodCategoryRow
        End Function
        
        ''' <summary>
        ''' Uses the primary key set up in InitClass and returns Nothing when no row has that ID.
        ''' Rows.Find needs that key to be present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As FoodCategoryRow
            Return CType(Me.Rows.Find(New Object() {ID}),FoodCategoryRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema through CreateInstance. InitVars is then needed because
        ''' otherwise the clone's cached column fields would still be empty or would point at the
        ''' source table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoodCategoryDataTable = CType(MyBase.Clone,FoodCategoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base methods such as Clone create this typed table instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoodCategoryDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the cached fields to columns that already exist, looking them up by name. If a
        ''' column name here differs from InitClass, the matching field becomes Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnCategoryNr = MyBase.Columns("CategoryNr")
            Me.columnFormulaIn = MyBase.Columns("FormulaIn")
            Me.columnExemptInfantFormulaIn = MyBase.Columns("ExemptInfantFormulaIn")
            Me.columnMedicalFoodIn = MyBase.Columns("MedicalFoodIn")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
            Me.columnCashValueVoucherIn = MyBase.Columns("CashValueVoucherIn")
            Me.columnEffectiveDt = MyBase.Columns("EffectiveDt")
            Me.columnEndDt = MyBase.Columns("EndDt")
            Me.columnShortName = MyBase.Columns("ShortName")
        End Sub
        
        ''' <summary>
        ''' Defines the schema: fourteen columns in a fixed order, a unique primary key on ID,
        ''' non-null rules and the two string length limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnCategoryNr = New Global.System.Data.DataColumn("CategoryNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryNr)
            Me.columnFormulaIn = New Global.System.Data.DataColumn("FormulaIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormulaIn)
            Me.columnExemptInfantFormulaIn = New Global.System.Data.DataColumn("ExemptInfantFormulaIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExemptInfantFormulaIn)
            Me.columnMedicalFoodIn = New Global.System.Data.DataColumn("MedicalFoodIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalFoodIn)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            Me.columnCashValueVoucherIn = New Global.System.Data.DataColumn("CashValueVoucherIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashValueVoucherIn)
            Me.columnEffectiveDt = New Global.System.Data.DataColumn("EffectiveDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveDt)
            Me.columnEndDt = New Global.System.Data.DataColumn("EndDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDt)
            Me.columnShortName = New Global.System.Data.DataColumn("ShortName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortName)
            ' Passing True to UniqueConstraint makes ID the table's primary key, which is what
            ' FindByID and Rows.Find rely on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' ID, Name, CategoryNr, FormulaIn, the four audit columns, EffectiveDt, EndDt and
            ' ShortName are required. ExemptInfantFormulaIn, MedicalFoodIn and CashValueVoucherIn
            ' may hold DBNull.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnName.AllowDBNull = false
            ' Name is limited to 60 characters and ShortName, further down, to 20. A longer string
            ' is refused when it is assigned.
            Me.columnName.MaxLength = 60
            Me.columnCategoryNr.AllowDBNull = false
            Me.columnFormulaIn.AllowDBNull = false
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
            Me.columnEffectiveDt.AllowDBNull = false
            Me.columnEndDt.AllowDBNull = false
            Me.columnShortName.AllowDBNull = false
            Me.columnShortName.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has this table's schema. It must be filled in and passed to
        ''' AddFoodCategoryRow before it becomes part of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFoodCategoryRow() As FoodCategoryRow
            Return CType(Me.NewRow,FoodCategoryRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this, so every row the table creates is a FoodCategoryRow and the CType
        ''' casts elsewhere in this class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoodCategoryRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type it holds, for example when it sizes typed row
        ''' arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoodCategoryRow)
        End Function
        
    End Class

End Class
