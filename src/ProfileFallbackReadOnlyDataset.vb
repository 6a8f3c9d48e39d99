' A typed DataSet that holds a single table of profile fallback rows, each keyed by a Guid ID and
' carrying four required Byte values (MinAge, MaxAge, Order, Fallback). The outer class builds the
' table in InitClass and caches it in a field. InitVars re-reads that field, and the table's
' column fields, from the Tables collection whenever the schema may have been replaced: after
' deserialization, cloning, an XML read, or a table removal reported to SchemaChanged. The table
' class turns DataTable row notifications into typed events, and each row reads its columns
' through the column fields cached on its parent table, so those fields must stay bound.
' FillProfileFallbacksReadOnly passes the table to a table adapter to load it. The two shared
' schema methods register the dataset's XSD in a schema set unless a same-namespace schema already
' there compares as matching.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ProfileFallbackReadOnlyDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ProfileFallbackReadOnlyDataset
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the typed table that the ProfileFallbackReadOnly property returns.
    ''' InitClass sets it and InitVars resets it. It becomes Nothing when no table with that name is
    ''' in Tables, for example after SchemaChanged reacts to a removal.
    ''' </summary>
    Private tableProfileFallbackReadOnly As ProfileFallbackReadOnlyDataTable
    
    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode. It starts as IncludeSchema,
    ''' InitClass sets it to IncludeSchema again, and Clone copies it explicitly.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the table and its settings are added as one
        ' initialization step.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the table, so that addition never
        ' reaches SchemaChanged. SchemaChanged reacts only to removals in any case.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base constructor not to build the schema, which leaves the two
        ' branches below to rebuild it.
        MyBase.New(info, context, false)
        ' Binary path: the base has already restored the tables, and the typed table's own
        ' serialization constructor binds its columns. InitVars(false) therefore only rebinds the
        ' table field and skips the column rebinding.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML path: the schema comes in as a string stored under the "XmlSchema" key. The row data
        ' is read later by GetSerializationData.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first read into a scratch DataSet. The typed table is
        ' then created from it and populated by Merge, so this instance ends up holding the typed
        ' table class rather than a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ProfileFallbackReadOnly")) Is Nothing) Then
                ' The Friend table constructor copies only the table-level settings. The columns
                ' and constraints arrive through the Merge call below.
                MyBase.Tables.Add(New ProfileFallbackReadOnlyDataTable(ds.Tables("ProfileFallbackReadOnly")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' Dataset-level properties are copied before the merge, so the merge runs under the
            ' incoming CaseSensitive, Locale and EnforceConstraints settings.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create in the empty typed table the columns
            ' and constraints it lacks. The false argument means the merge does not preserve
            ' changes.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Rebinds the table field and its column fields to the objects the merge just built.
            Me.InitVars
        Else
            ' Other modes read the schema string straight into this instance instead of going
            ' through a scratch copy.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' The data must be loaded after the schema is in place. Calling this before the branches
        ' above would leave no columns to receive the rows.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so the table additions made during deserialization do not
        ' reach SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProfileFallbackReadOnly() As ProfileFallbackReadOnlyDataTable
        Get
            ' Can return Nothing if the table was removed, or if deserialized input had no table
            ' of that name.
            Return Me.tableProfileFallbackReadOnly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows the base property only to hide it from designer serialization. It returns
            ' the same collection.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The base DataSet calls this override when it needs a fresh typed schema. It repeats the
        ' constructor's setup but does not attach the schema-change handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast relies on the base Clone creating an instance of this derived type. InitVars
        ' then points the clone's cached fields at the tables the clone actually holds.
        Dim cln As ProfileFallbackReadOnlyDataset = CType(MyBase.Clone,ProfileFallbackReadOnlyDataset)
        cln.InitVars
        ' The mode lives in a plain field of this class, so it has to be copied by hand.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False stops designers from persisting Tables, because InitClass rebuilds it on
        ' every construction.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations are not persisted for the same reason as Tables. This dataset defines no
        ' relations of its own.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Entry point for IXmlSerializable reads. With IncludeSchema, the incoming XML carries
        ' both schema and data, so it is loaded into a scratch DataSet and merged, as in the
        ' serialization constructor.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes every table. That removal raises SchemaChanged, whose InitVars sets
            ' the table field to Nothing until the InitVars call below runs.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ProfileFallbackReadOnly")) Is Nothing) Then
                ' If the XML holds no table with this name, no typed table is added back after the
                ' Reset.
                MyBase.Tables.Add(New ProfileFallbackReadOnlyDataTable(ds.Tables("ProfileFallbackReadOnly")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Unlike the constructor path, this merge also brings in rows, because ds.ReadXml
            ' loaded data together with the schema.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' In other modes the XML is read into the existing schema, and the fields are then
            ' rebound.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back to produce an XmlSchema object for XML
        ' serialization.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound because the reader starts at the current position, which is
        ' at the end after the write.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Rebinds the table field and the table's own column fields.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A missing table yields Nothing. A table with this name that is not the typed class makes
        ' the CType call throw InvalidCastException.
        Me.tableProfileFallbackReadOnly = CType(MyBase.Tables("ProfileFallbackReadOnly"),ProfileFallbackReadOnlyDataTable)
        ' Only the binary deserialization path passes False, because there the table has already
        ' bound its columns.
        If (initTable = true) Then
            If (Not (Me.tableProfileFallbackReadOnly) Is Nothing) Then
                Me.tableProfileFallbackReadOnly.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' These fixed values define the dataset name and XML namespace that serialization and
        ' GetTypedDataSetSchema expose.
        Me.DataSetName = "ProfileFallbackReadOnlyDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ProfileFallbackReadOnlyDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table constructor builds all five columns and the ID key, so the dataset is fully
        ' shaped once this line runs.
        Me.tableProfileFallbackReadOnly = New ProfileFallbackReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableProfileFallbackReadOnly)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProfileFallbackReadOnly() As Boolean
        ' Keeps designers from persisting the table property separately from the dataset.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind, for example Tables.Remove, Tables.Clear or Reset, which
        ' leave the field as Nothing. A table added later is not picked up until InitVars runs
        ' again.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Named by XmlSchemaProviderAttribute. A fresh instance is created only so its namespace
        ' and XSD can be read.
        Dim ds As ProfileFallbackReadOnlyDataset = New ProfileFallbackReadOnlyDataset()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The returned complex type is a sequence holding one wildcard element in the dataset's
        ' namespace. The real structure lives in the XSD registered below.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A schema set can already hold a schema for this namespace, for example from an earlier
        ' call. This block looks for a matching one so the same schema is not added twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this dataset's schema bytes and is written once. s2 is refilled for
                ' each candidate.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncating s2 keeps bytes from the previous candidate from trailing after
                    ' the new one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Candidates of different length are skipped without a byte comparison. For
                    ' example, 1200 bytes against 1180 bytes moves on to the next schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop reads byte pairs until s1 is exhausted or a pair differs. The
                        ' empty body is intentional, because the condition itself advances both
                        ' streams.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match, so the method returns the type
                        ' without adding the schema again.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed on every exit, including the early Return inside the
                ' loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is not in the set or no candidate matched. The schema is
        ' added, and the same type object is returned either way.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Creates a new table adapter for each call and passes it this dataset's table. If the table
    ''' has been removed from Tables, the argument passed is Nothing.
    ''' </summary>
    Public Sub FillProfileFallbacksReadOnly()
        Dim fbta As New ProfileFallbackReadOnlyDatasetTableAdapters.ProfileFallbackReadOnlyTableAdapter
        fbta.GetProfileFallbacks(Me.ProfileFallbackReadOnly)
    End Sub
    
    ''' <summary>
    ''' Handler signature shared by the four typed row events on the table class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ProfileFallbackReadOnlyRowChangeEventHandler(ByVal sender As Object, ByVal e As ProfileFallbackReadOnlyRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ProfileFallbackReadOnlyDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProfileFallbackReadOnlyRow)
        
        ''' <summary>
        ''' Cached column objects that the row properties use to index values. InitClass binds them
        ''' when the table is created, and InitVars binds them after deserialization or cloning.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnMinAge As Global.System.Data.DataColumn
        
        Private columnMaxAge As Global.System.Data.DataColumn
        
        Private columnOrder As Global.System.Data.DataColumn
        
        Private columnFallback As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name must match the key that the dataset's InitVars and XML paths look up, or
            ' the typed field would not find this table.
            Me.TableName = "ProfileFallbackReadOnly"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Used only with a source table that belongs to a DataSet. table.DataSet is
            ' dereferenced below, so a standalone table would throw NullReferenceException.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' dataset's value. Otherwise the new table inherits them from whatever dataset it
            ' joins.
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores the columns from the serialized data, and InitVars binds the
            ' cached fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FallbackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFallback
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count. It is exposed so the typed table has its own Count.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProfileFallbackReadOnlyRow
            Get
                ' The cast holds because NewRowFromBuilder makes every row of this table a
                ' ProfileFallbackReadOnlyRow. An index outside 0 to Count-1 throws.
                Return CType(Me.Rows(index),ProfileFallbackReadOnlyRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events are raised only from the OnRow overrides below, and only when at least
        ''' one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProfileFallbackReadOnlyRowChanging As ProfileFallbackReadOnlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProfileFallbackReadOnlyRowChanged As ProfileFallbackReadOnlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProfileFallbackReadOnlyRowDeleting As ProfileFallbackReadOnlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProfileFallbackReadOnlyRowDeleted As ProfileFallbackReadOnlyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddProfileFallbackReadOnlyRow(ByVal row As ProfileFallbackReadOnlyRow)
            ' The row must come from NewProfileFallbackReadOnlyRow on this table. A row that
            ' belongs to another table is rejected by Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddProfileFallbackReadOnlyRow(ByVal ID As System.Guid, ByVal MinAge As Byte, ByVal MaxAge As Byte, ByVal Order As Byte, ByVal Fallback As Byte) As ProfileFallbackReadOnlyRow
            Dim rowProfileFallbackReadOnlyRow As ProfileFallbackReadOnlyRow = CType(Me.NewRow,ProfileFallbackReadOnlyRow)
            ' The array order must match the column order set in InitClass: ID, MinAge, MaxAge,
            ' Order, Fallback. Moving a column there without changing this line would put values
            ' in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {ID, MinAge, MaxAge, Order, Fallback}
            rowProfileFallbackReadOnlyRow.ItemArray = columnValuesArray
            ' While constraints are enforced, adding a second row with an ID already present fails
            ' the ID unique constraint, and the row is not added.
            Me.Rows.Add(rowProfileFallbackReadOnlyRow)
            Return rowProfileFallbackReadOnlyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As ProfileFallbackReadOnlyRow
            ' Find works only because the constraint built in InitClass makes ID the primary key.
            ' It returns Nothing when no row has that Guid.
            Return CType(Me.Rows.Find(New Object() {ID}),ProfileFallbackReadOnlyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance, so the cast succeeds.
            ' InitVars then points the copy's column fields at its own columns rather than leaving
            ' them unbound.
            Dim cln As ProfileFallbackReadOnlyDataTable = CType(MyBase.Clone,ProfileFallbackReadOnlyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone create this typed class instead of a plain
            ' DataTable.
            Return New ProfileFallbackReadOnlyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. A missing column leaves its field as Nothing, and the
            ' matching row property then fails.
            Me.columnID = MyBase.Columns("ID")
            Me.columnMinAge = MyBase.Columns("MinAge")
            Me.columnMaxAge = MyBase.Columns("MaxAge")
            Me.columnOrder = MyBase.Columns("Order")
            Me.columnFallback = MyBase.Columns("Fallback")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnMinAge = New Global.System.Data.DataColumn("MinAge", GetType(Global.System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAge)
            Me.columnMaxAge = New Global.System.Data.DataColumn("MaxAge", GetType(Global.System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxAge)
            Me.columnOrder = New Global.System.Data.DataColumn("Order", GetType(Global.System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrder)
            Me.columnFallback = New Global.System.Data.DataColumn("Fallback", GetType(Global.System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFallback)
            ' The final True marks this unique constraint as the primary key on ID, which
            ' Rows.Find in FindByID requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' None of the five columns accepts DBNull. A row added with any value unset is
            ' rejected with a NoNullAllowedException.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnMinAge.AllowDBNull = false
            Me.columnMaxAge.AllowDBNull = false
            Me.columnOrder.AllowDBNull = false
            Me.columnFallback.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewProfileFallbackReadOnlyRow() As ProfileFallbackReadOnlyRow
            ' Returns a detached row whose columns are still DBNull. Set all five properties, then
            ' pass it to AddProfileFallbackReadOnlyRow.
            Return CType(Me.NewRow,ProfileFallbackReadOnlyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Ensures that every row this table creates is the typed row class, which the casts
            ' elsewhere in this class depend on.
            Return New ProfileFallbackReadOnlyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProfileFallbackReadOnlyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first, so plain RowChanged handlers fire before the typed event. For
            ' an added row, e.Action is Add and is passed through unchanged.
            MyBase.OnRowChanged(e)
            If (Not (Me.ProfileFallbackReadOnlyRowChangedEvent) Is Nothing) Then
                RaiseEvent ProfileFallbackReadOnlyRowChanged(Me, New ProfileFallbackReadOnlyRowChangeEvent(CType(e.Row,ProfileFallbackReadOnlyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged. A handler that throws here stops the pending change.
            MyBase.OnRowChanging(e)
            If (Not (Me.ProfileFallbackReadOnlyRowChangingEvent) Is Nothing) Then
                RaiseEvent ProfileFallbackReadOnlyRowChanging(Me, New ProfileFallbackReadOnlyRowChangeEvent(CType(e.Row,ProfileFallbackReadOnlyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after a row has been deleted. The row's current values may no longer be
            ' readable at that point.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProfileFallbackReadOnlyRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProfileFallbackReadOnlyRowDeleted(Me, New ProfileFallbackReadOnlyRowChangeEvent(CType(e.Row,ProfileFallbackReadOnlyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete takes effect, so handlers can still read the row.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProfileFallbackReadOnlyRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProfileFallbackReadOnlyRowDeleting(Me, New ProfileFallbackReadOnlyRowChangeEvent(CType(e.Row,ProfileFallbackReadOnlyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveProfileFallbackReadOnlyRow(ByVal row As ProfileFallbackReadOnlyRow)
            ' Rows.Remove takes the row out of the collection at once, rather than marking it
            ' Deleted as DataRow.Delete does.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ProfileFallbackReadOnlyDataset = New ProfileFallbackReadOnlyDataset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' In XmlSchemaParticle, Decimal.MaxValue stands for unbounded occurrences.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The fixed attribute names the typed table class, so a reader of the schema can tell
            ' which table type to build.
            attribute2.FixedValue = "ProfileFallbackReadOnlyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same duplicate check as in GetTypedDataSetSchema. It registers the dataset's
            ' schema, not a table-only schema.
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ProfileFallbackReadOnlyRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed parent table, cached at construction so each property can reach its column
        ''' objects without casting Me.Table every time.
        ''' </summary>
        Private tableProfileFallbackReadOnly As ProfileFallbackReadOnlyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because rows are created only through the typed table's
            ' NewRowFromBuilder.
            Me.tableProfileFallbackReadOnly = CType(Me.Table,ProfileFallbackReadOnlyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Dim value As Object = Me(Me.tableProfileFallbackReadOnly.IDColumn)
                ' If the indexer returns Nothing, the default Guid value is returned instead of
                ' attempting the conversion.
                If (value Is Nothing) Then
                    Return CType(Nothing,System.Guid)
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableProfileFallbackReadOnly.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinAge() As Byte
            Get
                ' Unboxes the stored value as Byte. Reading before the column is set, while the
                ' value is still DBNull, throws InvalidCastException.
                Return CType(Me(Me.tableProfileFallbackReadOnly.MinAgeColumn),Byte)
            End Get
            Set
                ' The Byte parameter limits values to 0 through 255. Larger ages must be rejected
                ' or converted by the caller before this setter runs.
                Me(Me.tableProfileFallbackReadOnly.MinAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxAge() As Byte
            Get
                Return CType(Me(Me.tableProfileFallbackReadOnly.MaxAgeColumn),Byte)
            End Get
            Set
                Me(Me.tableProfileFallbackReadOnly.MaxAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Order() As Byte
            Get
                ' Same conversion as MinAge. A new row whose Order is still DBNull throws here.
                Return CType(Me(Me.tableProfileFallbackReadOnly.OrderColumn),Byte)
            End Get
            Set
                Me(Me.tableProfileFallbackReadOnly.OrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fallback() As Byte
            Get
                ' Same conversion as MinAge. Setting the value is required before the row can be
                ' added, because the column disallows DBNull.
                Return CType(Me(Me.tableProfileFallbackReadOnly.FallbackColumn),Byte)
            End Get
            Set
                Me(Me.tableProfileFallbackReadOnly.FallbackColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class ProfileFallbackReadOnlyRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row that the event concerns, stored as passed, with no copy made.
        ''' </summary>
        Private eventRow As ProfileFallbackReadOnlyRow
        
        ''' <summary>
        ''' The DataRowAction taken from the DataRowChangeEventArgs the table received, for example
        ''' Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As ProfileFallbackReadOnlyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As ProfileFallbackReadOnlyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
