Option Strict Off
Option Explicit On

Partial Public Class VendorDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARFE2DataTable
        Inherits Global.System.Data.TypedTableBase(Of ARFE2Row)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnARFD4_ID As Global.System.Data.DataColumn
        
        Private columnCategoryNr As Global.System.Data.DataColumn
        
        Private columnSubCategoryNr As Global.System.Data.DataColumn
        
        Private columnPurchasedUnits As Global.System.Data.DataColumn
        
        Private columnDP_ID As Global.System.Data.DataColumn
        
        Private columnDPI_ID As Global.System.Data.DataColumn
        
        Private columnClaimedAmt As Global.System.Data.DataColumn
        
        Private columnPaidAmt As Global.System.Data.DataColumn
        
        Private columnMRCCd As Global.System.Data.DataColumn
        
        Private columnOrigAddSeqNr As Global.System.Data.DataColumn
        
        Private columnItemDiscountAmt As Global.System.Data.DataColumn
        
        Private columnUPCPLULength As Global.System.Data.DataColumn
        
        Private columnIncludeVenAdjIn As Global.System.Data.DataColumn
        
        Private columnHRVACd As Global.System.Data.DataColumn
        
        Private columnPriceAmt As Global.System.Data.DataColumn
        
        Private columnStandardDeviation As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        Private columnUPCPLUDesc As Global.System.Data.DataColumn
        
        Private columnDisplayFoodCategoryDescription As Global.System.Data.DataColumn
        
        Private columnDisplayFoodSubCategoryDescription As Global.System.Data.DataColumn
        
        Private columnMRCCodeDescription As Global.System.Data.DataColumn
        
        Private _columnDisplayFoodSubCategoryDescription As Global.System.Data.DataColumn
        
        Private columnRequestedUnits As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ARFE2RowDeleting As ARFE2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ARFE2RowDeleted As ARFE2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddARFE2Row(ByVal row As ARFE2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddARFE2Row( _
                    ByVal ID As System.Guid,  _
                    ByVal parentARFD4RowByFK_ARFE2_ARFD4 As ARFD4Row,  _
                    ByVal CategoryNr As Byte,  _
                    ByVal SubCategoryNr As Short,  _
                    ByVal PurchasedUnits As Decimal,  _
                    ByVal DP_ID As System.Guid,  _
                    ByVal DPI_ID As System.Guid,  _
                    ByVal ClaimedAmt As Decimal,  _
                    ByVal PaidAmt As Decimal,  _
                    ByVal MRCCd As String,  _
                    ByVal OrigAddSeqNr As Short,  _
                    ByVal ItemDiscountAmt As Decimal,  _
                    ByVal UPCPLULength As Byte,  _
                    ByVal IncludeVenAdjIn As Boolean,  _
                    ByVal HRVACd As String,  _
                    ByVal PriceAmt As Decimal,  _
                    ByVal StandardDeviation As Decimal,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal UPCPLUDesc As String,  _
                    ByVal DisplayFoodCategoryDescription As String,  _
                    ByVal DisplayFoodSubCategoryDescription As String,  _
                    ByVal MRCCodeDescription As String,  _
                    ByVal _DisplayFoodSubCategoryDescription As String,  _
                    ByVal RequestedUnits As Decimal) As ARFE2Row
            Dim rowARFE2Row As ARFE2Row = CType(Me.NewRow,ARFE2Row)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, CategoryNr, SubCategoryNr, PurchasedUnits, DP_ID, DPI_ID, ClaimedAmt, PaidAmt, MRCCd, OrigAddSeqNr, ItemDiscountAmt, UPCPLULength, IncludeVenAdjIn, HRVACd, PriceAmt, StandardDeviation, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, UPCPLUDesc, DisplayFoodCategoryDescription, DisplayFoodSubCategoryDescription, MRCCodeDescription, _DisplayFoodSubCategoryDescription, RequestedUnits}
            If (Not (parentARFD4RowByFK_ARFE2_ARFD4) Is Nothing) Then
                columnValuesArray(1) = parentARFD4RowByFK_ARFE2_ARFD4(0)
            End If
            rowARFE2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowARFE2Row)
            Return rowARFE2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As ARFE2Row
            Return CType(Me.Rows.Find(New Object() {ID}),ARFE2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ARFE2DataTable = CType(MyBase.Clone,ARFE2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ARFE2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnARFD4_ID = MyBase.Columns("ARFD4_ID")
            Me.columnCategoryNr = MyBase.Columns("CategoryNr")
            Me.columnSubCategoryNr = MyBase.Columns("SubCategoryNr")
            Me.columnPurchasedUnits = MyBase.Columns("PurchasedUnits")
            Me.columnDP_ID = MyBase.Columns("DP_ID")
            Me.columnDPI_ID = MyBase.Columns("DPI_ID")
            Me.columnClaimedAmt = MyBase.Columns("ClaimedAmt")
            Me.columnPaidAmt = MyBase.Columns("PaidAmt")
            Me.columnMRCCd = MyBase.Columns("MRCCd")
            Me.columnOrigAddSeqNr = MyBase.Columns("OrigAddSeqNr")
            Me.columnItemDiscountAmt = MyBase.Columns("ItemDiscountAmt")
            Me.columnUPCPLULength = MyBase.Columns("UPCPLULength")
            Me.columnIncludeVenAdjIn = MyBase.Columns("IncludeVenAdjIn")
            Me.columnHRVACd = MyBase.Columns("HRVACd")
            Me.columnPriceAmt = MyBase.Columns("PriceAmt")
            Me.columnStandardDeviation = MyBase.Columns("StandardDeviation")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
            Me.columnUPCPLUDesc = MyBase.Columns("UPCPLUDesc")
            Me.columnDisplayFoodCategoryDescription = MyBase.Columns("DisplayFoodCategoryDescription")
            Me.columnDisplayFoodSubCategoryDescription = MyBase.Columns("DisplayFoodSubcategoryDescription")
            Me.columnMRCCodeDescription = MyBase.Columns("MRCCodeDescription")
            Me._columnDisplayFoodSubCategoryDescription = MyBase.Columns("DisplayFoodSubCategoryDescription")
            Me.columnRequestedUnits = MyBase.Columns("RequestedUnits")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnARFD4_ID = New Global.System.Data.DataColumn("ARFD4_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARFD4_ID)
            Me.columnCategoryNr = New Global.System.Data.DataColumn("CategoryNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryNr)
            Me.columnSubCategoryNr = New Global.System.Data.DataColumn("SubCategoryNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCategoryNr)
            Me.columnPurchasedUnits = New Global.System.Data.DataColumn("PurchasedUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchasedUnits)
            Me.columnDP_ID = New Global.System.Data.DataColumn("DP_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDP_ID)
            Me.columnDPI_ID = New Global.System.Data.DataColumn("DPI_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPI_ID)
            Me.columnClaimedAmt = New Global.System.Data.DataColumn("ClaimedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimedAmt)
            Me.columnPaidAmt = New Global.System.Data.DataColumn("PaidAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidAmt)
            Me.columnMRCCd = New Global.System.Data.DataColumn("MRCCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRCCd)
            Me.columnOrigAddSeqNr = New Global.System.Data.DataColumn("OrigAddSeqNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigAddSeqNr)
            Me.columnItemDiscountAmt = New Global.System.Data.DataColumn("ItemDiscountAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDiscountAmt)
            Me.columnUPCPLULength = New Global.System.Data.DataColumn("UPCPLULength", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPCPLULength)
            Me.columnIncludeVenAdjIn = New Global.System.Data.DataColumn("IncludeVenAdjIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeVenAdjIn)
            Me.columnHRVACd = New Global.System.Data.DataColumn("HRVACd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHRVACd)
            Me.columnPriceAmt = New Global.System.Data.DataColumn("PriceAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceAmt)
            Me.columnStandardDeviation = New Global.System.Data.DataColumn("StandardDeviation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandardDeviation)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            Me.columnUPCPLUDesc = New Global.System.Data.DataColumn("UPCPLUDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPCPLUDesc)
            Me.columnDisplayFoodCategoryDescription = New Global.System.Data.DataColumn("DisplayFoodCategoryDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayFoodCategoryDescription)
            Me.columnDisplayFoodSubCategoryDescription = New Global.System.Data.DataColumn("DisplayFoodSubcategoryDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDisplayFoodSubCategoryDescription.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "DisplayFoodSubCategoryDescription")
            Me.columnDisplayFoodSubCategoryDescription.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DisplayFoodSubCategoryDescriptionColumn")
            Me.columnDisplayFoodSubCategoryDescription.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDisplayFoodSubCategoryDescription")
            Me.columnDisplayFoodSubCategoryDescription.ExtendedProperties.Add("Generator_UserColumnName", "DisplayFoodSubcategoryDescription")
            MyBase.Columns.Add(Me.columnDisplayFoodSubCategoryDescription)
            Me.columnMRCCodeDescription = New Global.System.Data.DataColumn("MRCCodeDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRCCodeDescription)
            Me._columnDisplayFoodSubCategoryDescription = New Global.System.Data.DataColumn("DisplayFoodSubCategoryDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDisplayFoodSubCategoryDescription.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_DisplayFoodSubCategoryDescription")
            Me._columnDisplayFoodSubCategoryDescription.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_DisplayFoodSubCategoryDescriptionColumn")
            Me._columnDisplayFoodSubCategoryDescription.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDisplayFoodSubCategoryDescription")
            Me._columnDisplayFoodSubCategoryDescription.ExtendedProperties.Add("Generator_UserColumnName", "DisplayFoodSubCategoryDescription")
            MyBase.Columns.Add(Me._columnDisplayFoodSubCategoryDescription)
            Me.columnRequestedUnits = New Global.System.Data.DataColumn("RequestedUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestedUnits)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnARFD4_ID.AllowDBNull = false
            Me.columnCategoryNr.AllowDBNull = false
            Me.columnSubCategoryNr.AllowDBNull = false
            Me.columnPurchasedUnits.AllowDBNull = false
            Me.columnClaimedAmt.AllowDBNull = false
            Me.columnPaidAmt.AllowDBNull = false
            Me.columnMRCCd.AllowDBNull = false
            Me.columnMRCCd.MaxLength = 4
            Me.columnOrigAddSeqNr.AllowDBNull = false
            Me.columnHRVACd.MaxLength = 4
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
            Me.columnUPCPLUDesc.ReadOnly = true
            Me.columnUPCPLUDesc.MaxLength = 67
            Me.columnDisplayFoodCategoryDescription.ReadOnly = true
            Me.columnDisplayFoodCategoryDescription.MaxLength = 60
            Me.columnDisplayFoodSubCategoryDescription.ReadOnly = true
            Me.columnDisplayFoodSubCategoryDescription.MaxLength = 60
            Me.columnMRCCodeDescription.ReadOnly = true
            Me.columnMRCCodeDescription.MaxLength = 50
            Me._columnDisplayFoodSubCategoryDescription.ReadOnly = true
            Me._columnDisplayFoodSubCategoryDescription.MaxLength = 1
            Me.Namespace = "http://tempuri.org/VendorDataset.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewARFE2Row() As ARFE2Row
            Return CType(Me.NewRow,ARFE2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ARFE2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ARFE2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ARFE2RowChangedEvent) Is Nothing) Then
                RaiseEvent ARFE2RowChanged(Me, New ARFE2RowChangeEvent(CType(e.Row,ARFE2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ARFE2RowChangingEvent) Is Nothing) Then
                RaiseEvent ARFE2RowChanging(Me, New ARFE2RowChangeEvent(CType(e.Row,ARFE2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ARFE2RowDeletedEvent) Is Nothing) Then
                RaiseEvent ARFE2RowDeleted(Me, New ARFE2RowChangeEvent(CType(e.Row,ARFE2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ARFE2RowDeletingEvent) Is Nothing) Then
                RaiseEvent ARFE2RowDeleting(Me, New ARFE2RowChangeEvent(CType(e.Row,ARFE2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveARFE2Row(ByVal row As ARFE2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As VendorDataset = New VendorDataset()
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
            attribute2.FixedValue = "ARFE2DataTable"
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
    Partial Public Class ARFD5DataTable
        Inherits Global.System.Data.TypedTableBase(Of ARFD5Row)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnARF_ID As Global.System.Data.DataColumn
        
        Private columnVendorAdj_ID As Global.System.Data.DataColumn
        
        Private columnAdjustCd As Global.System.Data.DataColumn
        
        Private columnAdjustAmt As Global.System.Data.DataColumn
        
        Private columnCardNr As Global.System.Data.DataColumn
        
        Private columnOrigMessageTypeCd As Global.System.Data.DataColumn
        
        Private columnOrigSysTraceAuditNr As Global.System.Data.DataColumn
        
        Private columnOrigAcqInstID As Global.System.Data.DataColumn
        
        Private columnAdjustMemo As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnOrigDtTime As Global.System.Data.DataColumn
        
        Private columnMessageTypeCd As Global.System.Data.DataColumn
        
        Private columnMRCCd As Global.System.Data.DataColumn
        
        Private columnTransmissionDtTime As Global.System.Data.DataColumn
        
        Private columnLocalTxnDtTime As Global.System.Data.DataColumn
        
        Private columnInitiatingUserID As Global.System.Data.DataColumn
        
        Private columnWorkstationID As Global.System.Data.DataColumn
        
        Private columnARFName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ARFD5"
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
        Public ReadOnly Property ARF_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARF_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property VendorAdj_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorAdj_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AdjustCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdjustCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AdjustAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdjustAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CardNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property OrigMessageTypeCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigMessageTypeCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property OrigSysTraceAuditNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigSysTraceAuditNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property OrigAcqInstIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigAcqInstID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AdjustMemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdjustMemo
            End Get
        End Property
        
    End Class
    
End Class
