' Defines a typed DataSet whose nested manufacturer table fixes a 26-column schema and hands out
' strongly typed rows. InitClass builds the columns in a fixed order, makes ID the primary key and
' sets null and length rules, while InitVars finds the same columns again by name after Clone so
' the cached column fields point at the copy's columns. Every row is created through
' NewRowFromBuilder, which is why the typed add, indexer, find and remove members can cast rows to
' ManufacturerRow. The row-change overrides pass base DataTable events on as typed ManufacturerRow
' events. GetTypedTableSchema supplies the XML schema type used when the table is serialized, and
' adds the dataset schema to the caller's schema set unless a byte-identical copy is already
' there, while ManufacturerContainerDataTable names itself and runs its own column setup when
' constructed.
Partial Public Class ManufacturerDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ManufacturerDataTable
        Inherits Global.System.Data.TypedTableBase(Of ManufacturerRow)
        
        ''' <summary>
        ''' Each column field caches the DataColumn built in InitClass, and InitVars reassigns every
        ''' one of them by name. Adding a column therefore needs a field, an InitClass entry and an
        ''' InitVars entry, or a cloned table won't rebind it.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnContactTitle As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnBusinessAreaCode As Global.System.Data.DataColumn
        
        Private columnBusinessPhoneNr As Global.System.Data.DataColumn
        
        Private columnBusinessPhoneExt As Global.System.Data.DataColumn
        
        Private columnFaxAreaCode As Global.System.Data.DataColumn
        
        Private columnFaxPhoneNr As Global.System.Data.DataColumn
        
        Private columnEmailAddress As Global.System.Data.DataColumn
        
        Private columnContactNm As Global.System.Data.DataColumn
        
        Private columnAttentionNm As Global.System.Data.DataColumn
        
        Private columnStreetAddrLine1 As Global.System.Data.DataColumn
        
        Private columnStreetAddrLine2 As Global.System.Data.DataColumn
        
        Private columnSuite As Global.System.Data.DataColumn
        
        Private columnPOBox As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnZipCode As Global.System.Data.DataColumn
        
        Private columnZipPlus4 As Global.System.Data.DataColumn
        
        Private columnCountyNm As Global.System.Data.DataColumn
        
        Private columnComment As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column accessors return the cached field as is, so if InitVars found no column with the
        ''' expected name the accessor returns Nothing rather than throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOBox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZipPlus4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipPlus4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountyNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountyNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment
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
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that haven't been accepted yet, so after
                ' deleting 2 of 10 rows it still returns 10 until AcceptChanges runs.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ManufacturerRow
            Get
                ' The cast holds because NewRowFromBuilder makes every row in this table a
                ' ManufacturerRow. An index outside 0 to Count - 1 throws from the Rows
                ' collection.
                Return CType(Me.Rows(index),ManufacturerRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the OnRow overrides below, after the base DataTable
        ''' event has fired. Each one carries the row cast to ManufacturerRow together with the
        ''' DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ManufacturerRowChanging As ManufacturerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ManufacturerRowChanged As ManufacturerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ManufacturerRowDeleting As ManufacturerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ManufacturerRowDeleted As ManufacturerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddManufacturerRow(ByVal row As ManufacturerRow)
            ' Rows.Add rejects a row that already belongs to a table and enforces the ID key, so a
            ' duplicate ID throws and the row is not added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddManufacturerRow( _
                    ByVal ID As System.Guid,  _
                    ByVal ContactTitle As String,  _
                    ByVal Name As String,  _
                    ByVal BusinessAreaCode As String,  _
                    ByVal BusinessPhoneNr As String,  _
                    ByVal BusinessPhoneExt As String,  _
                    ByVal FaxAreaCode As String,  _
                    ByVal FaxPhoneNr As String,  _
                    ByVal EmailAddress As String,  _
                    ByVal ContactNm As String,  _
                    ByVal AttentionNm As String,  _
                    ByVal StreetAddrLine1 As String,  _
                    ByVal StreetAddrLine2 As String,  _
                    ByVal Suite As String,  _
                    ByVal POBox As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal ZipCode As String,  _
                    ByVal ZipPlus4 As String,  _
                    ByVal CountyNm As String,  _
                    ByVal Comment As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal Status As String) As ManufacturerRow
            ' NewRow returns a detached row that already has this table's schema. It only joins
            ' the table at Rows.Add below.
            Dim rowManufacturerRow As ManufacturerRow = CType(Me.NewRow,ManufacturerRow)
            ' Values are matched by position: element 0 fills ID and element 25 fills Status,
            ' which is the order InitClass adds the columns. Reordering either list moves strings
            ' into the wrong columns with no error, and it fails only where Guid or Date types
            ' clash.
            Dim columnValuesArray() As Object = New Object() {ID, ContactTitle, Name, BusinessAreaCode, BusinessPhoneNr, BusinessPhoneExt, FaxAreaCode, FaxPhoneNr, EmailAddress, ContactNm, AttentionNm, StreetAddrLine1, StreetAddrLine2, Suite, POBox, City, State, ZipCode, ZipPlus4, CountyNm, Comment, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, Status}
            ' Assigning ItemArray converts each value to its column's type. A value that can't be
            ' converted throws here, before the row reaches the table.
            rowManufacturerRow.ItemArray = columnValuesArray
            ' Adding the row checks the primary key and the AllowDBNull rules. On failure the
            ' exception propagates and the table is left unchanged.
            Me.Rows.Add(rowManufacturerRow)
            Return rowManufacturerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As ManufacturerRow
            ' Find takes one value per primary-key column, and ID is the only key column, so it is
            ' wrapped in a one-element array. The result is Nothing when no row has that ID.
            ' Without the primary key set in InitClass, Find would throw instead.
            Return CType(Me.Rows.Find(New Object() {ID}),ManufacturerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance and copies the schema,
            ' but no rows, so the result can be cast back to the typed class.
            Dim cln As ManufacturerDataTable = CType(MyBase.Clone,ManufacturerDataTable)
            ' The copied columns are new DataColumn objects, so InitVars looks them up by name to
            ' make the copy's fields refer to its own columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a fresh table of the same kind, for
            ' example in Clone. That keeps copies typed as ManufacturerDataTable.
            Return New ManufacturerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups are by exact column name. The DataColumnCollection indexer returns Nothing
            ' for an unknown name, so renaming a column in InitClass without renaming it here
            ' leaves the field Nothing.
            Me.columnID = MyBase.Columns("ID")
            Me.columnContactTitle = MyBase.Columns("ContactTitle")
            Me.columnName = MyBase.Columns("Name")
            Me.columnBusinessAreaCode = MyBase.Columns("BusinessAreaCode")
            Me.columnBusinessPhoneNr = MyBase.Columns("BusinessPhoneNr")
            Me.columnBusinessPhoneExt = MyBase.Columns("BusinessPhoneExt")
            Me.columnFaxAreaCode = MyBase.Columns("FaxAreaCode")
            Me.columnFaxPhoneNr = MyBase.Columns("FaxPhoneNr")
            Me.columnEmailAddress = MyBase.Columns("EmailAddress")
            Me.columnContactNm = MyBase.Columns("ContactNm")
            Me.columnAttentionNm = MyBase.Columns("AttentionNm")
            Me.columnStreetAddrLine1 = MyBase.Columns("StreetAddrLine1")
            Me.columnStreetAddrLine2 = MyBase.Columns("StreetAddrLine2")
            Me.columnSuite = MyBase.Columns("Suite")
            Me.columnPOBox = MyBase.Columns("POBox")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnZipPlus4 = MyBase.Columns("ZipPlus4")
            Me.columnCountyNm = MyBase.Columns("CountyNm")
            Me.columnComment = MyBase.Columns("Comment")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
            Me.columnStatus = MyBase.Columns("Status")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Adding the columns in this order fixes their ordinal positions, from ID at 0 to
            ' Status at 25. AddManufacturerRow relies on that order for its positional ItemArray.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnContactTitle = New Global.System.Data.DataColumn("ContactTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactTitle)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnBusinessAreaCode = New Global.System.Data.DataColumn("BusinessAreaCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessAreaCode)
            Me.columnBusinessPhoneNr = New Global.System.Data.DataColumn("BusinessPhoneNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessPhoneNr)
            Me.columnBusinessPhoneExt = New Global.System.Data.DataColumn("BusinessPhoneExt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessPhoneExt)
            Me.columnFaxAreaCode = New Global.System.Data.DataColumn("FaxAreaCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxAreaCode)
            Me.columnFaxPhoneNr = New Global.System.Data.DataColumn("FaxPhoneNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxPhoneNr)
            Me.columnEmailAddress = New Global.System.Data.DataColumn("EmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailAddress)
            Me.columnContactNm = New Global.System.Data.DataColumn("ContactNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactNm)
            Me.columnAttentionNm = New Global.System.Data.DataColumn("AttentionNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttentionNm)
            Me.columnStreetAddrLine1 = New Global.System.Data.DataColumn("StreetAddrLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreetAddrLine1)
            Me.columnStreetAddrLine2 = New Global.System.Data.DataColumn("StreetAddrLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreetAddrLine2)
            Me.columnSuite = New Global.System.Data.DataColumn("Suite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuite)
            Me.columnPOBox = New Global.System.Data.DataColumn("POBox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOBox)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnZipPlus4 = New Global.System.Data.DataColumn("ZipPlus4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipPlus4)
            Me.columnCountyNm = New Global.System.Data.DataColumn("CountyNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountyNm)
            Me.columnComment = New Global.System.Data.DataColumn("Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            ' The final True makes this unique constraint the table's primary key on ID, which
            ' FindByID depends on. Adding a second row with the same Guid throws a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' ID may not be DBNull and must be unique; Unique restates the rule already enforced
            ' by the constraint above.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' MaxLength limits the character count of a string value. For example State allows 2
            ' characters, so a 3-character value is rejected, while ZipCode allows 5 and ZipPlus4
            ' allows 4.
            Me.columnContactTitle.MaxLength = 30
            ' Name is the only required text column besides Status. All other text columns, apart
            ' from these two, accept DBNull.
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 50
            Me.columnBusinessAreaCode.MaxLength = 3
            Me.columnBusinessPhoneNr.MaxLength = 7
            Me.columnBusinessPhoneExt.MaxLength = 5
            Me.columnFaxAreaCode.MaxLength = 3
            Me.columnFaxPhoneNr.MaxLength = 7
            Me.columnEmailAddress.MaxLength = 50
            Me.columnContactNm.MaxLength = 40
            Me.columnAttentionNm.MaxLength = 40
            Me.columnStreetAddrLine1.MaxLength = 30
            Me.columnStreetAddrLine2.MaxLength = 30
            Me.columnSuite.MaxLength = 5
            Me.columnPOBox.MaxLength = 10
            Me.columnCity.MaxLength = 30
            Me.columnState.MaxLength = 2
            Me.columnZipCode.MaxLength = 5
            Me.columnZipPlus4.MaxLength = 4
            Me.columnCountyNm.MaxLength = 13
            Me.columnComment.MaxLength = 900
            ' The insert and modify columns and Status must all have values, so a row built with
            ' NewManufacturerRow needs them set before it can be added.
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            ' Status holds at most a single character.
            Me.columnStatus.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewManufacturerRow() As ManufacturerRow
            ' The cast holds because the base NewRow builds its row through NewRowFromBuilder. The
            ' returned row is detached until it is passed to AddManufacturerRow.
            Return CType(Me.NewRow,ManufacturerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This is the single place where rows are built, so every row created for this table
            ' is a ManufacturerRow.
            Return New ManufacturerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use, for example when it builds arrays of
            ' rows.
            Return GetType(ManufacturerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers are notified before
            ' typed ones. The typed event is raised only when a handler is attached, which avoids
            ' allocating event arguments otherwise.
            MyBase.OnRowChanged(e)
            If (Not (Me.ManufacturerRowChangedEvent) Is Nothing) Then
                RaiseEvent ManufacturerRowChanged(Me, New ManufacturerRowChangeEvent(CType(e.Row,ManufacturerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The changing and deleting events fire before the change is applied. An exception
            ' thrown by a handler propagates out and stops the pending change.
            MyBase.OnRowChanging(e)
            If (Not (Me.ManufacturerRowChangingEvent) Is Nothing) Then
                RaiseEvent ManufacturerRowChanging(Me, New ManufacturerRowChangeEvent(CType(e.Row,ManufacturerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' By the time this event fires the row is already in the Deleted state, so handlers
            ' reading its current values will get an error. They must read the original version
            ' instead.
            If (Not (Me.ManufacturerRowDeletedEvent) Is Nothing) Then
                RaiseEvent ManufacturerRowDeleted(Me, New ManufacturerRowChangeEvent(CType(e.Row,ManufacturerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ManufacturerRowDeletingEvent) Is Nothing) Then
                RaiseEvent ManufacturerRowDeleting(Me, New ManufacturerRowChangeEvent(CType(e.Row,ManufacturerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveManufacturerRow(ByVal row As ManufacturerRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted. No pending delete remains for later change tracking, unlike calling Delete
            ' on the row.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' This is the schema provider method that XML serialization calls to describe the
            ' table. It returns a complex type instead of the full column layout.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As ManufacturerDataset = New ManufacturerDataset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows any number of elements, zero or more, from the XML Schema
            ' namespace, with lax validation. This leaves room for an inline schema.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' is where the serialized row data appears.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName attributes let a reader match the XML back to
            ' this dataset and to this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ManufacturerDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema set may already hold a schema with the same target namespace. The dataset
            ' schema is then added only if none of those schemas is byte-identical to it.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1, and each candidate schema is
                    ' then written into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each write so that leftover bytes from an earlier,
                        ' longer schema can't affect the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths can't match, so only equal-length schemas
                        ' are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop advances while the bytes agree. For two 1200-byte schemas
                            ' that first differ at byte 40, it stops with s1.Position at 40, not
                            ' at 1200.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The identical
                            ' schema is already registered, so the type is returned without adding
                            ' a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no schema with that namespace exists or none matched byte for
            ' byte. Either way the dataset schema is added to the set before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ManufacturerContainerDataTable
        Inherits Global.System.Data.TypedTableBase(Of ManufacturerContainerRow)
        
        Private columnPCon_ID As Global.System.Data.DataColumn
        
        Private columnProd_ID As Global.System.Data.DataColumn
        
        Private columnFIDc As Global.System.Data.DataColumn
        
        Private columnMan_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The base constructor runs first. The table name is then set before the columns are
            ' built.
            MyBase.New
            ' This is the name the table uses within its dataset and when it is written to XML.
            Me.TableName = "ManufacturerContainer"
            ' BeginInit and EndInit put this class's InitClass column setup inside an
            ' initialization block. EndInit then completes any setup that was put off while the
            ' block was open.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
