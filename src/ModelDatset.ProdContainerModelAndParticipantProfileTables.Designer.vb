Option Strict Off
Option Explicit On

Partial Public Class ModelDatset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProdContainerModelDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProdContainerModelRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnProd_ID As Global.System.Data.DataColumn
        
        Private columnUnitsPerContainerNr As Global.System.Data.DataColumn
        
        Private columnContainerSizeCd As Global.System.Data.DataColumn
        
        Private columnFIDc As Global.System.Data.DataColumn
        
        Private columnPreparedSizeNr As Global.System.Data.DataColumn
        
        Private columnOPCon_ID As Global.System.Data.DataColumn
        
        Private columnOPCon_OptEquivalentRt As Global.System.Data.DataColumn
        
        Private columnMaxOverridePriceAmt As Global.System.Data.DataColumn
        
        Private columnMinOverridePriceAmt As Global.System.Data.DataColumn
        
        Private columnFC_ID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnSubCategoryNr As Global.System.Data.DataColumn
        
        Private columnUOMCd As Global.System.Data.DataColumn
        
        Private columnFormulaTypeCd As Global.System.Data.DataColumn
        
        Private columnInfantFoodIn As Global.System.Data.DataColumn
        
        Private columnAutoSplitAcrossFIIn As Global.System.Data.DataColumn
        
        Private columnCategoryNr As Global.System.Data.DataColumn
        
        Private columnFormulaIn As Global.System.Data.DataColumn
        
        Private columnExemptInfantFormulaIn As Global.System.Data.DataColumn
        
        Private columnMedicalFoodIn As Global.System.Data.DataColumn
        
        Private columnDirectShipCandidateIn As Global.System.Data.DataColumn
        
        Private columnPriceResendIn As Global.System.Data.DataColumn
        
        Private columnCashValueVoucherIn As Global.System.Data.DataColumn
        
        Private columnCombineAverageIn As Global.System.Data.DataColumn
        
        Private columnProrateToZeroIn As Global.System.Data.DataColumn
        
        Private columnProrate2Pct As Global.System.Data.DataColumn
        
        Private columnProrate1Pct As Global.System.Data.DataColumn
        
        Private columnMinimumIssuanceNr As Global.System.Data.DataColumn
        
        Private columnMultiplierIssuanceNr As Global.System.Data.DataColumn
        
        Private columnDecimalBasedIssuanceCd As Global.System.Data.DataColumn
        
        Private columnEffectiveDt As Global.System.Data.DataColumn
        
        Private columnEndDt As Global.System.Data.DataColumn
        
        Private columnProdEffDt As Global.System.Data.DataColumn
        
        Private columnProdEdDt As Global.System.Data.DataColumn
        
        Private columnProdShortName As Global.System.Data.DataColumn
        
        Private columnCatEffDt As Global.System.Data.DataColumn
        
        Private columnCatEndDt As Global.System.Data.DataColumn
        
        Private columnShortName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnProd_ID = New Global.System.Data.DataColumn("Prod_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProd_ID)
            Me.columnUnitsPerContainerNr = New Global.System.Data.DataColumn("UnitsPerContainerNr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsPerContainerNr)
            Me.columnContainerSizeCd = New Global.System.Data.DataColumn("ContainerSizeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerSizeCd)
            Me.columnFIDc = New Global.System.Data.DataColumn("FIDc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIDc)
            Me.columnPreparedSizeNr = New Global.System.Data.DataColumn("PreparedSizeNr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreparedSizeNr)
            Me.columnOPCon_ID = New Global.System.Data.DataColumn("OPCon_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCon_ID)
            Me.columnOPCon_OptEquivalentRt = New Global.System.Data.DataColumn("OPCon_OptEquivalentRt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPCon_OptEquivalentRt)
            Me.columnMaxOverridePriceAmt = New Global.System.Data.DataColumn("MaxOverridePriceAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxOverridePriceAmt)
            Me.columnMinOverridePriceAmt = New Global.System.Data.DataColumn("MinOverridePriceAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinOverridePriceAmt)
            Me.columnFC_ID = New Global.System.Data.DataColumn("FC_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFC_ID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSubCategoryNr = New Global.System.Data.DataColumn("SubCategoryNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCategoryNr)
            Me.columnUOMCd = New Global.System.Data.DataColumn("UOMCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOMCd)
            Me.columnFormulaTypeCd = New Global.System.Data.DataColumn("FormulaTypeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormulaTypeCd)
            Me.columnInfantFoodIn = New Global.System.Data.DataColumn("InfantFoodIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfantFoodIn)
            Me.columnAutoSplitAcrossFIIn = New Global.System.Data.DataColumn("AutoSplitAcrossFIIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoSplitAcrossFIIn)
            Me.columnCategoryNr = New Global.System.Data.DataColumn("CategoryNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryNr)
            Me.columnFormulaIn = New Global.System.Data.DataColumn("FormulaIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormulaIn)
            Me.columnExemptInfantFormulaIn = New Global.System.Data.DataColumn("ExemptInfantFormulaIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExemptInfantFormulaIn)
            Me.columnMedicalFoodIn = New Global.System.Data.DataColumn("MedicalFoodIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalFoodIn)
            Me.columnDirectShipCandidateIn = New Global.System.Data.DataColumn("DirectShipCandidateIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectShipCandidateIn)
            Me.columnPriceResendIn = New Global.System.Data.DataColumn("PriceResendIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceResendIn)
            Me.columnCashValueVoucherIn = New Global.System.Data.DataColumn("CashValueVoucherIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashValueVoucherIn)
            Me.columnCombineAverageIn = New Global.System.Data.DataColumn("CombineAverageIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCombineAverageIn)
            Me.columnProrateToZeroIn = New Global.System.Data.DataColumn("ProrateToZeroIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProrateToZeroIn)
            Me.columnProrate2Pct = New Global.System.Data.DataColumn("Prorate2Pct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProrate2Pct)
            Me.columnProrate1Pct = New Global.System.Data.DataColumn("Prorate1Pct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProrate1Pct)
            Me.columnMinimumIssuanceNr = New Global.System.Data.DataColumn("MinimumIssuanceNr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimumIssuanceNr)
            Me.columnMultiplierIssuanceNr = New Global.System.Data.DataColumn("MultiplierIssuanceNr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMultiplierIssuanceNr)
            Me.columnDecimalBasedIssuanceCd = New Global.System.Data.DataColumn("DecimalBasedIssuanceCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimalBasedIssuanceCd)
            Me.columnEffectiveDt = New Global.System.Data.DataColumn("EffectiveDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveDt)
            Me.columnEndDt = New Global.System.Data.DataColumn("EndDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDt)
            Me.columnProdEffDt = New Global.System.Data.DataColumn("ProdEffDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdEffDt)
            Me.columnProdEdDt = New Global.System.Data.DataColumn("ProdEdDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdEdDt)
            Me.columnProdShortName = New Global.System.Data.DataColumn("ProdShortName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdShortName)
            Me.columnCatEffDt = New Global.System.Data.DataColumn("CatEffDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatEffDt)
            Me.columnCatEndDt = New Global.System.Data.DataColumn("CatEndDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatEndDt)
            Me.columnShortName = New Global.System.Data.DataColumn("ShortName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnProd_ID.AllowDBNull = false
            Me.columnUnitsPerContainerNr.AllowDBNull = false
            Me.columnContainerSizeCd.MaxLength = 4
            Me.columnFIDc.AllowDBNull = false
            Me.columnFIDc.MaxLength = 100
            Me.columnFC_ID.AllowDBNull = false
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 50
            Me.columnSubCategoryNr.AllowDBNull = false
            Me.columnUOMCd.AllowDBNull = false
            Me.columnUOMCd.MaxLength = 4
            Me.columnFormulaTypeCd.MaxLength = 4
            Me.columnInfantFoodIn.AllowDBNull = false
            Me.columnAutoSplitAcrossFIIn.AllowDBNull = false
            Me.columnCategoryNr.AllowDBNull = false
            Me.columnFormulaIn.AllowDBNull = false
            Me.columnDirectShipCandidateIn.AllowDBNull = false
            Me.columnPriceResendIn.AllowDBNull = false
            Me.columnCombineAverageIn.AllowDBNull = false
            Me.columnProrateToZeroIn.AllowDBNull = false
            Me.columnProrate2Pct.AllowDBNull = false
            Me.columnProrate1Pct.AllowDBNull = false
            Me.columnMinimumIssuanceNr.AllowDBNull = false
            Me.columnDecimalBasedIssuanceCd.AllowDBNull = false
            Me.columnDecimalBasedIssuanceCd.MaxLength = 4
            Me.columnEffectiveDt.AllowDBNull = false
            Me.columnEndDt.AllowDBNull = false
            Me.columnProdEffDt.AllowDBNull = false
            Me.columnProdEdDt.AllowDBNull = false
            Me.columnProdShortName.AllowDBNull = false
            Me.columnProdShortName.MaxLength = 20
            Me.columnCatEffDt.AllowDBNull = false
            Me.columnCatEndDt.AllowDBNull = false
            Me.columnShortName.AllowDBNull = false
            Me.columnShortName.MaxLength = 24
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewProdContainerModelRow() As ProdContainerModelRow
            Return CType(Me.NewRow,ProdContainerModelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProdContainerModelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProdContainerModelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProdContainerModelRowChangedEvent) Is Nothing) Then
                RaiseEvent ProdContainerModelRowChanged(Me, New ProdContainerModelRowChangeEvent(CType(e.Row,ProdContainerModelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProdContainerModelRowChangingEvent) Is Nothing) Then
                RaiseEvent ProdContainerModelRowChanging(Me, New ProdContainerModelRowChangeEvent(CType(e.Row,ProdContainerModelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProdContainerModelRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProdContainerModelRowDeleted(Me, New ProdContainerModelRowChangeEvent(CType(e.Row,ProdContainerModelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProdContainerModelRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProdContainerModelRowDeleting(Me, New ProdContainerModelRowChangeEvent(CType(e.Row,ProdContainerModelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveProdContainerModelRow(ByVal row As ProdContainerModelRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ModelDatset = New ModelDatset()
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
            attribute2.FixedValue = "ProdContainerModelDataTable"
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
    Partial Public Class ParticipantProfileDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParticipantProfileRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnParticipantTypeCd As Global.System.Data.DataColumn
        
        Private columnSpecialDietIn As Global.System.Data.DataColumn
        
        Private columnMultiplesIn As Global.System.Data.DataColumn
        
        Private columnMinAgeMoNr As Global.System.Data.DataColumn
        
        Private columnMaxAgeMoNr As Global.System.Data.DataColumn
        
        Private columnFoodPackageSwitchIn As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnBFLevelCd As Global.System.Data.DataColumn
        
        Private columnCombineAverageIn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ParticipantProfile"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ParticipantTypeCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParticipantTypeCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property SpecialDietInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialDietIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MultiplesInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMultiplesIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MinAgeMoNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAgeMoNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MaxAgeMoNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAgeMoNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FoodPackageSwitchInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodPackageSwitchIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ModifyStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ModifyDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property InsertStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property InsertDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BFLevelCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFLevelCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CombineAverageInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCombineAverageIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ParticipantProfileRow
            Get
                Return CType(Me.Rows(index),ParticipantProfileRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ParticipantProfileRowChanging As ParticipantProfileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ParticipantProfileRowChanged As ParticipantProfileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ParticipantProfileRowDeleting As ParticipantProfileRowChangeEventHandler
        
    End Class
    
End Class
