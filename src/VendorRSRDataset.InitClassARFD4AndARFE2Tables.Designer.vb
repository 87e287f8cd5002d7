Option Strict Off
Option Explicit On

Partial Public Class VendorRSRDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "VendorRSRDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/VendorRSRDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVendorAdjustment = New VendorAdjustmentDataTable()
        MyBase.Tables.Add(Me.tableVendorAdjustment)
        Me.tableClaimErrorFile = New ClaimErrorFileDataTable()
        MyBase.Tables.Add(Me.tableClaimErrorFile)
        Me.tableARFD5Adjustment = New ARFD5AdjustmentDataTable()
        MyBase.Tables.Add(Me.tableARFD5Adjustment)
        Me.tableVendorNoticeofChange = New VendorNoticeofChangeDataTable()
        MyBase.Tables.Add(Me.tableVendorNoticeofChange)
        Me.tableARF = New ARFDataTable()
        MyBase.Tables.Add(Me.tableARF)
        Me.tableARFD5 = New ARFD5DataTable()
        MyBase.Tables.Add(Me.tableARFD5)
        Me.tableARFD4 = New ARFD4DataTable()
        MyBase.Tables.Add(Me.tableARFD4)
        Me.tableARFE2 = New ARFE2DataTable()
        MyBase.Tables.Add(Me.tableARFE2)
        Me.tableRSRVendor = New RSRVendorDataTable()
        MyBase.Tables.Add(Me.tableRSRVendor)
        Me.tableScannedDocument = New ScannedDocumentDataTable()
        MyBase.Tables.Add(Me.tableScannedDocument)
        Me.relationFK_ARFD5_VendorAdjustment = New Global.System.Data.DataRelation("FK_ARFD5_VendorAdjustment", New Global.System.Data.DataColumn() {Me.tableVendorAdjustment.IDColumn}, New Global.System.Data.DataColumn() {Me.tableARFD5.VendorAdj_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_ARFD5_VendorAdjustment)
        Me.relationFK_VendorAdjustment_Vendor = New Global.System.Data.DataRelation("FK_VendorAdjustment_Vendor", New Global.System.Data.DataColumn() {Me.tableRSRVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorAdjustment.Vend_IDColumn}, false)
        Me.relationFK_VendorAdjustment_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_VendorAdjustment_Vendor)
        Me.relationFK_ARFD5_ARF = New Global.System.Data.DataRelation("FK_ARFD5_ARF", New Global.System.Data.DataColumn() {Me.tableARF.IDColumn}, New Global.System.Data.DataColumn() {Me.tableARFD5.ARF_IDColumn}, false)
        Me.relationFK_ARFD5_ARF.Nested = true
        Me.Relations.Add(Me.relationFK_ARFD5_ARF)
        Me.relationFK_ARFE2_ARFD4 = New Global.System.Data.DataRelation("FK_ARFE2_ARFD4", New Global.System.Data.DataColumn() {Me.tableARFD4.IDColumn}, New Global.System.Data.DataColumn() {Me.tableARFE2.ARFD4_IDColumn}, false)
        Me.relationFK_ARFE2_ARFD4.Nested = true
        Me.Relations.Add(Me.relationFK_ARFE2_ARFD4)
        Me.relationFK_ARFD4_ARF = New Global.System.Data.DataRelation("FK_ARFD4_ARF", New Global.System.Data.DataColumn() {Me.tableARF.IDColumn}, New Global.System.Data.DataColumn() {Me.tableARFD4.ARF_IDColumn}, false)
        Me.relationFK_ARFD4_ARF.Nested = true
        Me.Relations.Add(Me.relationFK_ARFD4_ARF)
        Me.relationFK_ARF_Vendor = New Global.System.Data.DataRelation("FK_ARF_Vendor", New Global.System.Data.DataColumn() {Me.tableRSRVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableARF.Vend_IDColumn}, false)
        Me.relationFK_ARF_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_ARF_Vendor)
        Me.relationFK_ClaimErrorFile_Vendor = New Global.System.Data.DataRelation("FK_ClaimErrorFile_Vendor", New Global.System.Data.DataColumn() {Me.tableRSRVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableClaimErrorFile.Vend_IDColumn}, false)
        Me.relationFK_ClaimErrorFile_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_ClaimErrorFile_Vendor)
        Me.relationFK_VendorNoticeofChange_Vendor = New Global.System.Data.DataRelation("FK_VendorNoticeofChange_Vendor", New Global.System.Data.DataColumn() {Me.tableRSRVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorNoticeofChange.Vend_IDColumn}, false)
        Me.relationFK_VendorNoticeofChange_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_VendorNoticeofChange_Vendor)
        Me.relationFK_ScannedDocument_Vendor = New Global.System.Data.DataRelation("FK_ScannedDocument_Vendor", New Global.System.Data.DataColumn() {Me.tableRSRVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableScannedDocument.Vend_IDColumn}, false)
        Me.relationFK_ScannedDocument_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_ScannedDocument_Vendor)
        ' ARF is the child here, as the save order has it (ARF.VendorAdj_ID).
        Me.relationFK_ARF_VendorAdjustment = New Global.System.Data.DataRelation("FK_ARF_VendorAdjustment", New Global.System.Data.DataColumn() {Me.tableVendorAdjustment.IDColumn}, New Global.System.Data.DataColumn() {Me.tableARF.VendorAdj_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_ARF_VendorAdjustment)
        Me.relationFK_ARFD5_VendorAdjustment1 = New Global.System.Data.DataRelation("FK_ARFD5_VendorAdjustment1", New Global.System.Data.DataColumn() {Me.tableVendorAdjustment.IDColumn}, New Global.System.Data.DataColumn() {Me.tableARFD5Adjustment.VendorAdj_IDColumn}, false)
        Me.relationFK_ARFD5_VendorAdjustment1.Nested = true
        Me.Relations.Add(Me.relationFK_ARFD5_VendorAdjustment1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub ARFD4RowChangeEventHandler(ByVal sender As Object, ByVal e As ARFD4RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ARFD4DataTable
        Inherits Global.System.Data.TypedTableBase(Of ARFD4Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ARFD4"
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
        Public ReadOnly Property EBTC_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEBTC_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EBTCI_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEBTCI_ID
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
        Public ReadOnly Property DiscountAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountAmt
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
        Public ReadOnly Property POSCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSCC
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
        Public ReadOnly Property TraceNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraceNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RecSeqNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecSeqNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IncludeVenAdjInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeVenAdjIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property OutsideHoursCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutsideHoursCd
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
        Public ReadOnly Property CardNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MRCCodeDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRCCodeDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ARFFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARFFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property X993VersionCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnX993VersionCd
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
        Public ReadOnly Property ARFNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARFName
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ARFD4RowChanging As ARFD4RowChangeEventHandler
    End Class
    
    Partial Public Class ARFE2DataTable
        Inherits Global.System.Data.TypedTableBase(Of ARFE2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ItemDiscountAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDiscountAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property UPCPLULengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPCPLULength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IncludeVenAdjInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeVenAdjIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HRVACdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHRVACd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property PriceAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property StandardDeviationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStandardDeviation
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
        Public ReadOnly Property UPCPLUDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPCPLUDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DisplayFoodCategoryDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayFoodCategoryDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DisplayFoodSubcategoryDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayFoodSubcategoryDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MRCCodeDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRCCodeDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RequestedUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequestedUnits
            End Get
        End Property
        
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
            Me.columnDisplayFoodSubcategoryDescription = MyBase.Columns("DisplayFoodSubcategoryDescription")
            Me.columnMRCCodeDescription = MyBase.Columns("MRCCodeDescription")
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
            Me.columnDisplayFoodSubcategoryDescription = New Global.System.Data.DataColumn("DisplayFoodSubcategoryDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayFoodSubcategoryDescription)
            Me.columnMRCCodeDescription = New Global.System.Data.DataColumn("MRCCodeDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRCCodeDescription)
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
            Me.columnDisplayFoodSubcategoryDescription.ReadOnly = true
            Me.columnDisplayFoodSubcategoryDescription.MaxLength = 60
            Me.columnMRCCodeDescription.ReadOnly = true
            Me.columnMRCCodeDescription.MaxLength = 50
            Me.Namespace = "http://tempuri.org/VendorRSRDataset.xsd"
        End Sub
        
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
    End Class
    
End Class
