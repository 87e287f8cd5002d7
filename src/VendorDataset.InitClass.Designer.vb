Option Strict Off
Option Explicit On

Partial Public Class VendorDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "VendorDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/VendorDataset.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("et")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVendorContact = New VendorContactDataTable()
        MyBase.Tables.Add(Me.tableVendorContact)
        Me.tableVendorWholesaler = New VendorWholesalerDataTable()
        MyBase.Tables.Add(Me.tableVendorWholesaler)
        Me.tableVendorPGFactors = New VendorPGFactorsDataTable()
        MyBase.Tables.Add(Me.tableVendorPGFactors)
        Me.tableEventLogs = New EventLogsDataTable()
        MyBase.Tables.Add(Me.tableEventLogs)
        Me.tableVendorViolationSummary = New VendorViolationSummaryDataTable()
        MyBase.Tables.Add(Me.tableVendorViolationSummary)
        Me.tableVendorEventLog = New VendorEventLogDataTable()
        MyBase.Tables.Add(Me.tableVendorEventLog)
        Me.tableVendorApplication = New VendorApplicationDataTable()
        MyBase.Tables.Add(Me.tableVendorApplication)
        Me.tableVendorFeedback = New VendorFeedbackDataTable()
        MyBase.Tables.Add(Me.tableVendorFeedback)
        Me.tableVendorFeedbackAction = New VendorFeedbackActionDataTable()
        MyBase.Tables.Add(Me.tableVendorFeedbackAction)
        Me.tableVendorEducationalBuy = New VendorEducationalBuyDataTable()
        MyBase.Tables.Add(Me.tableVendorEducationalBuy)
        Me.tableVendorRoutineMonitoring = New VendorRoutineMonitoringDataTable()
        MyBase.Tables.Add(Me.tableVendorRoutineMonitoring)
        Me.tableRoutineMonitoringViolation = New RoutineMonitoringViolationDataTable()
        MyBase.Tables.Add(Me.tableRoutineMonitoringViolation)
        Me.tableRoutineMonitoringChecklist = New RoutineMonitoringChecklistDataTable()
        MyBase.Tables.Add(Me.tableRoutineMonitoringChecklist)
        Me.tableRoutineMonitoringAction = New RoutineMonitoringActionDataTable()
        MyBase.Tables.Add(Me.tableRoutineMonitoringAction)
        Me.tableFoodWaiver = New FoodWaiverDataTable()
        MyBase.Tables.Add(Me.tableFoodWaiver)
        Me.tableVendorInvestigation = New VendorInvestigationDataTable()
        MyBase.Tables.Add(Me.tableVendorInvestigation)
        Me.tableVendorInvestActivity = New VendorInvestActivityDataTable()
        MyBase.Tables.Add(Me.tableVendorInvestActivity)
        Me.tableVendorRisk = New VendorRiskDataTable()
        MyBase.Tables.Add(Me.tableVendorRisk)
        Me.tableVendorInvestAction = New VendorInvestActionDataTable()
        MyBase.Tables.Add(Me.tableVendorInvestAction)
        Me.tableVendorInvestFI = New VendorInvestFIDataTable()
        MyBase.Tables.Add(Me.tableVendorInvestFI)
        Me.tableVendorInvestFood = New VendorInvestFoodDataTable()
        MyBase.Tables.Add(Me.tableVendorInvestFood)
        Me.tableCivilMoneyPenalty = New CivilMoneyPenaltyDataTable()
        MyBase.Tables.Add(Me.tableCivilMoneyPenalty)
        Me.tableVendorTraining = New VendorTrainingDataTable()
        MyBase.Tables.Add(Me.tableVendorTraining)
        Me.tableVTrainingContent = New VTrainingContentDataTable()
        MyBase.Tables.Add(Me.tableVTrainingContent)
        Me.tableVTrainingMethod = New VTrainingMethodDataTable()
        MyBase.Tables.Add(Me.tableVTrainingMethod)
        Me.tableVendor = New VendorDataTable()
        MyBase.Tables.Add(Me.tableVendor)
        Me.tableLimitingCriteriaChecklist = New LimitingCriteriaChecklistDataTable()
        MyBase.Tables.Add(Me.tableLimitingCriteriaChecklist)
        Me.tableSelectionCriteriaChecklist = New SelectionCriteriaChecklistDataTable()
        MyBase.Tables.Add(Me.tableSelectionCriteriaChecklist)
        Me.tableVendorIneligibleReason = New VendorIneligibleReasonDataTable()
        MyBase.Tables.Add(Me.tableVendorIneligibleReason)
        Me.tableApplicationMilestone = New ApplicationMilestoneDataTable()
        MyBase.Tables.Add(Me.tableApplicationMilestone)
        Me.tableVendorTermination = New VendorTerminationDataTable()
        MyBase.Tables.Add(Me.tableVendorTermination)
        Me.tableVendorFeedbackViolation = New VendorFeedbackViolationDataTable()
        MyBase.Tables.Add(Me.tableVendorFeedbackViolation)
        Me.tableVendorMonthlySales = New VendorMonthlySalesDataTable()
        MyBase.Tables.Add(Me.tableVendorMonthlySales)
        Me.tableEducationalBuyTransaction = New EducationalBuyTransactionDataTable()
        MyBase.Tables.Add(Me.tableEducationalBuyTransaction)
        Me.tableEducationalBuyChecklist = New EducationalBuyChecklistDataTable()
        MyBase.Tables.Add(Me.tableEducationalBuyChecklist)
        Me.tableVendorSales = New VendorSalesDataTable()
        MyBase.Tables.Add(Me.tableVendorSales)
        Me.tableVendorAddress = New VendorAddressDataTable()
        MyBase.Tables.Add(Me.tableVendorAddress)
        Me.tableComplianceBuyChecklist = New ComplianceBuyChecklistDataTable()
        MyBase.Tables.Add(Me.tableComplianceBuyChecklist)
        Me.tableVendorInvActViolation = New VendorInvActViolationDataTable()
        MyBase.Tables.Add(Me.tableVendorInvActViolation)
        Me.tableVendorInvestAppeal = New VendorInvestAppealDataTable()
        MyBase.Tables.Add(Me.tableVendorInvestAppeal)
        Me.tableVendorStatusAppeal = New VendorStatusAppealDataTable()
        MyBase.Tables.Add(Me.tableVendorStatusAppeal)
        Me.tableVendor798IncomeTracking = New Vendor798IncomeTrackingDataTable()
        MyBase.Tables.Add(Me.tableVendor798IncomeTracking)
        Me.tableVendorStatus = New VendorStatusDataTable()
        MyBase.Tables.Add(Me.tableVendorStatus)
        Me.tableARF = New ARFDataTable()
        MyBase.Tables.Add(Me.tableARF)
        Me.tableARFD4 = New ARFD4DataTable()
        MyBase.Tables.Add(Me.tableARFD4)
        Me.tableARFE2 = New ARFE2DataTable()
        MyBase.Tables.Add(Me.tableARFE2)
        Me.tableARFD5 = New ARFD5DataTable()
        MyBase.Tables.Add(Me.tableARFD5)
        Me.tableVendorOperations = New VendorOperationsDataTable()
        MyBase.Tables.Add(Me.tableVendorOperations)
        Me.tableScannedDocument = New ScannedDocumentDataTable()
        MyBase.Tables.Add(Me.tableScannedDocument)
        Me.tableRoutineMonitoringBuyTransaction = New RoutineMonitoringBuyTransactionDataTable()
        MyBase.Tables.Add(Me.tableRoutineMonitoringBuyTransaction)
        Me.relationFK_VendorInvestActivity_VendorInvestigation = New Global.System.Data.DataRelation("FK_VendorInvestActivity_VendorInvestigation", New Global.System.Data.DataColumn() {Me.tableVendorInvestigation.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCivilMoneyPenalty.VInv_IDColumn}, false)
        Me.relationFK_VendorInvestActivity_VendorInvestigation.Nested = true
        Me.Relations.Add(Me.relationFK_VendorInvestActivity_VendorInvestigation)
        Me.relationFK_VendInvestFI_VendInvestActivity = New Global.System.Data.DataRelation("FK_VendInvestFI_VendInvestActivity", New Global.System.Data.DataColumn() {Me.tableVendorInvestActivity.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorInvestFI.VIAct_IDColumn}, false)
        Me.relationFK_VendInvestFI_VendInvestActivity.Nested = true
        Me.Relations.Add(Me.relationFK_VendInvestFI_VendInvestActivity)
        Me.relationFK_VendInvestFood_VendInvestActivity = New Global.System.Data.DataRelation("FK_VendInvestFood_VendInvestActivity", New Global.System.Data.DataColumn() {Me.tableVendorInvestActivity.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorInvestFood.VIAct_IDColumn}, false)
        Me.relationFK_VendInvestFood_VendInvestActivity.Nested = true
        Me.Relations.Add(Me.relationFK_VendInvestFood_VendInvestActivity)
        Me.relationFK_VendInvestAction_VendInvestActivity = New Global.System.Data.DataRelation("FK_VendInvestAction_VendInvestActivity", New Global.System.Data.DataColumn() {Me.tableVendorInvestActivity.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorInvestAction.VIAct_IDColumn}, false)
        Me.relationFK_VendInvestAction_VendInvestActivity.Nested = true
        Me.Relations.Add(Me.relationFK_VendInvestAction_VendInvestActivity)
        Me.relationFK_ComplianceBuyChecklist_VendorInvestActivity = New Global.System.Data.DataRelation("FK_ComplianceBuyChecklist_VendorInvestActivity", New Global.System.Data.DataColumn() {Me.tableVendorInvestActivity.IDColumn}, New Global.System.Data.DataColumn() {Me.tableComplianceBuyChecklist.VIAct_IDColumn}, false)
        Me.relationFK_ComplianceBuyChecklist_VendorInvestActivity.Nested = true
        Me.Relations.Add(Me.relationFK_ComplianceBuyChecklist_VendorInvestActivity)
        Me.relationVendInvestActivity_VendInvActViolation_FK1 = New Global.System.Data.DataRelation("VendInvestActivity_VendInvActViolation_FK1", New Global.System.Data.DataColumn() {Me.tableVendorInvestActivity.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorInvActViolation.VIAct_IDColumn}, false)
        Me.relationVendInvestActivity_VendInvActViolation_FK1.Nested = true
        Me.Relations.Add(Me.relationVendInvestActivity_VendInvActViolation_FK1)
        Me.relationVendInvestigation_VendInvestActivity_FK1 = New Global.System.Data.DataRelation("VendInvestigation_VendInvestActivity_FK1", New Global.System.Data.DataColumn() {Me.tableVendorInvestigation.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorInvestActivity.VInv_IDColumn}, false)
        Me.relationVendInvestigation_VendInvestActivity_FK1.Nested = true
        Me.Relations.Add(Me.relationVendInvestigation_VendInvestActivity_FK1)
        Me.relationVendInvestigation_VendInvestAppeal_FK1 = New Global.System.Data.DataRelation("VendInvestigation_VendInvestAppeal_FK1", New Global.System.Data.DataColumn() {Me.tableVendorInvestigation.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorInvestAppeal.VInv_IDColumn}, false)
        Me.relationVendInvestigation_VendInvestAppeal_FK1.Nested = true
        Me.Relations.Add(Me.relationVendInvestigation_VendInvestAppeal_FK1)
        Me.relationVendor_VendInvestigation_FK1 = New Global.System.Data.DataRelation("Vendor_VendInvestigation_FK1", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorInvestigation.Vend_IDColumn}, false)
        Me.relationVendor_VendInvestigation_FK1.Nested = true
        Me.Relations.Add(Me.relationVendor_VendInvestigation_FK1)
        Me.relationFK_VendorContact_Vendor = New Global.System.Data.DataRelation("FK_VendorContact_Vendor", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorContact.Vend_IDColumn}, false)
        Me.relationFK_VendorContact_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_VendorContact_Vendor)
        Me.relationVendor_VendorPGFactors_FK1 = New Global.System.Data.DataRelation("Vendor_VendorPGFactors_FK1", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorPGFactors.Vend_IDColumn}, false)
        Me.relationVendor_VendorPGFactors_FK1.Nested = true
        Me.Relations.Add(Me.relationVendor_VendorPGFactors_FK1)
        Me.relationVendor_VendEventLog_FK1 = New Global.System.Data.DataRelation("Vendor_VendEventLog_FK1", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorEventLog.Vend_IDColumn}, false)
        Me.relationVendor_VendEventLog_FK1.Nested = true
        Me.Relations.Add(Me.relationVendor_VendEventLog_FK1)
        Me.relationFK_TrainingContent_VendorTraining = New Global.System.Data.DataRelation("FK_TrainingContent_VendorTraining", New Global.System.Data.DataColumn() {Me.tableVendorTraining.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVTrainingContent.VT_IDColumn}, false)
        Me.relationFK_TrainingContent_VendorTraining.Nested = true
        Me.Relations.Add(Me.relationFK_TrainingContent_VendorTraining)
        Me.relationFK_TrainingMethod_VendorTraining = New Global.System.Data.DataRelation("FK_TrainingMethod_VendorTraining", New Global.System.Data.DataColumn() {Me.tableVendorTraining.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVTrainingMethod.VT_IDColumn}, false)
        Me.relationFK_TrainingMethod_VendorTraining.Nested = true
        Me.Relations.Add(Me.relationFK_TrainingMethod_VendorTraining)
        Me.relationVendor_VendTraining_FK1 = New Global.System.Data.DataRelation("Vendor_VendTraining_FK1", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorTraining.Vend_IDColumn}, false)
        Me.relationVendor_VendTraining_FK1.Nested = true
        Me.Relations.Add(Me.relationVendor_VendTraining_FK1)
        Me.relationFK_EducationalBuyTransaction_VendorEducationalBuy = New Global.System.Data.DataRelation("FK_EducationalBuyTransaction_VendorEducationalBuy", New Global.System.Data.DataColumn() {Me.tableVendorEducationalBuy.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEducationalBuyTransaction.EdBuy_IDColumn}, false)
        Me.relationFK_EducationalBuyTransaction_VendorEducationalBuy.Nested = true
        Me.Relations.Add(Me.relationFK_EducationalBuyTransaction_VendorEducationalBuy)
        Me.relationFK_EducationalBuyChecklist_VendorEducationalBuy = New Global.System.Data.DataRelation("FK_EducationalBuyChecklist_VendorEducationalBuy", New Global.System.Data.DataColumn() {Me.tableVendorEducationalBuy.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEducationalBuyChecklist.EdBuy_IDColumn}, false)
        Me.relationFK_EducationalBuyChecklist_VendorEducationalBuy.Nested = true
        Me.Relations.Add(Me.relationFK_EducationalBuyChecklist_VendorEducationalBuy)
        Me.relationFK_VendorEducationalBuy_Vendor = New Global.System.Data.DataRelation("FK_VendorEducationalBuy_Vendor", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorEducationalBuy.Vend_IDColumn}, false)
        Me.relationFK_VendorEducationalBuy_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_VendorEducationalBuy_Vendor)
        Me.relationFK_RoutineMonitoringAction_VendorRoutineMonitoring = New Global.System.Data.DataRelation("FK_RoutineMonitoringAction_VendorRoutineMonitoring", New Global.System.Data.DataColumn() {Me.tableVendorRoutineMonitoring.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRoutineMonitoringAction.VRM_IDColumn}, false)
        Me.relationFK_RoutineMonitoringAction_VendorRoutineMonitoring.Nested = true
        Me.Relations.Add(Me.relationFK_RoutineMonitoringAction_VendorRoutineMonitoring)
        Me.relationFK_RoutineMonitoringChecklist_VendorRoutineMonitoring = New Global.System.Data.DataRelation("FK_RoutineMonitoringChecklist_VendorRoutineMonitoring", New Global.System.Data.DataColumn() {Me.tableVendorRoutineMonitoring.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRoutineMonitoringChecklist.VRM_IDColumn}, false)
        Me.relationFK_RoutineMonitoringChecklist_VendorRoutineMonitoring.Nested = true
        Me.Relations.Add(Me.relationFK_RoutineMonitoringChecklist_VendorRoutineMonitoring)
        Me.relationFK_RoutineMonitoringViolation_VendorRoutineMonitoring = New Global.System.Data.DataRelation("FK_RoutineMonitoringViolation_VendorRoutineMonitoring", New Global.System.Data.DataColumn() {Me.tableVendorRoutineMonitoring.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRoutineMonitoringViolation.VRM_IDColumn}, false)
        Me.relationFK_RoutineMonitoringViolation_VendorRoutineMonitoring.Nested = true
        Me.Relations.Add(Me.relationFK_RoutineMonitoringViolation_VendorRoutineMonitoring)
        Me.relationFK_VendorRoutineMonitoring_RoutineMonitoringBuyTransaction = New Global.System.Data.DataRelation("FK_VendorRoutineMonitoring_RoutineMonitoringBuyTransaction", New Global.System.Data.DataColumn() {Me.tableVendorRoutineMonitoring.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRoutineMonitoringBuyTransaction.VRM_IDColumn}, false)
        Me.relationFK_VendorRoutineMonitoring_RoutineMonitoringBuyTransaction.Nested = true
        Me.Relations.Add(Me.relationFK_VendorRoutineMonitoring_RoutineMonitoringBuyTransaction)
        Me.relationVendor_VendRoutineMonitoring_FK1 = New Global.System.Data.DataRelation("Vendor_VendRoutineMonitoring_FK1", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorRoutineMonitoring.Vend_IDColumn}, false)
        Me.relationVendor_VendRoutineMonitoring_FK1.Nested = true
        Me.Relations.Add(Me.relationVendor_VendRoutineMonitoring_FK1)
        Me.relationFK_VendorWholesaler_Vendor = New Global.System.Data.DataRelation("FK_VendorWholesaler_Vendor", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorWholesaler.Vend_IDColumn}, false)
        Me.relationFK_VendorWholesaler_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_VendorWholesaler_Vendor)
        Me.relationVendor_VendorViolationSummary = New Global.System.Data.DataRelation("Vendor_VendorViolationSummary", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorViolationSummary.VendIDColumn}, false)
        Me.relationVendor_VendorViolationSummary.Nested = true
        Me.Relations.Add(Me.relationVendor_VendorViolationSummary)
        Me.relationFK_VendorFeedbackAction_VendorFeedback = New Global.System.Data.DataRelation("FK_VendorFeedbackAction_VendorFeedback", New Global.System.Data.DataColumn() {Me.tableVendorFeedback.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorFeedbackAction.VFeed_IDColumn}, false)
        Me.relationFK_VendorFeedbackAction_VendorFeedback.Nested = true
        Me.Relations.Add(Me.relationFK_VendorFeedbackAction_VendorFeedback)
        Me.relationFK_VendorFeedbackViolation_VendorFeedback = New Global.System.Data.DataRelation("FK_VendorFeedbackViolation_VendorFeedback", New Global.System.Data.DataColumn() {Me.tableVendorFeedback.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorFeedbackViolation.VFeed_IDColumn}, false)
        Me.relationFK_VendorFeedbackViolation_VendorFeedback.Nested = true
        Me.Relations.Add(Me.relationFK_VendorFeedbackViolation_VendorFeedback)
        Me.relationVendor_VendFeedback_FK1 = New Global.System.Data.DataRelation("Vendor_VendFeedback_FK1", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorFeedback.Vend_IDColumn}, false)
        Me.relationVendor_VendFeedback_FK1.Nested = true
        Me.Relations.Add(Me.relationVendor_VendFeedback_FK1)
        Me.relationVendor_VendRisk_FK1 = New Global.System.Data.DataRelation("Vendor_VendRisk_FK1", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorRisk.Vend_IDColumn}, false)
        Me.relationVendor_VendRisk_FK1.Nested = true
        Me.Relations.Add(Me.relationVendor_VendRisk_FK1)
        Me.relationFK_SelectionCriteriaChecklist_VendorApplication = New Global.System.Data.DataRelation("FK_SelectionCriteriaChecklist_VendorApplication", New Global.System.Data.DataColumn() {Me.tableVendorApplication.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSelectionCriteriaChecklist.VApp_IDColumn}, false)
        Me.relationFK_SelectionCriteriaChecklist_VendorApplication.Nested = true
        Me.Relations.Add(Me.relationFK_SelectionCriteriaChecklist_VendorApplication)
        Me.relationFK_VendorIneligibleReason_VendorApplication = New Global.System.Data.DataRelation("FK_VendorIneligibleReason_VendorApplication", New Global.System.Data.DataColumn() {Me.tableVendorApplication.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorIneligibleReason.VApp_IDColumn}, false)
        Me.relationFK_VendorIneligibleReason_VendorApplication.Nested = true
        Me.Relations.Add(Me.relationFK_VendorIneligibleReason_VendorApplication)
        Me.relationFK_ApplicationMilestone_VendorApplication = New Global.System.Data.DataRelation("FK_ApplicationMilestone_VendorApplication", New Global.System.Data.DataColumn() {Me.tableVendorApplication.IDColumn}, New Global.System.Data.DataColumn() {Me.tableApplicationMilestone.VApp_IDColumn}, false)
        Me.relationFK_ApplicationMilestone_VendorApplication.Nested = true
        Me.Relations.Add(Me.relationFK_ApplicationMilestone_VendorApplication)
        Me.relationFK_LimitingCriteriaChecklist_VendorApplication = New Global.System.Data.DataRelation("FK_LimitingCriteriaChecklist_VendorApplication", New Global.System.Data.DataColumn() {Me.tableVendorApplication.IDColumn}, New Global.System.Data.DataColumn() {Me.tableLimitingCriteriaChecklist.VApp_IDColumn}, false)
        Me.relationFK_LimitingCriteriaChecklist_VendorApplication.Nested = true
        Me.Relations.Add(Me.relationFK_LimitingCriteriaChecklist_VendorApplication)
        Me.relationFK_VendorApplication_Vendor = New Global.System.Data.DataRelation("FK_VendorApplication_Vendor", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorApplication.Vend_IDColumn}, false)
        Me.relationFK_VendorApplication_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_VendorApplication_Vendor)
        Me.relationVendor_EventLogs = New Global.System.Data.DataRelation("Vendor_EventLogs", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEventLogs.VendIdColumn}, false)
        Me.relationVendor_EventLogs.Nested = true
        Me.Relations.Add(Me.relationVendor_EventLogs)
        Me.relationFK_VendorMonthlySales_Vendor = New Global.System.Data.DataRelation("FK_VendorMonthlySales_Vendor", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorMonthlySales.Vend_IDColumn}, false)
        Me.relationFK_VendorMonthlySales_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_VendorMonthlySales_Vendor)
        Me.relationFK_VendorSales_Vendor = New Global.System.Data.DataRelation("FK_VendorSales_Vendor", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorSales.Vend_IDColumn}, false)
        Me.relationFK_VendorSales_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_VendorSales_Vendor)
        Me.relationFK_VendorAddress_Vendor = New Global.System.Data.DataRelation("FK_VendorAddress_Vendor", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorAddress.Vend_IDColumn}, false)
        Me.relationFK_VendorAddress_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_VendorAddress_Vendor)
        Me.relationFK_FormulaWaiver_Vendor = New Global.System.Data.DataRelation("FK_FormulaWaiver_Vendor", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFoodWaiver.Vend_IDColumn}, false)
        Me.relationFK_FormulaWaiver_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_FormulaWaiver_Vendor)
        Me.relationFK_VendorEventLog_Vendor = New Global.System.Data.DataRelation("FK_VendorEventLog_Vendor", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendor798IncomeTracking.Vend_IDColumn}, false)
        Me.relationFK_VendorEventLog_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_VendorEventLog_Vendor)
        Me.relationFK_VendTermination_VendStatus = New Global.System.Data.DataRelation("FK_VendTermination_VendStatus", New Global.System.Data.DataColumn() {Me.tableVendorStatus.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorTermination.VStat_IDColumn}, false)
        Me.relationFK_VendTermination_VendStatus.Nested = true
        Me.Relations.Add(Me.relationFK_VendTermination_VendStatus)
        Me.relationFK_VendInvestAppeal_VendStatus1 = New Global.System.Data.DataRelation("FK_VendInvestAppeal_VendStatus1", New Global.System.Data.DataColumn() {Me.tableVendorStatus.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorStatusAppeal.VStat_IDColumn}, false)
        Me.relationFK_VendInvestAppeal_VendStatus1.Nested = true
        Me.Relations.Add(Me.relationFK_VendInvestAppeal_VendStatus1)
        Me.relationVendor_VendStatus_FK1 = New Global.System.Data.DataRelation("Vendor_VendStatus_FK1", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorStatus.Vend_IDColumn}, false)
        Me.relationVendor_VendStatus_FK1.Nested = true
        Me.Relations.Add(Me.relationVendor_VendStatus_FK1)
        Me.relationFK_ARFE2_ARFD4 = New Global.System.Data.DataRelation("FK_ARFE2_ARFD4", New Global.System.Data.DataColumn() {Me.tableARFD4.IDColumn}, New Global.System.Data.DataColumn() {Me.tableARFE2.ARFD4_IDColumn}, false)
        Me.relationFK_ARFE2_ARFD4.Nested = true
        Me.Relations.Add(Me.relationFK_ARFE2_ARFD4)
        Me.relationFK_ARFD4_ARF = New Global.System.Data.DataRelation("FK_ARFD4_ARF", New Global.System.Data.DataColumn() {Me.tableARF.IDColumn}, New Global.System.Data.DataColumn() {Me.tableARFD4.ARF_IDColumn}, false)
        Me.relationFK_ARFD4_ARF.Nested = true
        Me.Relations.Add(Me.relationFK_ARFD4_ARF)
        Me.relationFK_ARFD5_ARF = New Global.System.Data.DataRelation("FK_ARFD5_ARF", New Global.System.Data.DataColumn() {Me.tableARF.IDColumn}, New Global.System.Data.DataColumn() {Me.tableARFD5.ARF_IDColumn}, false)
        Me.relationFK_ARFD5_ARF.Nested = true
        Me.Relations.Add(Me.relationFK_ARFD5_ARF)
        Me.relationFK_ARF_Vendor = New Global.System.Data.DataRelation("FK_ARF_Vendor", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableARF.Vend_IDColumn}, false)
        Me.relationFK_ARF_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_ARF_Vendor)
        Me.relationFK_VendorOperations_Vendor = New Global.System.Data.DataRelation("FK_VendorOperations_Vendor", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorOperations.Vend_IDColumn}, false)
        Me.relationFK_VendorOperations_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_VendorOperations_Vendor)
        Me.relationFK_ScannedDocument_Vendor = New Global.System.Data.DataRelation("FK_ScannedDocument_Vendor", New Global.System.Data.DataColumn() {Me.tableVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableScannedDocument.Vend_IDColumn}, false)
        Me.relationFK_ScannedDocument_Vendor.Nested = true
        Me.Relations.Add(Me.relationFK_ScannedDocument_Vendor)
        Me.relationFK_VendorRisk_VendorInvestigation = New Global.System.Data.DataRelation("FK_VendorRisk_VendorInvestigation", New Global.System.Data.DataColumn() {Me.tableVendorInvestigation.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorRisk.VInv_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_VendorRisk_VendorInvestigation)
        Me.relationVendInvestigation_VendInvestAppeal_FK11 = New Global.System.Data.DataRelation("VendInvestigation_VendInvestAppeal_FK11", New Global.System.Data.DataColumn() {Me.tableVendorInvestigation.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorStatusAppeal.VInv_IDColumn}, false)
        Me.Relations.Add(Me.relationVendInvestigation_VendInvestAppeal_FK11)
        Me.relationFK_EducationalBuyTransaction_ARFD4 = New Global.System.Data.DataRelation("FK_EducationalBuyTransaction_ARFD4", New Global.System.Data.DataColumn() {Me.tableARFD4.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEducationalBuyTransaction.ARFD4_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_EducationalBuyTransaction_ARFD4)
        Me.relationFK_VendInvestFI_ARFD4 = New Global.System.Data.DataRelation("FK_VendInvestFI_ARFD4", New Global.System.Data.DataColumn() {Me.tableARFD4.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorInvestFI.ARFD4_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_VendInvestFI_ARFD4)
        Me.relationFK_VendInvestAppeal_VendStatus = New Global.System.Data.DataRelation("FK_VendInvestAppeal_VendStatus", New Global.System.Data.DataColumn() {Me.tableVendorStatus.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorInvestAppeal.VStat_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_VendInvestAppeal_VendStatus)
    End Sub
    
End Class
