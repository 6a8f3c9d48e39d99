Option Strict Off
Option Explicit On

Partial Public Class FoodRulesReadOnlyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoodInModelDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoodInModelRow)
        
        Private columnOddEvenCd As Global.System.Data.DataColumn
        
        Private columnFIDc As Global.System.Data.DataColumn
        
        Private columnContainerID As Global.System.Data.DataColumn
        
        Private columnFormulaTypeCd As Global.System.Data.DataColumn
        
        Private columnInfantFoodIn As Global.System.Data.DataColumn
        
        Private columnAutoSplitAcrossFIIn As Global.System.Data.DataColumn
        
        Private columnFC_ID As Global.System.Data.DataColumn
        
        Private columnSubCategoryNr As Global.System.Data.DataColumn
        
        Private columnModelRxID As Global.System.Data.DataColumn
        
        Private columnProductName As Global.System.Data.DataColumn
        
        Private columnCategoryName As Global.System.Data.DataColumn
        
        Private columnCategoryNr As Global.System.Data.DataColumn
        
        Private columnFormulaIn As Global.System.Data.DataColumn
        
        Private columnExemptInfantFormulaIn As Global.System.Data.DataColumn
        
        Private columnMedicalFoodIn As Global.System.Data.DataColumn
        
        Private columnUOMCd As Global.System.Data.DataColumn
        
        Private columnCategoryID As Global.System.Data.DataColumn
        
        Private columnDirectShipCandidateIn As Global.System.Data.DataColumn
        
        Private columnContainerSizeCd As Global.System.Data.DataColumn
        
        Private columnCashValueVoucherIn As Global.System.Data.DataColumn
        
        Private columnStartFINr As Global.System.Data.DataColumn
        
        Private columnMinimumIssuanceNr As Global.System.Data.DataColumn
        
        Private columnMultiplierIssuanceNr As Global.System.Data.DataColumn
        
        Private columnCombineAverageIn As Global.System.Data.DataColumn
        
        Private columnProrateToZeroIn As Global.System.Data.DataColumn
        
        Private columnProrate2Pct As Global.System.Data.DataColumn
        
        Private columnProrate1Pct As Global.System.Data.DataColumn
        
        Private columnFullItemQt As Global.System.Data.DataColumn
        
        Private columnPartial2ItemQt As Global.System.Data.DataColumn
        
        Private columnPartial1ItemQt As Global.System.Data.DataColumn
        
        Private columnDecimalBasedIssuanceCd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOddEvenCd = New Global.System.Data.DataColumn("OddEvenCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOddEvenCd)
            Me.columnFIDc = New Global.System.Data.DataColumn("FIDc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIDc)
            Me.columnContainerID = New Global.System.Data.DataColumn("ContainerID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerID)
            Me.columnFormulaTypeCd = New Global.System.Data.DataColumn("FormulaTypeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormulaTypeCd)
            Me.columnInfantFoodIn = New Global.System.Data.DataColumn("InfantFoodIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfantFoodIn)
            Me.columnAutoSplitAcrossFIIn = New Global.System.Data.DataColumn("AutoSplitAcrossFIIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoSplitAcrossFIIn)
            Me.columnFC_ID = New Global.System.Data.DataColumn("FC_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFC_ID)
            Me.columnSubCategoryNr = New Global.System.Data.DataColumn("SubCategoryNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCategoryNr)
            Me.columnModelRxID = New Global.System.Data.DataColumn("ModelRxID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelRxID)
            Me.columnProductName = New Global.System.Data.DataColumn("ProductName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnCategoryName = New Global.System.Data.DataColumn("CategoryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryName)
            Me.columnCategoryNr = New Global.System.Data.DataColumn("CategoryNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryNr)
            Me.columnFormulaIn = New Global.System.Data.DataColumn("FormulaIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormulaIn)
            Me.columnExemptInfantFormulaIn = New Global.System.Data.DataColumn("ExemptInfantFormulaIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExemptInfantFormulaIn)
            Me.columnMedicalFoodIn = New Global.System.Data.DataColumn("MedicalFoodIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalFoodIn)
            Me.columnUOMCd = New Global.System.Data.DataColumn("UOMCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOMCd)
            Me.columnCategoryID = New Global.System.Data.DataColumn("CategoryID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryID)
            Me.columnDirectShipCandidateIn = New Global.System.Data.DataColumn("DirectShipCandidateIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectShipCandidateIn)
            Me.columnContainerSizeCd = New Global.System.Data.DataColumn("ContainerSizeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerSizeCd)
            Me.columnCashValueVoucherIn = New Global.System.Data.DataColumn("CashValueVoucherIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashValueVoucherIn)
            Me.columnStartFINr = New Global.System.Data.DataColumn("StartFINr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartFINr)
            Me.columnMinimumIssuanceNr = New Global.System.Data.DataColumn("MinimumIssuanceNr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumIssuanceNr)
            Me.columnMultiplierIssuanceNr = New Global.System.Data.DataColumn("MultiplierIssuanceNr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMultiplierIssuanceNr)
            Me.columnCombineAverageIn = New Global.System.Data.DataColumn("CombineAverageIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCombineAverageIn)
            Me.columnProrateToZeroIn = New Global.System.Data.DataColumn("ProrateToZeroIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProrateToZeroIn)
            Me.columnProrate2Pct = New Global.System.Data.DataColumn("Prorate2Pct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProrate2Pct)
            Me.columnProrate1Pct = New Global.System.Data.DataColumn("Prorate1Pct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProrate1Pct)
            Me.columnFullItemQt = New Global.System.Data.DataColumn("FullItemQt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullItemQt)
            Me.columnPartial2ItemQt = New Global.System.Data.DataColumn("Partial2ItemQt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartial2ItemQt)
            Me.columnPartial1ItemQt = New Global.System.Data.DataColumn("Partial1ItemQt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartial1ItemQt)
            Me.columnDecimalBasedIssuanceCd = New Global.System.Data.DataColumn("DecimalBasedIssuanceCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimalBasedIssuanceCd)
            Me.columnOddEvenCd.MaxLength = 4
            Me.columnFIDc.AllowDBNull = false
            Me.columnFIDc.MaxLength = 100
            Me.columnContainerID.AllowDBNull = false
            Me.columnFormulaTypeCd.MaxLength = 4
            Me.columnInfantFoodIn.AllowDBNull = false
            Me.columnAutoSplitAcrossFIIn.AllowDBNull = false
            Me.columnFC_ID.AllowDBNull = false
            Me.columnSubCategoryNr.AllowDBNull = false
            Me.columnModelRxID.AllowDBNull = false
            Me.columnProductName.AllowDBNull = false
            Me.columnProductName.MaxLength = 50
            Me.columnCategoryName.AllowDBNull = false
            Me.columnCategoryName.MaxLength = 50
            Me.columnCategoryNr.AllowDBNull = false
            Me.columnFormulaIn.AllowDBNull = false
            Me.columnUOMCd.AllowDBNull = false
            Me.columnUOMCd.MaxLength = 4
            Me.columnCategoryID.AllowDBNull = false
            Me.columnDirectShipCandidateIn.AllowDBNull = false
            Me.columnContainerSizeCd.MaxLength = 4
            Me.columnMinimumIssuanceNr.AllowDBNull = false
            Me.columnCombineAverageIn.AllowDBNull = false
            Me.columnProrateToZeroIn.AllowDBNull = false
            Me.columnProrate2Pct.AllowDBNull = false
            Me.columnProrate1Pct.AllowDBNull = false
            Me.columnFullItemQt.AllowDBNull = false
            Me.columnPartial2ItemQt.AllowDBNull = false
            Me.columnPartial1ItemQt.AllowDBNull = false
            Me.columnDecimalBasedIssuanceCd.AllowDBNull = false
            Me.columnDecimalBasedIssuanceCd.MaxLength = 4
            Me.Namespace = "http://tempuri.org/FoodRulesReadOnlyDataset.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFoodInModelRow() As FoodInModelRow
            Return CType(Me.NewRow,FoodInModelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoodInModelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoodInModelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FoodInModelRowChangedEvent) Is Nothing) Then
                RaiseEvent FoodInModelRowChanged(Me, New FoodInModelRowChangeEvent(CType(e.Row,FoodInModelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoodInModelRowChangingEvent) Is Nothing) Then
                RaiseEvent FoodInModelRowChanging(Me, New FoodInModelRowChangeEvent(CType(e.Row,FoodInModelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoodInModelRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoodInModelRowDeleted(Me, New FoodInModelRowChangeEvent(CType(e.Row,FoodInModelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoodInModelRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoodInModelRowDeleting(Me, New FoodInModelRowChangeEvent(CType(e.Row,FoodInModelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFoodInModelRow(ByVal row As FoodInModelRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As FoodRulesReadOnlyDataset = New FoodRulesReadOnlyDataset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            attribute2.FixedValue = "FoodInModelDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoodRuleForProfileDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoodRuleForProfileRow)
        
        Private columnProfileID As Global.System.Data.DataColumn
        
        Private columnMaxConstraintNr As Global.System.Data.DataColumn
        
        Private columnPartial2ConstraintNr As Global.System.Data.DataColumn
        
        Private columnPartial1ConstraintNr As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnFoodRuleID As Global.System.Data.DataColumn
        
        Private columnEffectiveDt As Global.System.Data.DataColumn
        
        Private columnEndDt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoodRuleForProfile"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ProfileIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaxConstraintNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxConstraintNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Partial2ConstraintNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartial2ConstraintNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Partial1ConstraintNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartial1ConstraintNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FoodRuleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodRuleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EffectiveDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffectiveDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EndDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoodRuleForProfileRow
            Get
                Return CType(Me.Rows(index),FoodRuleForProfileRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoodRuleForProfileRowChanging As FoodRuleForProfileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoodRuleForProfileRowChanged As FoodRuleForProfileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoodRuleForProfileRowDeleting As FoodRuleForProfileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoodRuleForProfileRowDeleted As FoodRuleForProfileRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFoodRuleForProfileRow(ByVal row As FoodRuleForProfileRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
