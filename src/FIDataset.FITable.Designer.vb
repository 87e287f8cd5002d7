Option Strict Off
Option Explicit On

Partial Public Class FIDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FIDataTable
        Inherits Global.System.Data.TypedTableBase(Of FIRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFI_Nr As Global.System.Data.DataColumn
        
        Private columnCln_ID As Global.System.Data.DataColumn
        
        Private columnSFI_ID As Global.System.Data.DataColumn
        
        Private columnVend_ID As Global.System.Data.DataColumn
        
        Private columnPart_ID As Global.System.Data.DataColumn
        
        Private columnStfp_ID As Global.System.Data.DataColumn
        
        Private columnPRX_ID As Global.System.Data.DataColumn
        
        Private columnCreateDt As Global.System.Data.DataColumn
        
        Private columnExpirationDt As Global.System.Data.DataColumn
        
        Private columnFirstUseDt As Global.System.Data.DataColumn
        
        Private columnLastUseDt As Global.System.Data.DataColumn
        
        Private columnRedemptionDt As Global.System.Data.DataColumn
        
        Private columnRedemptionAmt As Global.System.Data.DataColumn
        
        Private columnNotToExceedAmt As Global.System.Data.DataColumn
        
        Private columnAvgPriceAmt As Global.System.Data.DataColumn
        
        Private columnVoidReasonCd As Global.System.Data.DataColumn
        
        Private columnVoidDt As Global.System.Data.DataColumn
        
        Private columnReissuedFIIn As Global.System.Data.DataColumn
        
        Private columnComplianceBuyIn As Global.System.Data.DataColumn
        
        Private columnBankExtractIn As Global.System.Data.DataColumn
        
        Private columnBankExtractCtr As Global.System.Data.DataColumn
        
        Private columnBankExtractDt As Global.System.Data.DataColumn
        
        Private columnOriginalFINr As Global.System.Data.DataColumn
        
        Private columnMailedIn As Global.System.Data.DataColumn
        
        Private columnBankRejectDt As Global.System.Data.DataColumn
        
        Private columnBankRejectCd As Global.System.Data.DataColumn
        
        Private columnBankRejectAmt As Global.System.Data.DataColumn
        
        Private columnBankPayRequestDt As Global.System.Data.DataColumn
        
        Private columnRebateProcDt As Global.System.Data.DataColumn
        
        Private columnDBSource As Global.System.Data.DataColumn
        
        Private columnReissuedToVendorIn As Global.System.Data.DataColumn
        
        Private columnCheckMailedRsnCd As Global.System.Data.DataColumn
        
        Private columnFISeqNr As Global.System.Data.DataColumn
        
        Private columnProrationOverrideCd As Global.System.Data.DataColumn
        
        Private columnProrationCd As Global.System.Data.DataColumn
        
        Private columnDirectShipIn As Global.System.Data.DataColumn
        
        Private columnCashValueVoucherIn As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CheckMailedRsnCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckMailedRsnCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FISeqNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFISeqNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProrationOverrideCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProrationOverrideCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProrationCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProrationCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DirectShipInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectShipIn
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FIRow
            Get
                Return CType(Me.Rows(index),FIRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FIRowChanging As FIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FIRowChanged As FIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FIRowDeleting As FIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FIRowDeleted As FIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFIRow(ByVal row As FIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFIRow( _
                    ByVal ID As System.Guid,  _
                    ByVal FI_Nr As String,  _
                    ByVal Cln_ID As System.Guid,  _
                    ByVal SFI_ID As System.Guid,  _
                    ByVal Vend_ID As System.Guid,  _
                    ByVal Part_ID As System.Guid,  _
                    ByVal Stfp_ID As System.Guid,  _
                    ByVal PRX_ID As System.Guid,  _
                    ByVal CreateDt As System.DateTimeOffset,  _
                    ByVal ExpirationDt As System.DateTimeOffset,  _
                    ByVal FirstUseDt As System.DateTimeOffset,  _
                    ByVal LastUseDt As System.DateTimeOffset,  _
                    ByVal RedemptionDt As System.DateTimeOffset,  _
                    ByVal RedemptionAmt As Decimal,  _
                    ByVal NotToExceedAmt As Decimal,  _
                    ByVal AvgPriceAmt As Decimal,  _
                    ByVal VoidReasonCd As String,  _
                    ByVal VoidDt As System.DateTimeOffset,  _
                    ByVal ReissuedFIIn As Boolean,  _
                    ByVal ComplianceBuyIn As Boolean,  _
                    ByVal BankExtractIn As Boolean,  _
                    ByVal BankExtractCtr As Short,  _
                    ByVal BankExtractDt As System.DateTimeOffset,  _
                    ByVal OriginalFINr As String,  _
                    ByVal MailedIn As Boolean,  _
                    ByVal BankRejectDt As System.DateTimeOffset,  _
                    ByVal BankRejectCd As String,  _
                    ByVal BankRejectAmt As Decimal,  _
                    ByVal BankPayRequestDt As System.DateTimeOffset,  _
                    ByVal RebateProcDt As System.DateTimeOffset,  _
                    ByVal DBSource As String,  _
                    ByVal ReissuedToVendorIn As Boolean,  _
                    ByVal CheckMailedRsnCd As String,  _
                    ByVal FISeqNr As Byte,  _
                    ByVal ProrationOverrideCd As String,  _
                    ByVal ProrationCd As String,  _
                    ByVal DirectShipIn As Boolean,  _
                    ByVal CashValueVoucherIn As Boolean,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date) As FIRow
            Dim rowFIRow As FIRow = CType(Me.NewRow,FIRow)
            Dim columnValuesArray() As Object = New Object() {ID, FI_Nr, Cln_ID, SFI_ID, Vend_ID, Part_ID, Stfp_ID, PRX_ID, CreateDt, ExpirationDt, FirstUseDt, LastUseDt, RedemptionDt, RedemptionAmt, NotToExceedAmt, AvgPriceAmt, VoidReasonCd, VoidDt, ReissuedFIIn, ComplianceBuyIn, BankExtractIn, BankExtractCtr, BankExtractDt, OriginalFINr, MailedIn, BankRejectDt, BankRejectCd, BankRejectAmt, BankPayRequestDt, RebateProcDt, DBSource, ReissuedToVendorIn, CheckMailedRsnCd, FISeqNr, ProrationOverrideCd, ProrationCd, DirectShipIn, CashValueVoucherIn, InsertStfpID, InsertDt}
            rowFIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFIRow)
            Return rowFIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As FIRow
            Return CType(Me.Rows.Find(New Object() {ID}),FIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FIDataTable = CType(MyBase.Clone,FIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFI_Nr = MyBase.Columns("FI_Nr")
            Me.columnCln_ID = MyBase.Columns("Cln_ID")
            Me.columnSFI_ID = MyBase.Columns("SFI_ID")
            Me.columnVend_ID = MyBase.Columns("Vend_ID")
            Me.columnPart_ID = MyBase.Columns("Part_ID")
            Me.columnStfp_ID = MyBase.Columns("Stfp_ID")
            Me.columnPRX_ID = MyBase.Columns("PRX_ID")
            Me.columnCreateDt = MyBase.Columns("CreateDt")
            Me.columnExpirationDt = MyBase.Columns("ExpirationDt")
            Me.columnFirstUseDt = MyBase.Columns("FirstUseDt")
            Me.columnLastUseDt = MyBase.Columns("LastUseDt")
            Me.columnRedemptionDt = MyBase.Columns("RedemptionDt")
            Me.columnRedemptionAmt = MyBase.Columns("RedemptionAmt")
            Me.columnNotToExceedAmt = MyBase.Columns("NotToExceedAmt")
            Me.columnAvgPriceAmt = MyBase.Columns("AvgPriceAmt")
            Me.columnVoidReasonCd = MyBase.Columns("VoidReasonCd")
            Me.columnVoidDt = MyBase.Columns("VoidDt")
            Me.columnReissuedFIIn = MyBase.Columns("ReissuedFIIn")
            Me.columnComplianceBuyIn = MyBase.Columns("ComplianceBuyIn")
            Me.columnBankExtractIn = MyBase.Columns("BankExtractIn")
            Me.columnBankExtractCtr = MyBase.Columns("BankExtractCtr")
            Me.columnBankExtractDt = MyBase.Columns("BankExtractDt")
            Me.columnOriginalFINr = MyBase.Columns("OriginalFINr")
            Me.columnMailedIn = MyBase.Columns("MailedIn")
            Me.columnBankRejectDt = MyBase.Columns("BankRejectDt")
            Me.columnBankRejectCd = MyBase.Columns("BankRejectCd")
            Me.columnBankRejectAmt = MyBase.Columns("BankRejectAmt")
            Me.columnBankPayRequestDt = MyBase.Columns("BankPayRequestDt")
            Me.columnRebateProcDt = MyBase.Columns("RebateProcDt")
            Me.columnDBSource = MyBase.Columns("DBSource")
            Me.columnReissuedToVendorIn = MyBase.Columns("ReissuedToVendorIn")
            Me.columnCheckMailedRsnCd = MyBase.Columns("CheckMailedRsnCd")
            Me.columnFISeqNr = MyBase.Columns("FISeqNr")
            Me.columnProrationOverrideCd = MyBase.Columns("ProrationOverrideCd")
            Me.columnProrationCd = MyBase.Columns("ProrationCd")
            Me.columnDirectShipIn = MyBase.Columns("DirectShipIn")
            Me.columnCashValueVoucherIn = MyBase.Columns("CashValueVoucherIn")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFI_Nr = New Global.System.Data.DataColumn("FI_Nr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFI_Nr)
            Me.columnCln_ID = New Global.System.Data.DataColumn("Cln_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCln_ID)
            Me.columnSFI_ID = New Global.System.Data.DataColumn("SFI_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFI_ID)
            Me.columnVend_ID = New Global.System.Data.DataColumn("Vend_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVend_ID)
            Me.columnPart_ID = New Global.System.Data.DataColumn("Part_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_ID)
            Me.columnStfp_ID = New Global.System.Data.DataColumn("Stfp_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStfp_ID)
            Me.columnPRX_ID = New Global.System.Data.DataColumn("PRX_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRX_ID)
            Me.columnCreateDt = New Global.System.Data.DataColumn("CreateDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDt)
            Me.columnExpirationDt = New Global.System.Data.DataColumn("ExpirationDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpirationDt)
            Me.columnFirstUseDt = New Global.System.Data.DataColumn("FirstUseDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstUseDt)
            Me.columnLastUseDt = New Global.System.Data.DataColumn("LastUseDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUseDt)
            Me.columnRedemptionDt = New Global.System.Data.DataColumn("RedemptionDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedemptionDt)
            Me.columnRedemptionAmt = New Global.System.Data.DataColumn("RedemptionAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedemptionAmt)
            Me.columnNotToExceedAmt = New Global.System.Data.DataColumn("NotToExceedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotToExceedAmt)
            Me.columnAvgPriceAmt = New Global.System.Data.DataColumn("AvgPriceAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgPriceAmt)
            Me.columnVoidReasonCd = New Global.System.Data.DataColumn("VoidReasonCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoidReasonCd)
            Me.columnVoidDt = New Global.System.Data.DataColumn("VoidDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoidDt)
            Me.columnReissuedFIIn = New Global.System.Data.DataColumn("ReissuedFIIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReissuedFIIn)
            Me.columnComplianceBuyIn = New Global.System.Data.DataColumn("ComplianceBuyIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplianceBuyIn)
            Me.columnBankExtractIn = New Global.System.Data.DataColumn("BankExtractIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankExtractIn)
            Me.columnBankExtractCtr = New Global.System.Data.DataColumn("BankExtractCtr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankExtractCtr)
            Me.columnBankExtractDt = New Global.System.Data.DataColumn("BankExtractDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankExtractDt)
            Me.columnOriginalFINr = New Global.System.Data.DataColumn("OriginalFINr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalFINr)
            Me.columnMailedIn = New Global.System.Data.DataColumn("MailedIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailedIn)
            Me.columnBankRejectDt = New Global.System.Data.DataColumn("BankRejectDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankRejectDt)
            Me.columnBankRejectCd = New Global.System.Data.DataColumn("BankRejectCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankRejectCd)
            Me.columnBankRejectAmt = New Global.System.Data.DataColumn("BankRejectAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankRejectAmt)
            Me.columnBankPayRequestDt = New Global.System.Data.DataColumn("BankPayRequestDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankPayRequestDt)
            Me.columnRebateProcDt = New Global.System.Data.DataColumn("RebateProcDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebateProcDt)
            Me.columnDBSource = New Global.System.Data.DataColumn("DBSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBSource)
            Me.columnReissuedToVendorIn = New Global.System.Data.DataColumn("ReissuedToVendorIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReissuedToVendorIn)
            Me.columnCheckMailedRsnCd = New Global.System.Data.DataColumn("CheckMailedRsnCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckMailedRsnCd)
            Me.columnFISeqNr = New Global.System.Data.DataColumn("FISeqNr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFISeqNr)
            Me.columnProrationOverrideCd = New Global.System.Data.DataColumn("ProrationOverrideCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProrationOverrideCd)
            Me.columnProrationCd = New Global.System.Data.DataColumn("ProrationCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProrationCd)
            Me.columnDirectShipIn = New Global.System.Data.DataColumn("DirectShipIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectShipIn)
            Me.columnCashValueVoucherIn = New Global.System.Data.DataColumn("CashValueVoucherIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashValueVoucherIn)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnFI_Nr.AllowDBNull = false
            Me.columnFI_Nr.MaxLength = 10
            Me.columnCln_ID.AllowDBNull = false
            Me.columnSFI_ID.AllowDBNull = false
            Me.columnStfp_ID.AllowDBNull = false
            Me.columnVoidReasonCd.MaxLength = 4
            Me.columnReissuedFIIn.AllowDBNull = false
            Me.columnComplianceBuyIn.AllowDBNull = false
            Me.columnBankExtractIn.AllowDBNull = false
            Me.columnBankExtractCtr.AllowDBNull = false
            Me.columnOriginalFINr.MaxLength = 10
            Me.columnMailedIn.AllowDBNull = false
            Me.columnBankRejectCd.MaxLength = 4
            Me.columnDBSource.MaxLength = 255
            Me.columnReissuedToVendorIn.AllowDBNull = false
            Me.columnCheckMailedRsnCd.MaxLength = 4
            Me.columnFISeqNr.AllowDBNull = false
            Me.columnProrationOverrideCd.MaxLength = 4
            Me.columnProrationCd.MaxLength = 4
            Me.columnDirectShipIn.AllowDBNull = false
            Me.columnCashValueVoucherIn.AllowDBNull = false
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFIRow() As FIRow
            Return CType(Me.NewRow,FIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FIRowChangedEvent) Is Nothing) Then
                RaiseEvent FIRowChanged(Me, New FIRowChangeEvent(CType(e.Row,FIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FIRowChangingEvent) Is Nothing) Then
                RaiseEvent FIRowChanging(Me, New FIRowChangeEvent(CType(e.Row,FIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FIRowDeletedEvent) Is Nothing) Then
                RaiseEvent FIRowDeleted(Me, New FIRowChangeEvent(CType(e.Row,FIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FIRowDeletingEvent) Is Nothing) Then
                RaiseEvent FIRowDeleting(Me, New FIRowChangeEvent(CType(e.Row,FIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFIRow(ByVal row As FIRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
