Option Strict Off
Option Explicit On

Partial Public Class VendorReadOnlyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VendorOperationsReadOnlyDataTable
        Inherits Global.System.Data.TypedTableBase(Of VendorOperationsReadOnlyRow)
        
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
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaturdayBeginTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturdayBeginTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaturdayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturdayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACHInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACHIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACHDataCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACHDataCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACHBankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACHBankName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACHRoutingNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACHRoutingNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACHAccountNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACHAccountNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForwardInstitutionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForwardInstitutionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AcquiringInstitutionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquiringInstitutionID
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VendorOperationsReadOnlyRow
            Get
                Return CType(Me.Rows(index),VendorOperationsReadOnlyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VendorOperationsReadOnlyRowChanging As VendorOperationsReadOnlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VendorOperationsReadOnlyRowChanged As VendorOperationsReadOnlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VendorOperationsReadOnlyRowDeleting As VendorOperationsReadOnlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VendorOperationsReadOnlyRowDeleted As VendorOperationsReadOnlyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVendorOperationsReadOnlyRow(ByVal row As VendorOperationsReadOnlyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVendorOperationsReadOnlyRow( _
                    ByVal RecordedDt As Date,  _
                    ByVal parentVendorReadOnlyRowByFK_VendorOperations_Vendor As VendorReadOnlyRow,  _
                    ByVal BusinessYearStartDt As Date,  _
                    ByVal BusinessYearEndDt As Date,  _
                    ByVal LicenseNr As String,  _
                    ByVal StateAbbreviation As String,  _
                    ByVal TipStoreTypeCd As String,  _
                    ByVal FoodStampID As String,  _
                    ByVal PriceSurveyPrintIn As Boolean,  _
                    ByVal ScannersCd As String,  _
                    ByVal ScansWICFoodsCd As String,  _
                    ByVal EBTLanesNr As Byte,  _
                    ByVal SundayIn As Boolean,  _
                    ByVal MondayIn As Boolean,  _
                    ByVal TuesdayIn As Boolean,  _
                    ByVal WednesdayIn As Boolean,  _
                    ByVal ThursdayIn As Boolean,  _
                    ByVal FridayIn As Boolean,  _
                    ByVal SaturdayIn As Boolean,  _
                    ByVal AllDayIn As Boolean,  _
                    ByVal SundayBeginTime As Date,  _
                    ByVal SundayEndTime As Date,  _
                    ByVal MondayBeginTime As Date,  _
                    ByVal MondayEndTime As Date,  _
                    ByVal TuesdayBeginTime As Date,  _
                    ByVal TuesdayEndTime As Date,  _
                    ByVal WednesdayBeginTime As Date,  _
                    ByVal WednesdayEndTime As Date,  _
                    ByVal ThursdayBeginTime As Date,  _
                    ByVal ThursdayEndTime As Date,  _
                    ByVal FridayBeginTime As Date,  _
                    ByVal FridayEndTime As Date,  _
                    ByVal SaturdayBeginTime As Date,  _
                    ByVal SaturdayEndTime As Date,  _
                    ByVal ACHIn As Boolean,  _
                    ByVal ACHDataCd As String,  _
                    ByVal ACHBankName As String,  _
                    ByVal ACHRoutingNumber As String,  _
                    ByVal ACHAccountNumber As String,  _
                    ByVal ForwardInstitutionID As System.Guid,  _
                    ByVal AcquiringInstitutionID As System.Guid,  _
                    ByVal InsertStfpID As System.Guid,  _
                    ByVal InsertDt As Date,  _
                    ByVal ModifyStfpID As System.Guid,  _
                    ByVal ModifyDt As Date,  _
                    ByVal ID As System.Guid) As VendorOperationsReadOnlyRow
            Dim rowVendorOperationsReadOnlyRow As VendorOperationsReadOnlyRow = CType(Me.NewRow,VendorOperationsReadOnlyRow)
            Dim columnValuesArray() As Object = New Object() {RecordedDt, Nothing, BusinessYearStartDt, BusinessYearEndDt, LicenseNr, StateAbbreviation, TipStoreTypeCd, FoodStampID, PriceSurveyPrintIn, ScannersCd, ScansWICFoodsCd, EBTLanesNr, SundayIn, MondayIn, TuesdayIn, WednesdayIn, ThursdayIn, FridayIn, SaturdayIn, AllDayIn, SundayBeginTime, SundayEndTime, MondayBeginTime, MondayEndTime, TuesdayBeginTime, TuesdayEndTime, WednesdayBeginTime, WednesdayEndTime, ThursdayBeginTime, ThursdayEndTime, FridayBeginTime, FridayEndTime, SaturdayBeginTime, SaturdayEndTime, ACHIn, ACHDataCd, ACHBankName, ACHRoutingNumber, ACHAccountNumber, ForwardInstitutionID, AcquiringInstitutionID, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, ID}
            If (Not (parentVendorReadOnlyRowByFK_VendorOperations_Vendor) Is Nothing) Then
                columnValuesArray(1) = parentVendorReadOnlyRowByFK_VendorOperations_Vendor(0)
            End If
            rowVendorOperationsReadOnlyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVendorOperationsReadOnlyRow)
            Return rowVendorOperationsReadOnlyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As VendorOperationsReadOnlyRow
            Return CType(Me.Rows.Find(New Object() {ID}),VendorOperationsReadOnlyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VendorOperationsReadOnlyDataTable = CType(MyBase.Clone,VendorOperationsReadOnlyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VendorOperationsReadOnlyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRecordedDt = MyBase.Columns("RecordedDt")
            Me.columnVend_ID = MyBase.Columns("Vend_ID")
            Me.columnBusinessYearStartDt = MyBase.Columns("BusinessYearStartDt")
            Me.columnBusinessYearEndDt = MyBase.Columns("BusinessYearEndDt")
            Me.columnLicenseNr = MyBase.Columns("LicenseNr")
            Me.columnStateAbbreviation = MyBase.Columns("StateAbbreviation")
            Me.columnTipStoreTypeCd = MyBase.Columns("TipStoreTypeCd")
            Me.columnFoodStampID = MyBase.Columns("FoodStampID")
            Me.columnPriceSurveyPrintIn = MyBase.Columns("PriceSurveyPrintIn")
            Me.columnScannersCd = MyBase.Columns("ScannersCd")
            Me.columnScansWICFoodsCd = MyBase.Columns("ScansWICFoodsCd")
            Me.columnEBTLanesNr = MyBase.Columns("EBTLanesNr")
            Me.columnSundayIn = MyBase.Columns("SundayIn")
            Me.columnMondayIn = MyBase.Columns("MondayIn")
            Me.columnTuesdayIn = MyBase.Columns("TuesdayIn")
            Me.columnWednesdayIn = MyBase.Columns("WednesdayIn")
            Me.columnThursdayIn = MyBase.Columns("ThursdayIn")
            Me.columnFridayIn = MyBase.Columns("FridayIn")
            Me.columnSaturdayIn = MyBase.Columns("SaturdayIn")
            Me.columnAllDayIn = MyBase.Columns("AllDayIn")
            Me.columnSundayBeginTime = MyBase.Columns("SundayBeginTime")
            Me.columnSundayEndTime = MyBase.Columns("SundayEndTime")
            Me.columnMondayBeginTime = MyBase.Columns("MondayBeginTime")
            Me.columnMondayEndTime = MyBase.Columns("MondayEndTime")
            Me.columnTuesdayBeginTime = MyBase.Columns("TuesdayBeginTime")
            Me.columnTuesdayEndTime = MyBase.Columns("TuesdayEndTime")
            Me.columnWednesdayBeginTime = MyBase.Columns("WednesdayBeginTime")
            Me.columnWednesdayEndTime = MyBase.Columns("WednesdayEndTime")
            Me.columnThursdayBeginTime = MyBase.Columns("ThursdayBeginTime")
            Me.columnThursdayEndTime = MyBase.Columns("ThursdayEndTime")
            Me.columnFridayBeginTime = MyBase.Columns("FridayBeginTime")
            Me.columnFridayEndTime = MyBase.Columns("FridayEndTime")
            Me.columnSaturdayBeginTime = MyBase.Columns("SaturdayBeginTime")
            Me.columnSaturdayEndTime = MyBase.Columns("SaturdayEndTime")
            Me.columnACHIn = MyBase.Columns("ACHIn")
            Me.columnACHDataCd = MyBase.Columns("ACHDataCd")
            Me.columnACHBankName = MyBase.Columns("ACHBankName")
            Me.columnACHRoutingNumber = MyBase.Columns("ACHRoutingNumber")
            Me.columnACHAccountNumber = MyBase.Columns("ACHAccountNumber")
            Me.columnForwardInstitutionID = MyBase.Columns("ForwardInstitutionID")
            Me.columnAcquiringInstitutionID = MyBase.Columns("AcquiringInstitutionID")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
    End Class
    
End Class
