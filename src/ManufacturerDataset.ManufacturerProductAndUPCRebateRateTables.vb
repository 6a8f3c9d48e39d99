' Two typed in-memory tables are nested in the dataset class: one holds manufacturer product rows
' keyed by Guid columns, with UPC, description and effective and end dates, and the other holds
' UPC rebate rate rows. Each table builds its columns once in InitClass and caches them in private
' fields. After the base class copies or restores the schema, InitVars re-binds those fields by
' column name. Row events from the base DataTable are re-raised as typed events carrying typed
' rows. GetTypedTableSchema gives XML serialization a schema type and adds the dataset schema to
' the caller's set unless a byte-identical copy is already registered.
Option Strict Off
Option Explicit On

Imports System.ComponentModel

Partial Public Class ManufacturerDataset
    Inherits Global.System.Data.DataSet

    Partial Public Class ManufacturerProductDataTable
        Inherits Global.System.Data.TypedTableBase(Of ManufacturerProductRow)

        ''' <summary>
        ''' Cached column references used by the typed accessors. InitClass assigns them when the
        ''' table is built, and InitVars assigns them again after Clone or deserialization, when the
        ''' base class has created the columns itself.
        ''' </summary>
        Private columnPCon_ID As Global.System.Data.DataColumn

        Private columnProd_ID As Global.System.Data.DataColumn

        ''' <summary>
        ''' Man_ID is the only Guid column that InitClass leaves nullable, so a product row can
        ''' exist with no parent manufacturer.
        ''' </summary>
        Private columnMan_ID As Global.System.Data.DataColumn

        ''' <summary>
        ''' UPC is nullable but limited to 17 characters by InitClass.
        ''' </summary>
        Private columnUPC As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        Private columnDP_ID As Global.System.Data.DataColumn

        Private columnEffectiveDt As Global.System.Data.DataColumn

        Private columnEndDt As Global.System.Data.DataColumn

        ''' <summary>
        ''' Typed wrappers over the DataTable row events. They are raised only from the On*
        ''' overrides below, and only when at least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ManufacturerProductRowChanged As ManufacturerProductRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ManufacturerProductRowDeleting As ManufacturerProductRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ManufacturerProductRowDeleted As ManufacturerProductRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddManufacturerProductRow(ByVal row As ManufacturerProductRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddManufacturerProductRow(ByVal PCon_ID As System.Guid, ByVal Prod_ID As System.Guid, ByVal parentManufacturerRowByManufacturer_ManufacturerProduct As ManufacturerRow, ByVal UPC As String, ByVal Description As String, ByVal DP_ID As System.Guid, ByVal EffectiveDt As System.DateTimeOffset, ByVal EndDt As System.DateTimeOffset) As ManufacturerProductRow
            Dim rowManufacturerProductRow As ManufacturerProductRow = CType(Me.NewRow,ManufacturerProductRow)
            ' Positions must match the column order set in InitClass, and slot 2 is Man_ID. A
            ' Nothing element in ItemArray gives that column its default value, which is DBNull
            ' because InitClass sets no DefaultValue.
            Dim columnValuesArray() As Object = New Object() {PCon_ID, Prod_ID, Nothing, UPC, Description, DP_ID, EffectiveDt, EndDt}
            If (Not (parentManufacturerRowByManufacturer_ManufacturerProduct) Is Nothing) Then
                ' Copies the value of the parent row's first column into Man_ID. If no parent is
                ' passed, Man_ID stays DBNull, which the column allows.
                columnValuesArray(2) = parentManufacturerRowByManufacturer_ManufacturerProduct(0)
            End If
            ' Assigning the whole ItemArray converts and checks each value against its column. For
            ' example, a 20-character Description fails here because of the 50-character limit.
            rowManufacturerProductRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with action Add, which reach the typed
            ' events through the overrides below.
            Me.Rows.Add(rowManufacturerProductRow)
            Return rowManufacturerProductRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ManufacturerProductDataTable = CType(MyBase.Clone,ManufacturerProductDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ManufacturerProductDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            columnPCon_ID = MyBase.Columns("PCon_ID")
            columnProd_ID = MyBase.Columns("Prod_ID")
            columnMan_ID = MyBase.Columns("Man_ID")
            columnUPC = MyBase.Columns("UPC")
            columnDescription = MyBase.Columns("Description")
            columnDP_ID = MyBase.Columns("DP_ID")
            columnEffectiveDt = MyBase.Columns("EffectiveDt")
            columnEndDt = MyBase.Columns("EndDt")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            columnPCon_ID = New Global.System.Data.DataColumn("PCon_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnPCon_ID)
            columnProd_ID = New Global.System.Data.DataColumn("Prod_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnProd_ID)
            columnMan_ID = New Global.System.Data.DataColumn("Man_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnMan_ID)
            columnUPC = New Global.System.Data.DataColumn("UPC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnUPC)
            columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnDescription)
            columnDP_ID = New Global.System.Data.DataColumn("DP_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnDP_ID)
            columnEffectiveDt = New Global.System.Data.DataColumn("EffectiveDt", GetType(System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnEffectiveDt)
            columnEndDt = New Global.System.Data.DataColumn("EndDt", GetType(System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnEndDt)
            ' Only Man_ID and UPC accept DBNull. Every other column must be set before the row is
            ' added.
            Me.columnPCon_ID.AllowDBNull = false
            Me.columnProd_ID.AllowDBNull = false
            ' A UPC string longer than 17 characters is rejected when assigned. A 17-character
            ' value is accepted and an 18-character one throws.
            Me.columnUPC.MaxLength = 17
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 50
            Me.columnDP_ID.AllowDBNull = false
            Me.columnEffectiveDt.AllowDBNull = false
            Me.columnEndDt.AllowDBNull = false
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewManufacturerProductRow() As ManufacturerProductRow
            Return CType(Me.NewRow,ManufacturerProductRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ManufacturerProductRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ManufacturerProductRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ManufacturerProductRowChangedEvent) Is Nothing) Then
                RaiseEvent ManufacturerProductRowChanged(Me, New ManufacturerProductRowChangeEvent(CType(e.Row,ManufacturerProductRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ManufacturerProductRowChangingEvent) Is Nothing) Then
                RaiseEvent ManufacturerProductRowChanging(Me, New ManufacturerProductRowChangeEvent(CType(e.Row,ManufacturerProductRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ManufacturerProductRowDeletedEvent) Is Nothing) Then
                RaiseEvent ManufacturerProductRowDeleted(Me, New ManufacturerProductRowChangeEvent(CType(e.Row,ManufacturerProductRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ManufacturerProductRowDeletingEvent) Is Nothing) Then
                RaiseEvent ManufacturerProductRowDeleting(Me, New ManufacturerProductRowChangeEvent(CType(e.Row,ManufacturerProductRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveManufacturerProductRow(ByVal row As ManufacturerProductRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is used only to read its namespace and serializable schema.
            Dim ds As ManufacturerDataset = New ManufacturerDataset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Allows zero or more lax-validated elements from the XSD namespace, where the inline
            ' schema of a serialized table appears.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Requires at least one diffgram element, which carries the row data. It is also
            ' processed laxly.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' The fixed values identify which dataset namespace and table class the XML belongs
            ' to.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ManufacturerProductDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The set may already hold a schema for this target namespace. Each such schema is
            ' serialized and compared byte by byte with the dataset schema, and a match returns
            ' the type without adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate so leftover bytes from a longer
                        ' earlier schema cannot affect the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch skips the byte comparison for that candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads a byte from each stream in step and stops at the first unequal
                            ' pair or when s1 runs out.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' s1 reaching its end is treated as a match, and the existing schema
                            ' is reused.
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
            ' No equal schema was found, or none existed for the namespace, so the dataset schema
            ' is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class UPCRebateRateDataTable
        Inherits Global.System.Data.TypedTableBase(Of UPCRebateRateRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New
            Me.TableName = "UPCRebateRate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DP_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDP_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RebateRtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebateRt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property InsertStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertStfpID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property InsertDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertDt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ModifyStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyStfpID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ModifyDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyDt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EffectiveDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffectiveDt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EndDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UPCRebateRateRow
            Get
                Return CType(Me.Rows(index),UPCRebateRateRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events for this table, following the same handler-check pattern as the
        ''' manufacturer product table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event UPCRebateRateRowChanging As UPCRebateRateRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event UPCRebateRateRowChanged As UPCRebateRateRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event UPCRebateRateRowDeleting As UPCRebateRateRowChangeEventHandler

    End Class

End Class
