' Sends the pending changes held in this typed DataSet back to the database, using one table
' adapter per table, and defines the VendorContact typed table. The save method makes two passes
' over the same 48 tables. The first pass sends only deleted rows; the second sends only added and
' modified rows, in an order that mostly reverses the first. Vendor, ARF, ARFD4 and VendorStatus
' are deleted last and written first, so rows that point at them are removed before them and
' written after them. The nested VendorContact table keeps one DataColumn field per column,
' returns those fields through read-only properties, and declares four row events that share one
' handler type.
Partial Public Class VendorDataset
    Inherits DataSet

    ''' <summary>
    ''' Builds a new adapter for each of the 48 tables on every call, so nothing carries over
    ''' between saves. No transaction or error handling wraps the Update calls. An exception from
    ''' any of them ends the method, and every table later in the sequence goes unsent on that call.
    ''' The method is Overridable, so a subclass can replace the whole sequence, including its
    ''' ordering.
    ''' </summary>
    Public Overridable Sub SaveVendorDataset()
        Dim vendorContactAdapter As New VendorDatasetTableAdapters.VendorContactTableAdapter()
        Dim vendorWholesalerAdapter As New VendorDatasetTableAdapters.VendorWholesalerTableAdapter()
        Dim vendorPGFactorsAdapter As New VendorDatasetTableAdapters.VendorPGFactorsTableAdapter()
        Dim vendorEventLogAdapter As New VendorDatasetTableAdapters.VendorEventLogTableAdapter()
        Dim vendorApplicationAdapter As New VendorDatasetTableAdapters.VendorApplicationTableAdapter()
        Dim vendorFeedbackAdapter As New VendorDatasetTableAdapters.VendorFeedbackTableAdapter()
        Dim vendorFeedbackActionAdapter As New VendorDatasetTableAdapters.VendorFeedbackActionTableAdapter()
        Dim vendorEducationalBuyAdapter As New VendorDatasetTableAdapters.VendorEducationalBuyTableAdapter()
        Dim vendorRoutineMonitoringAdapter As New VendorDatasetTableAdapters.VendorRoutineMonitoringTableAdapter()
        Dim routineMonitoringViolationAdapter As New VendorDatasetTableAdapters.RoutineMonitoringViolationTableAdapter()
        Dim routineMonitoringChecklistAdapter As New VendorDatasetTableAdapters.RoutineMonitoringChecklistTableAdapter()
        Dim routineMonitoringActionAdapter As New VendorDatasetTableAdapters.RoutineMonitoringActionTableAdapter()
        Dim routineMonitoringBuyTransactionAdapter As New VendorDatasetTableAdapters.RoutineMonitoringBuyTransactionTableAdapter()
        Dim foodWaiverAdapter As New VendorDatasetTableAdapters.FoodWaiverTableAdapter()
        Dim vendorInvestigationAdapter As New VendorDatasetTableAdapters.VendorInvestigationTableAdapter()
        Dim vendorInvestActivityAdapter As New VendorDatasetTableAdapters.VendorInvestActivityTableAdapter()
        Dim vendorRiskAdapter As New VendorDatasetTableAdapters.VendorRiskTableAdapter()
        Dim vendorInvestActionAdapter As New VendorDatasetTableAdapters.VendorInvestActionTableAdapter()
        Dim vendorInvestFIAdapter As New VendorDatasetTableAdapters.VendorInvestFITableAdapter()
        Dim vendorInvestFoodAdapter As New VendorDatasetTableAdapters.VendorInvestFoodTableAdapter()
        Dim civilMoneyPenaltyAdapter As New VendorDatasetTableAdapters.CivilMoneyPenaltyTableAdapter()
        Dim vendorTrainingAdapter As New VendorDatasetTableAdapters.VendorTrainingTableAdapter()
        Dim vTrainingContentAdapter As New VendorDatasetTableAdapters.VTrainingContentTableAdapter()
        Dim vTrainingMethodAdapter As New VendorDatasetTableAdapters.VTrainingMethodTableAdapter()
        Dim vendorAdapter As New VendorDatasetTableAdapters.VendorTableAdapter()
        Dim limitingCriteriaChecklistAdapter As New VendorDatasetTableAdapters.LimitingCriteriaChecklistTableAdapter()
        Dim selectionCriteriaChecklistAdapter As New VendorDatasetTableAdapters.SelectionCriteriaChecklistTableAdapter()
        Dim vendorIneligibleReasonAdapter As New VendorDatasetTableAdapters.VendorIneligibleReasonTableAdapter()
        Dim applicationMilestoneAdapter As New VendorDatasetTableAdapters.ApplicationMilestoneTableAdapter()
        Dim vendorTerminationAdapter As New VendorDatasetTableAdapters.VendorTerminationTableAdapter()
        Dim vendorFeedbackViolationAdapter As New VendorDatasetTableAdapters.VendorFeedbackViolationTableAdapter()
        Dim vendorMonthlySalesAdapter As New VendorDatasetTableAdapters.VendorMonthlySalesTableAdapter()
        Dim educationalBuyTransactionAdapter As New VendorDatasetTableAdapters.EducationalBuyTransactionTableAdapter()
        Dim educationalBuyChecklistAdapter As New VendorDatasetTableAdapters.EducationalBuyChecklistTableAdapter()
        Dim vendorSalesAdapter As New VendorDatasetTableAdapters.VendorSalesTableAdapter()
        Dim vendorAddressAdapter As New VendorDatasetTableAdapters.VendorAddressTableAdapter()
        Dim complianceBuyChecklistAdapter As New VendorDatasetTableAdapters.ComplianceBuyChecklistTableAdapter()
        Dim vendorInvActViolationAdapter As New VendorDatasetTableAdapters.VendorInvActViolationTableAdapter()
        Dim vendorInvestAppealAdapter As New VendorDatasetTableAdapters.VendorInvestAppealTableAdapter()
        Dim vendorStatusAppealAdapter As New VendorDatasetTableAdapters.VendorStatusAppealTableAdapter()
        Dim vendor798IncomeTrackingAdapter As New VendorDatasetTableAdapters.Vendor798IncomeTrackingTableAdapter()
        Dim vendorStatusAdapter As New VendorDatasetTableAdapters.VendorStatusTableAdapter()
        Dim arfAdapter As New VendorDatasetTableAdapters.ARFTableAdapter()
        Dim arfD4Adapter As New VendorDatasetTableAdapters.ARFD4TableAdapter()
        Dim arfE2Adapter As New VendorDatasetTableAdapters.ARFE2TableAdapter()
        Dim arfD5Adapter As New VendorDatasetTableAdapters.ARFD5TableAdapter()
        Dim vendorOperationsAdapter As New VendorDatasetTableAdapters.VendorOperationsTableAdapter()
        Dim scannedDocumentAdapter As New VendorDatasetTableAdapters.ScannedDocumentTableAdapter()
        ' The first pass uses Select with no filter, no sort and DataViewRowState.Deleted, so each
        ' array holds only rows marked for deletion. Each Update in this pass can therefore only
        ' issue deletes. A table with nothing deleted yields an empty array and sends no command.
        ' The one rows variable is reused for every table in both passes.
        Dim rows As DataRow() = ScannedDocument.Select(Nothing, Nothing, DataViewRowState.Deleted)
        scannedDocumentAdapter.Update(rows)
        rows = VendorOperations.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorOperationsAdapter.Update(rows)
        ' ARFD5 and ARFE2 are deleted here, near the start, and written near the end of the second
        ' pass. Because of that mirrored placement, rows in these tables never outlive or precede
        ' the earlier tables in each pass.
        rows = ARFD5.Select(Nothing, Nothing, DataViewRowState.Deleted)
        arfD5Adapter.Update(rows)
        rows = ARFE2.Select(Nothing, Nothing, DataViewRowState.Deleted)
        arfE2Adapter.Update(rows)
        rows = VendorStatusAppeal.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorStatusAppealAdapter.Update(rows)
        rows = VendorTermination.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorTerminationAdapter.Update(rows)
        rows = Vendor798IncomeTracking.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendor798IncomeTrackingAdapter.Update(rows)
        rows = FoodWaiver.Select(Nothing, Nothing, DataViewRowState.Deleted)
        foodWaiverAdapter.Update(rows)
        rows = VendorAddress.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorAddressAdapter.Update(rows)
        rows = VendorSales.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorSalesAdapter.Update(rows)
        rows = VendorMonthlySales.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorMonthlySalesAdapter.Update(rows)
        rows = LimitingCriteriaChecklist.Select(Nothing, Nothing, DataViewRowState.Deleted)
        limitingCriteriaChecklistAdapter.Update(rows)
        rows = ApplicationMilestone.Select(Nothing, Nothing, DataViewRowState.Deleted)
        applicationMilestoneAdapter.Update(rows)
        rows = VendorIneligibleReason.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorIneligibleReasonAdapter.Update(rows)
        rows = SelectionCriteriaChecklist.Select(Nothing, Nothing, DataViewRowState.Deleted)
        selectionCriteriaChecklistAdapter.Update(rows)
        ' VendorApplication is deleted only after SelectionCriteriaChecklist,
        ' VendorIneligibleReason, ApplicationMilestone and LimitingCriteriaChecklist. In the
        ' second pass it is written before all four of them.
        rows = VendorApplication.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorApplicationAdapter.Update(rows)
        rows = VendorRisk.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorRiskAdapter.Update(rows)
        rows = VendorFeedbackViolation.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorFeedbackViolationAdapter.Update(rows)
        ' VendorFeedbackViolation and VendorFeedbackAction are cleared before VendorFeedback. The
        ' second pass writes VendorFeedback first and then these two, so the feedback group is
        ' handled detail-first here and parent-first there.
        rows = VendorFeedbackAction.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorFeedbackActionAdapter.Update(rows)
        rows = VendorFeedback.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorFeedbackAdapter.Update(rows)
        rows = VendorWholesaler.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorWholesalerAdapter.Update(rows)
        ' The four RoutineMonitoring detail tables are deleted ahead of VendorRoutineMonitoring.
        ' The second pass writes VendorRoutineMonitoring ahead of all four.
        rows = RoutineMonitoringViolation.Select(Nothing, Nothing, DataViewRowState.Deleted)
        routineMonitoringViolationAdapter.Update(rows)
        rows = RoutineMonitoringChecklist.Select(Nothing, Nothing, DataViewRowState.Deleted)
        routineMonitoringChecklistAdapter.Update(rows)
        rows = RoutineMonitoringAction.Select(Nothing, Nothing, DataViewRowState.Deleted)
        routineMonitoringActionAdapter.Update(rows)
        rows = RoutineMonitoringBuyTransaction.Select(Nothing, Nothing, DataViewRowState.Deleted)
        routineMonitoringBuyTransactionAdapter.Update(rows)
        rows = VendorRoutineMonitoring.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorRoutineMonitoringAdapter.Update(rows)
        ' EducationalBuyChecklist and EducationalBuyTransaction leave before VendorEducationalBuy.
        ' EducationalBuyTransaction is also cleared long before ARFD4, which it points at
        ' according to the note before VendorStatus.
        rows = EducationalBuyChecklist.Select(Nothing, Nothing, DataViewRowState.Deleted)
        educationalBuyChecklistAdapter.Update(rows)
        rows = EducationalBuyTransaction.Select(Nothing, Nothing, DataViewRowState.Deleted)
        educationalBuyTransactionAdapter.Update(rows)
        rows = VendorEducationalBuy.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorEducationalBuyAdapter.Update(rows)
        ' VTrainingMethod and VTrainingContent are deleted before VendorTraining. The second pass
        ' writes VendorTraining before both of them.
        rows = VTrainingMethod.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vTrainingMethodAdapter.Update(rows)
        rows = VTrainingContent.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vTrainingContentAdapter.Update(rows)
        rows = VendorTraining.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorTrainingAdapter.Update(rows)
        rows = VendorEventLog.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorEventLogAdapter.Update(rows)
        rows = VendorPGFactors.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorPGFactorsAdapter.Update(rows)
        rows = VendorContact.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorContactAdapter.Update(rows)
        ' VendorInvestAppeal opens the investigation group, so its deletes reach the database
        ' before those of VendorStatus, which it points at. VendorInvestFI is likewise cleared
        ' before ARFD4.
        rows = VendorInvestAppeal.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorInvestAppealAdapter.Update(rows)
        rows = VendorInvActViolation.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorInvActViolationAdapter.Update(rows)
        rows = ComplianceBuyChecklist.Select(Nothing, Nothing, DataViewRowState.Deleted)
        complianceBuyChecklistAdapter.Update(rows)
        rows = VendorInvestAction.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorInvestActionAdapter.Update(rows)
        rows = VendorInvestFood.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorInvestFoodAdapter.Update(rows)
        rows = VendorInvestFI.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorInvestFIAdapter.Update(rows)
        rows = VendorInvestActivity.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorInvestActivityAdapter.Update(rows)
        rows = CivilMoneyPenalty.Select(Nothing, Nothing, DataViewRowState.Deleted)
        civilMoneyPenaltyAdapter.Update(rows)
        ' VendorInvestigation is deleted after CivilMoneyPenalty and every VendorInvest detail
        ' table above it. In the second pass it is the first of the group to be written.
        rows = VendorInvestigation.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorInvestigationAdapter.Update(rows)
        ' VendorInvestAppeal points at VendorStatus, VendorInvestFI and EducationalBuyTransaction at ARFD4.
        rows = VendorStatus.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorStatusAdapter.Update(rows)
        rows = ARFD4.Select(Nothing, Nothing, DataViewRowState.Deleted)
        arfD4Adapter.Update(rows)
        ' ARF and then Vendor close the delete pass. If one save both deletes a Vendor row and
        ' adds another, the delete is sent before the insert, because Vendor also opens the second
        ' pass.
        rows = ARF.Select(Nothing, Nothing, DataViewRowState.Deleted)
        arfAdapter.Update(rows)
        rows = Vendor.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendorAdapter.Update(rows)
        ' The second pass selects with Added Or ModifiedCurrent, which picks new rows and the
        ' current version of edited rows. Unchanged and Deleted rows are skipped, so no row from
        ' the first pass is sent again here. For example, if one save holds a new VendorStatus row
        ' and a new VendorInvestAppeal row pointing at it, the status insert goes out in this pass
        ' first. Had both been deleted, the appeal delete would have gone first in the pass above.
        rows = Vendor.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorAdapter.Update(rows)
        rows = ARF.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        arfAdapter.Update(rows)
        ' ARFD4 is written here, ahead of VendorInvestFI and EducationalBuyTransaction further
        ' down. This keeps the order of the pointed-at table before its referencing tables, the
        ' reverse of how their deletes were sent.
        rows = ARFD4.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        arfD4Adapter.Update(rows)
        rows = VendorStatus.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorStatusAdapter.Update(rows)
        ' From here the investigation tables are written parent-first. VendorInvestigation comes
        ' first, then CivilMoneyPenalty and the activity, FI, food and action tables, and finally
        ' ComplianceBuyChecklist, VendorInvActViolation and VendorInvestAppeal.
        rows = VendorInvestigation.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorInvestigationAdapter.Update(rows)
        rows = CivilMoneyPenalty.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        civilMoneyPenaltyAdapter.Update(rows)
        rows = VendorInvestActivity.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorInvestActivityAdapter.Update(rows)
        rows = VendorInvestFI.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorInvestFIAdapter.Update(rows)
        rows = VendorInvestFood.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorInvestFoodAdapter.Update(rows)
        rows = VendorInvestAction.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorInvestActionAdapter.Update(rows)
        rows = ComplianceBuyChecklist.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        complianceBuyChecklistAdapter.Update(rows)
        rows = VendorInvActViolation.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorInvActViolationAdapter.Update(rows)
        rows = VendorInvestAppeal.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorInvestAppealAdapter.Update(rows)
        ' VendorContact, VendorPGFactors and VendorEventLog follow the investigation group,
        ' mirroring their position just before it in the delete pass.
        rows = VendorContact.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorContactAdapter.Update(rows)
        rows = VendorPGFactors.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorPGFactorsAdapter.Update(rows)
        rows = VendorEventLog.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorEventLogAdapter.Update(rows)
        rows = VendorTraining.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorTrainingAdapter.Update(rows)
        rows = VTrainingContent.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vTrainingContentAdapter.Update(rows)
        rows = VTrainingMethod.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vTrainingMethodAdapter.Update(rows)
        ' VendorEducationalBuy is written before its transaction and checklist tables. By this
        ' point ARFD4 has already been written, so EducationalBuyTransaction inserts come after
        ' the ARFD4 rows they point at.
        rows = VendorEducationalBuy.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorEducationalBuyAdapter.Update(rows)
        rows = EducationalBuyTransaction.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        educationalBuyTransactionAdapter.Update(rows)
        rows = EducationalBuyChecklist.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        educationalBuyChecklistAdapter.Update(rows)
        rows = VendorRoutineMonitoring.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorRoutineMonitoringAdapter.Update(rows)
        rows = RoutineMonitoringAction.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        routineMonitoringActionAdapter.Update(rows)
        rows = RoutineMonitoringChecklist.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        routineMonitoringChecklistAdapter.Update(rows)
        rows = RoutineMonitoringViolation.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        routineMonitoringViolationAdapter.Update(rows)
        rows = RoutineMonitoringBuyTransaction.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        routineMonitoringBuyTransactionAdapter.Update(rows)
        rows = VendorWholesaler.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorWholesalerAdapter.Update(rows)
        rows = VendorFeedback.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorFeedbackAdapter.Update(rows)
        rows = VendorFeedbackAction.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorFeedbackActionAdapter.Update(rows)
        rows = VendorFeedbackViolation.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorFeedbackViolationAdapter.Update(rows)
        rows = VendorRisk.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorRiskAdapter.Update(rows)
        ' VendorApplication precedes its checklist, ineligible-reason and milestone tables here,
        ' the reverse of the delete pass.
        rows = VendorApplication.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorApplicationAdapter.Update(rows)
        rows = SelectionCriteriaChecklist.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        selectionCriteriaChecklistAdapter.Update(rows)
        rows = VendorIneligibleReason.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorIneligibleReasonAdapter.Update(rows)
        rows = ApplicationMilestone.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        applicationMilestoneAdapter.Update(rows)
        rows = LimitingCriteriaChecklist.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        limitingCriteriaChecklistAdapter.Update(rows)
        rows = VendorMonthlySales.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorMonthlySalesAdapter.Update(rows)
        rows = VendorSales.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorSalesAdapter.Update(rows)
        rows = VendorAddress.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorAddressAdapter.Update(rows)
        rows = FoodWaiver.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        foodWaiverAdapter.Update(rows)
        rows = Vendor798IncomeTracking.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendor798IncomeTrackingAdapter.Update(rows)
        rows = VendorTermination.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorTerminationAdapter.Update(rows)
        rows = VendorStatusAppeal.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorStatusAppealAdapter.Update(rows)
        rows = ARFE2.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        arfE2Adapter.Update(rows)
        rows = ARFD5.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        arfD5Adapter.Update(rows)
        ' VendorOperations and ScannedDocument are the last two writes, just as they were the
        ' first two deletes. An exception from any Update above means these rows are not sent on
        ' that call.
        rows = VendorOperations.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendorOperationsAdapter.Update(rows)
        rows = ScannedDocument.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        scannedDocumentAdapter.Update(rows)
    End Sub

    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class VendorContactDataTable
        Inherits TypedTableBase(Of VendorContactRow)
        
        ''' <summary>
        ''' Each column field is returned unchanged by its matching Column property. The
        ''' constructors in this class never assign these fields directly. The Friend constructor
        ''' calls neither InitClass nor InitVars, so after it returns every field is still Nothing.
        ''' </summary>
        Private columnID As DataColumn
        
        Private columnVend_ID As DataColumn
        
        Private columnFirstName As DataColumn
        
        Private columnLastName As DataColumn
        
        Private columnContactTypeCd As DataColumn
        
        Private columnContactTitle As DataColumn
        
        Private columnBusPhoneNr As DataColumn
        
        Private columnBusPhoneAreaCd As DataColumn
        
        Private columnBusFaxNr As DataColumn
        
        Private columnBusFaxAreaCd As DataColumn
        
        Private columnEmailAddress As DataColumn
        
        Private columnAddressTypeCd As DataColumn
        
        Private columnInsertStfpID As DataColumn
        
        Private columnInsertDt As DataColumn
        
        Private columnModifyStfpID As DataColumn
        
        Private columnModifyDt As DataColumn
        
        ''' <summary>
        ''' The parameterless constructor builds a standalone table named VendorContact. All its
        ''' setup runs inside one BeginInit/EndInit bracket.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VendorContact"
            ' InitClass runs between BeginInit and EndInit, which DataTable provides through
            ' ISupportInitialize. The table counts as initializing until EndInit returns. Setting
            ' TableName beforehand means the name is in place during that setup.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, but not its columns, rows or
        ''' constraints. The table must belong to a DataSet: table.DataSet is dereferenced in each
        ''' of the three checks, so a table with no DataSet makes this constructor throw a
        ''' NullReferenceException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are each copied only when the source table
            ' differs from its own DataSet. Where they match, this table keeps its default.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared as strings, which for CultureInfo means by culture name. A
            ' table on fr-FR inside a DataSet on en-US gives "fr-FR" <> "en-US", so Locale is
            ' copied. If both report en-US, the copy is skipped.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Unlike the three settings above, Prefix and MinimumCapacity are copied every time,
            ' whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Runs when the table is deserialized. The base constructor rebuilds the table from info
        ''' and context, and then InitVars runs. InitClass is not called on this path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the stored field as it is, with no lookup by name. The result is Nothing
        ''' whenever columnID has not been set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IDColumn() As DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Vend_IDColumn() As DataColumn
            Get
                Return Me.columnVend_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FirstNameColumn() As DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property LastNameColumn() As DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ContactTypeCdColumn() As DataColumn
            Get
                Return Me.columnContactTypeCd
            End Get
        End Property
        
        ''' <summary>
        ''' All four row events use the same VendorContactRowChangeEventHandler delegate, so a
        ''' single handler method with that signature can be attached to any of them.
        ''' </summary>
        Public Event VendorContactRowChanging As VendorContactRowChangeEventHandler
        
        Public Event VendorContactRowChanged As VendorContactRowChangeEventHandler
        
        Public Event VendorContactRowDeleting As VendorContactRowChangeEventHandler
        
        Public Event VendorContactRowDeleted As VendorContactRowChangeEventHandler
        
    End Class
    
End Class
