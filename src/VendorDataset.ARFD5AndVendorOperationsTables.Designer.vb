Option Strict Off
Option Explicit On

Partial Public Class VendorDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARFD5DataTable
        Inherits Global.System.Data.TypedTableBase(Of ARFD5Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ARFD5RowChanging As ARFD5RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ARFD5RowChanged As ARFD5RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ARFD5RowDeleting As ARFD5RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ARFD5RowDeleted As ARFD5RowChangeEventHandler
        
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
        Public ReadOnly Property OrigDtTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigDtTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MessageTypeCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageTypeCd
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
        Public ReadOnly Property TransmissionDtTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransmissionDtTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property LocalTxnDtTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalTxnDtTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property InitiatingUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitiatingUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property WorkstationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkstationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ARFNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARFName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ARFD5Row
            Get
                Return CType(Me.Rows(index),ARFD5Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddARFD5Row(ByVal row As ARFD5Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddARFD5Row( _
                    ByVal ID As System.Guid,  _
                    ByVal parentARFRowByFK_ARFD5_ARF As ARFRow,  _
                    ByVal VendorAdj_ID As System.Guid,  _
                    ByVal AdjustCd As String,  _
                    ByVal AdjustAmt As Decimal,  _
                    ByVal CardNr As Decimal,  _
                    ByVal OrigMessageTypeCd As String,  _
                    ByVal OrigSysTraceAuditNr As Integer,  _
                    ByVal OrigAcqInstID As String,  _
                    ByVal AdjustMemo As String,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal OrigDtTime As Date,  _
                    ByVal MessageTypeCd As String,  _
                    ByVal MRCCd As String,  _
                    ByVal TransmissionDtTime As System.DateTimeOffset,  _
                    ByVal LocalTxnDtTime As System.DateTimeOffset,  _
                    ByVal InitiatingUserID As String,  _
                    ByVal WorkstationID As String,  _
                    ByVal ARFName As String) As ARFD5Row
            Dim rowARFD5Row As ARFD5Row = CType(Me.NewRow,ARFD5Row)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, VendorAdj_ID, AdjustCd, AdjustAmt, CardNr, OrigMessageTypeCd, OrigSysTraceAuditNr, OrigAcqInstID, AdjustMemo, InsertStfpID, InsertDt, OrigDtTime, MessageTypeCd, MRCCd, TransmissionDtTime, LocalTxnDtTime, InitiatingUserID, WorkstationID, ARFName}
            If (Not (parentARFRowByFK_ARFD5_ARF) Is Nothing) Then
                columnValuesArray(1) = parentARFRowByFK_ARFD5_ARF(0)
            End If
            rowARFD5Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowARFD5Row)
            Return rowARFD5Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As ARFD5Row
            Return CType(Me.Rows.Find(New Object() {ID}),ARFD5Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ARFD5DataTable = CType(MyBase.Clone,ARFD5DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ARFD5DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnARF_ID = MyBase.Columns("ARF_ID")
            Me.columnVendorAdj_ID = MyBase.Columns("VendorAdj_ID")
            Me.columnAdjustCd = MyBase.Columns("AdjustCd")
            Me.columnAdjustAmt = MyBase.Columns("AdjustAmt")
            Me.columnCardNr = MyBase.Columns("CardNr")
            Me.columnOrigMessageTypeCd = MyBase.Columns("OrigMessageTypeCd")
            Me.columnOrigSysTraceAuditNr = MyBase.Columns("OrigSysTraceAuditNr")
            Me.columnOrigAcqInstID = MyBase.Columns("OrigAcqInstID")
            Me.columnAdjustMemo = MyBase.Columns("AdjustMemo")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnOrigDtTime = MyBase.Columns("OrigDtTime")
            Me.columnMessageTypeCd = MyBase.Columns("MessageTypeCd")
            Me.columnMRCCd = MyBase.Columns("MRCCd")
            Me.columnTransmissionDtTime = MyBase.Columns("TransmissionDtTime")
            Me.columnLocalTxnDtTime = MyBase.Columns("LocalTxnDtTime")
            Me.columnInitiatingUserID = MyBase.Columns("InitiatingUserID")
            Me.columnWorkstationID = MyBase.Columns("WorkstationID")
            Me.columnARFName = MyBase.Columns("ARFName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnARF_ID = New Global.System.Data.DataColumn("ARF_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARF_ID)
            Me.columnVendorAdj_ID = New Global.System.Data.DataColumn("VendorAdj_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorAdj_ID)
            Me.columnAdjustCd = New Global.System.Data.DataColumn("AdjustCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdjustCd)
            Me.columnAdjustAmt = New Global.System.Data.DataColumn("AdjustAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdjustAmt)
            Me.columnCardNr = New Global.System.Data.DataColumn("CardNr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardNr)
            Me.columnOrigMessageTypeCd = New Global.System.Data.DataColumn("OrigMessageTypeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigMessageTypeCd)
            Me.columnOrigSysTraceAuditNr = New Global.System.Data.DataColumn("OrigSysTraceAuditNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigSysTraceAuditNr)
            Me.columnOrigAcqInstID = New Global.System.Data.DataColumn("OrigAcqInstID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigAcqInstID)
            Me.columnAdjustMemo = New Global.System.Data.DataColumn("AdjustMemo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdjustMemo)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnOrigDtTime = New Global.System.Data.DataColumn("OrigDtTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigDtTime)
            Me.columnMessageTypeCd = New Global.System.Data.DataColumn("MessageTypeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessageTypeCd)
            Me.columnMRCCd = New Global.System.Data.DataColumn("MRCCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRCCd)
            Me.columnTransmissionDtTime = New Global.System.Data.DataColumn("TransmissionDtTime", GetType(System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransmissionDtTime)
            Me.columnLocalTxnDtTime = New Global.System.Data.DataColumn("LocalTxnDtTime", GetType(System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalTxnDtTime)
            Me.columnInitiatingUserID = New Global.System.Data.DataColumn("InitiatingUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitiatingUserID)
            Me.columnWorkstationID = New Global.System.Data.DataColumn("WorkstationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkstationID)
            Me.columnARFName = New Global.System.Data.DataColumn("ARFName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARFName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnARF_ID.AllowDBNull = false
            Me.columnAdjustCd.AllowDBNull = false
            Me.columnAdjustCd.MaxLength = 4
            Me.columnAdjustAmt.AllowDBNull = false
            Me.columnOrigMessageTypeCd.MaxLength = 4
            Me.columnOrigAcqInstID.MaxLength = 11
            Me.columnAdjustMemo.AllowDBNull = false
            Me.columnAdjustMemo.MaxLength = 44
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnMessageTypeCd.MaxLength = 4
            Me.columnMRCCd.MaxLength = 4
            Me.columnInitiatingUserID.MaxLength = 50
            Me.columnWorkstationID.MaxLength = 20
            Me.Namespace = "http://tempuri.org/VendorDataset.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewARFD5Row() As ARFD5Row
            Return CType(Me.NewRow,ARFD5Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ARFD5Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ARFD5Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ARFD5RowChangedEvent) Is Nothing) Then
                RaiseEvent ARFD5RowChanged(Me, New ARFD5RowChangeEvent(CType(e.Row,ARFD5Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ARFD5RowChangingEvent) Is Nothing) Then
                RaiseEvent ARFD5RowChanging(Me, New ARFD5RowChangeEvent(CType(e.Row,ARFD5Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ARFD5RowDeletedEvent) Is Nothing) Then
                RaiseEvent ARFD5RowDeleted(Me, New ARFD5RowChangeEvent(CType(e.Row,ARFD5Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ARFD5RowDeletingEvent) Is Nothing) Then
                RaiseEvent ARFD5RowDeleting(Me, New ARFD5RowChangeEvent(CType(e.Row,ARFD5Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveARFD5Row(ByVal row As ARFD5Row)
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
            attribute2.FixedValue = "ARFD5DataTable"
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
    Partial Public Class VendorOperationsDataTable
        Inherits Global.System.Data.TypedTableBase(Of VendorOperationsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnRecordedDt As Global.System.Data.DataColumn
        
        Private columnVend_ID As Global.System.Data.DataColumn
        
        Private columnBusinessYearStartDt As Global.System.Data.DataColumn
        
        Private columnBusinessYearEndDt As Global.System.Data.DataColumn
        
        Private columnLicenseNr As Global.System.Data.DataColumn
        
        Private columnStateAbbreviation As Global.System.Data.DataColumn
        
        Private columnTipStoreTypeCd As Global.System.Data.DataColumn
        
        Private columnFoodStampID As Global.System.Data.DataColumn
        
        Private columnPriceSurveyPrintIn As Global.System.Data.DataColumn
        
        Private columnScannersCd As Global.System.Data.DataColumn
        
        Private columnScansWICFoodsCd As Global.System.Data.DataColumn
        
        Private columnEBTLanesNr As Global.System.Data.DataColumn
        
        Private columnSundayIn As Global.System.Data.DataColumn
        
        Private columnMondayIn As Global.System.Data.DataColumn
        
        Private columnTuesdayIn As Global.System.Data.DataColumn
        
        Private columnWednesdayIn As Global.System.Data.DataColumn
        
        Private columnThursdayIn As Global.System.Data.DataColumn
        
        Private columnFridayIn As Global.System.Data.DataColumn
        
        Private columnSaturdayIn As Global.System.Data.DataColumn
        
        Private columnAllDayIn As Global.System.Data.DataColumn
        
        Private columnSundayBeginTime As Global.System.Data.DataColumn
        
        Private columnSundayEndTime As Global.System.Data.DataColumn
        
        Private columnMondayBeginTime As Global.System.Data.DataColumn
        
        Private columnMondayEndTime As Global.System.Data.DataColumn
        
        Private columnTuesdayBeginTime As Global.System.Data.DataColumn
        
        Private columnTuesdayEndTime As Global.System.Data.DataColumn
        
        Private columnWednesdayBeginTime As Global.System.Data.DataColumn
        
        Private columnWednesdayEndTime As Global.System.Data.DataColumn
        
        Private columnThursdayBeginTime As Global.System.Data.DataColumn
        
        Private columnThursdayEndTime As Global.System.Data.DataColumn
        
        Private columnFridayBeginTime As Global.System.Data.DataColumn
        
        Private columnFridayEndTime As Global.System.Data.DataColumn
        
        Private columnSaturdayBeginTime As Global.System.Data.DataColumn
        
        Private columnSaturdayEndTime As Global.System.Data.DataColumn
        
        Private columnACHIn As Global.System.Data.DataColumn
        
        Private columnACHDataCd As Global.System.Data.DataColumn
        
        Private columnACHBankName As Global.System.Data.DataColumn
        
        Private columnACHRoutingNumber As Global.System.Data.DataColumn
        
        Private columnACHAccountNumber As Global.System.Data.DataColumn
        
        Private columnForwardInstitutionID As Global.System.Data.DataColumn
        
        Private columnAcquiringInstitutionID As Global.System.Data.DataColumn
        
        Private columnECRSystemCd As Global.System.Data.DataColumn
        
        Private columnVersion4In As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        Private columnTimeZone As Global.System.Data.DataColumn
        
        Private columnACHAcctTypeCd As Global.System.Data.DataColumn
        
        Private columnAPLTypeCd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VendorOperations"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
