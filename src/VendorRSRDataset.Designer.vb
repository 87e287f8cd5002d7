Option Strict Off
Option Explicit On

Partial Public Class VendorRSRDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARFD4DataTable
        Inherits Global.System.Data.TypedTableBase(Of ARFD4Row)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnARF_ID As Global.System.Data.DataColumn
        
        Private columnEBTC_ID As Global.System.Data.DataColumn
        
        Private columnEBTCI_ID As Global.System.Data.DataColumn
        
        Private columnClaimedAmt As Global.System.Data.DataColumn
        
        Private columnDiscountAmt As Global.System.Data.DataColumn
        
        Private columnPaidAmt As Global.System.Data.DataColumn
        
        Private columnPOSCC As Global.System.Data.DataColumn
        
        Private columnMRCCd As Global.System.Data.DataColumn
        
        Private columnTraceNr As Global.System.Data.DataColumn
        
        Private columnRecSeqNr As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnIncludeVenAdjIn As Global.System.Data.DataColumn
        
        Private columnOutsideHoursCd As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        Private columnCardNr As Global.System.Data.DataColumn
        
        Private columnMRCCodeDescription As Global.System.Data.DataColumn
        
        Private columnARFFileName As Global.System.Data.DataColumn
        
        Private columnX993VersionCd As Global.System.Data.DataColumn
        
        Private columnTransmissionDtTime As Global.System.Data.DataColumn
        
        Private columnLocalTxnDtTime As Global.System.Data.DataColumn
        
        Private columnARFName As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ARFD4RowChanged As ARFD4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ARFD4RowDeleting As ARFD4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ARFD4RowDeleted As ARFD4RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddARFD4Row(ByVal row As ARFD4Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddARFD4Row( _
                    ByVal ID As System.Guid,  _
                    ByVal parentARFRowByFK_ARFD4_ARF As ARFRow,  _
                    ByVal EBTC_ID As System.Guid,  _
                    ByVal EBTCI_ID As System.Guid,  _
                    ByVal ClaimedAmt As Decimal,  _
                    ByVal DiscountAmt As Decimal,  _
                    ByVal PaidAmt As Decimal,  _
                    ByVal POSCC As String,  _
                    ByVal MRCCd As String,  _
                    ByVal TraceNr As Integer,  _
                    ByVal RecSeqNr As Integer,  _
                    ByVal Terminal As String,  _
                    ByVal IncludeVenAdjIn As Boolean,  _
                    ByVal OutsideHoursCd As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal CardNr As Decimal,  _
                    ByVal MRCCodeDescription As String,  _
                    ByVal ARFFileName As String,  _
                    ByVal X993VersionCd As String,  _
                    ByVal TransmissionDtTime As System.DateTimeOffset,  _
                    ByVal LocalTxnDtTime As System.DateTimeOffset,  _
                    ByVal ARFName As String) As ARFD4Row
            Dim rowARFD4Row As ARFD4Row = CType(Me.NewRow,ARFD4Row)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, EBTC_ID, EBTCI_ID, ClaimedAmt, DiscountAmt, PaidAmt, POSCC, MRCCd, TraceNr, RecSeqNr, Terminal, IncludeVenAdjIn, OutsideHoursCd, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, CardNr, MRCCodeDescription, ARFFileName, X993VersionCd, TransmissionDtTime, LocalTxnDtTime, ARFName}
            If (Not (parentARFRowByFK_ARFD4_ARF) Is Nothing) Then
                columnValuesArray(1) = parentARFRowByFK_ARFD4_ARF(0)
            End If
            rowARFD4Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowARFD4Row)
            Return rowARFD4Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As ARFD4Row
            Return CType(Me.Rows.Find(New Object() {ID}),ARFD4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ARFD4DataTable = CType(MyBase.Clone,ARFD4DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ARFD4DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnARF_ID = MyBase.Columns("ARF_ID")
            Me.columnEBTC_ID = MyBase.Columns("EBTC_ID")
            Me.columnEBTCI_ID = MyBase.Columns("EBTCI_ID")
            Me.columnClaimedAmt = MyBase.Columns("ClaimedAmt")
            Me.columnDiscountAmt = MyBase.Columns("DiscountAmt")
            Me.columnPaidAmt = MyBase.Columns("PaidAmt")
            Me.columnPOSCC = MyBase.Columns("POSCC")
            Me.columnMRCCd = MyBase.Columns("MRCCd")
            Me.columnTraceNr = MyBase.Columns("TraceNr")
            Me.columnRecSeqNr = MyBase.Columns("RecSeqNr")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnIncludeVenAdjIn = MyBase.Columns("IncludeVenAdjIn")
            Me.columnOutsideHoursCd = MyBase.Columns("OutsideHoursCd")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
            Me.columnCardNr = MyBase.Columns("CardNr")
            Me.columnMRCCodeDescription = MyBase.Columns("MRCCodeDescription")
            Me.columnARFFileName = MyBase.Columns("ARFFileName")
            Me.columnX993VersionCd = MyBase.Columns("X993VersionCd")
            Me.columnTransmissionDtTime = MyBase.Columns("TransmissionDtTime")
            Me.columnLocalTxnDtTime = MyBase.Columns("LocalTxnDtTime")
            Me.columnARFName = MyBase.Columns("ARFName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnARF_ID = New Global.System.Data.DataColumn("ARF_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARF_ID)
            Me.columnEBTC_ID = New Global.System.Data.DataColumn("EBTC_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEBTC_ID)
            Me.columnEBTCI_ID = New Global.System.Data.DataColumn("EBTCI_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEBTCI_ID)
            Me.columnClaimedAmt = New Global.System.Data.DataColumn("ClaimedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaimedAmt)
            Me.columnDiscountAmt = New Global.System.Data.DataColumn("DiscountAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountAmt)
            Me.columnPaidAmt = New Global.System.Data.DataColumn("PaidAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidAmt)
            Me.columnPOSCC = New Global.System.Data.DataColumn("POSCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSCC)
            Me.columnMRCCd = New Global.System.Data.DataColumn("MRCCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRCCd)
            Me.columnTraceNr = New Global.System.Data.DataColumn("TraceNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraceNr)
            Me.columnRecSeqNr = New Global.System.Data.DataColumn("RecSeqNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecSeqNr)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnIncludeVenAdjIn = New Global.System.Data.DataColumn("IncludeVenAdjIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeVenAdjIn)
            Me.columnOutsideHoursCd = New Global.System.Data.DataColumn("OutsideHoursCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutsideHoursCd)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            Me.columnCardNr = New Global.System.Data.DataColumn("CardNr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardNr)
            Me.columnMRCCodeDescription = New Global.System.Data.DataColumn("MRCCodeDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRCCodeDescription)
            Me.columnARFFileName = New Global.System.Data.DataColumn("ARFFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARFFileName)
            Me.columnX993VersionCd = New Global.System.Data.DataColumn("X993VersionCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX993VersionCd)
            Me.columnTransmissionDtTime = New Global.System.Data.DataColumn("TransmissionDtTime", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransmissionDtTime)
            Me.columnLocalTxnDtTime = New Global.System.Data.DataColumn("LocalTxnDtTime", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalTxnDtTime)
            Me.columnARFName = New Global.System.Data.DataColumn("ARFName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARFName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnARF_ID.AllowDBNull = false
            Me.columnClaimedAmt.AllowDBNull = false
            Me.columnDiscountAmt.AllowDBNull = false
            Me.columnPaidAmt.AllowDBNull = false
            Me.columnPOSCC.MaxLength = 12
            Me.columnMRCCd.AllowDBNull = false
            Me.columnMRCCd.MaxLength = 4
            Me.columnRecSeqNr.AllowDBNull = false
            Me.columnTerminal.MaxLength = 8
            Me.columnOutsideHoursCd.MaxLength = 4
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
            Me.columnCardNr.ReadOnly = true
            Me.columnMRCCodeDescription.ReadOnly = true
            Me.columnMRCCodeDescription.MaxLength = 50
            Me.columnARFFileName.ReadOnly = true
            Me.columnARFFileName.MaxLength = 50
            Me.columnX993VersionCd.ReadOnly = true
            Me.columnX993VersionCd.MaxLength = 4
            Me.columnTransmissionDtTime.AllowDBNull = false
            Me.columnLocalTxnDtTime.AllowDBNull = false
            Me.Namespace = "http://tempuri.org/VendorRSRDataset.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewARFD4Row() As ARFD4Row
            Return CType(Me.NewRow,ARFD4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ARFD4Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ARFD4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ARFD4RowChangedEvent) Is Nothing) Then
                RaiseEvent ARFD4RowChanged(Me, New ARFD4RowChangeEvent(CType(e.Row,ARFD4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ARFD4RowChangingEvent) Is Nothing) Then
                RaiseEvent ARFD4RowChanging(Me, New ARFD4RowChangeEvent(CType(e.Row,ARFD4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ARFD4RowDeletedEvent) Is Nothing) Then
                RaiseEvent ARFD4RowDeleted(Me, New ARFD4RowChangeEvent(CType(e.Row,ARFD4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ARFD4RowDeletingEvent) Is Nothing) Then
                RaiseEvent ARFD4RowDeleting(Me, New ARFD4RowChangeEvent(CType(e.Row,ARFD4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveARFD4Row(ByVal row As ARFD4Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As VendorRSRDataset = New VendorRSRDataset()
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
            attribute2.FixedValue = "ARFD4DataTable"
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
        
        Private columnDisplayFoodSubcategoryDescription As Global.System.Data.DataColumn
        
        Private columnMRCCodeDescription As Global.System.Data.DataColumn
        
        Private columnRequestedUnits As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ARFE2"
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
        Public ReadOnly Property ARFD4_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARFD4_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CategoryNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoryNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property SubCategoryNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCategoryNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property PurchasedUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchasedUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DP_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDP_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DPI_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDPI_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ClaimedAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaimedAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property PaidAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaidAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MRCCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRCCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property OrigAddSeqNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigAddSeqNr
            End Get
        End Property
        
    End Class
    
End Class
