Option Strict Off
Option Explicit On

Partial Public Class VendorDataset
    Inherits Global.System.Data.DataSet

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableVendorContact = CType(MyBase.Tables("VendorContact"), VendorContactDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorContact) Is Nothing) Then
                Me.tableVendorContact.InitVars()
            End If
        End If
        Me.tableVendorWholesaler = CType(MyBase.Tables("VendorWholesaler"), VendorWholesalerDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorWholesaler) Is Nothing) Then
                Me.tableVendorWholesaler.InitVars()
            End If
        End If
        Me.tableVendorPGFactors = CType(MyBase.Tables("VendorPGFactors"), VendorPGFactorsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorPGFactors) Is Nothing) Then
                Me.tableVendorPGFactors.InitVars()
            End If
        End If
        Me.tableEventLogs = CType(MyBase.Tables("EventLogs"), EventLogsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEventLogs) Is Nothing) Then
                Me.tableEventLogs.InitVars()
            End If
        End If
        Me.tableVendorViolationSummary = CType(MyBase.Tables("VendorViolationSummary"), VendorViolationSummaryDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorViolationSummary) Is Nothing) Then
                Me.tableVendorViolationSummary.InitVars()
            End If
        End If
        Me.tableVendorEventLog = CType(MyBase.Tables("VendorEventLog"), VendorEventLogDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorEventLog) Is Nothing) Then
                Me.tableVendorEventLog.InitVars()
            End If
        End If
        Me.tableVendorApplication = CType(MyBase.Tables("VendorApplication"), VendorApplicationDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorApplication) Is Nothing) Then
                Me.tableVendorApplication.InitVars()
            End If
        End If
        Me.tableVendorFeedback = CType(MyBase.Tables("VendorFeedback"), VendorFeedbackDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorFeedback) Is Nothing) Then
                Me.tableVendorFeedback.InitVars()
            End If
        End If
        Me.tableVendorFeedbackAction = CType(MyBase.Tables("VendorFeedbackAction"), VendorFeedbackActionDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorFeedbackAction) Is Nothing) Then
                Me.tableVendorFeedbackAction.InitVars()
            End If
        End If
        Me.tableVendorEducationalBuy = CType(MyBase.Tables("VendorEducationalBuy"), VendorEducationalBuyDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorEducationalBuy) Is Nothing) Then
                Me.tableVendorEducationalBuy.InitVars()
            End If
        End If
        Me.tableVendorRoutineMonitoring = CType(MyBase.Tables("VendorRoutineMonitoring"), VendorRoutineMonitoringDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorRoutineMonitoring) Is Nothing) Then
                Me.tableVendorRoutineMonitoring.InitVars()
            End If
        End If
        Me.tableRoutineMonitoringViolation = CType(MyBase.Tables("RoutineMonitoringViolation"), RoutineMonitoringViolationDataTable)
        If (initTable = True) Then
            If (Not (Me.tableRoutineMonitoringViolation) Is Nothing) Then
                Me.tableRoutineMonitoringViolation.InitVars()
            End If
        End If
        Me.tableRoutineMonitoringChecklist = CType(MyBase.Tables("RoutineMonitoringChecklist"), RoutineMonitoringChecklistDataTable)
        If (initTable = True) Then
            If (Not (Me.tableRoutineMonitoringChecklist) Is Nothing) Then
                Me.tableRoutineMonitoringChecklist.InitVars()
            End If
        End If
        Me.tableRoutineMonitoringAction = CType(MyBase.Tables("RoutineMonitoringAction"), RoutineMonitoringActionDataTable)
        If (initTable = True) Then
            If (Not (Me.tableRoutineMonitoringAction) Is Nothing) Then
                Me.tableRoutineMonitoringAction.InitVars()
            End If
        End If
        Me.tableFoodWaiver = CType(MyBase.Tables("FoodWaiver"), FoodWaiverDataTable)
        If (initTable = True) Then
            If (Not (Me.tableFoodWaiver) Is Nothing) Then
                Me.tableFoodWaiver.InitVars()
            End If
        End If
        Me.tableVendorInvestigation = CType(MyBase.Tables("VendorInvestigation"), VendorInvestigationDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorInvestigation) Is Nothing) Then
                Me.tableVendorInvestigation.InitVars()
            End If
        End If
        Me.tableVendorInvestActivity = CType(MyBase.Tables("VendorInvestActivity"), VendorInvestActivityDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorInvestActivity) Is Nothing) Then
                Me.tableVendorInvestActivity.InitVars()
            End If
        End If
        Me.tableVendorRisk = CType(MyBase.Tables("VendorRisk"), VendorRiskDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorRisk) Is Nothing) Then
                Me.tableVendorRisk.InitVars()
            End If
        End If
        Me.tableVendorInvestAction = CType(MyBase.Tables("VendorInvestAction"), VendorInvestActionDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorInvestAction) Is Nothing) Then
                Me.tableVendorInvestAction.InitVars()
            End If
        End If
        Me.tableVendorInvestFI = CType(MyBase.Tables("VendorInvestFI"), VendorInvestFIDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorInvestFI) Is Nothing) Then
                Me.tableVendorInvestFI.InitVars()
            End If
        End If
        Me.tableVendorInvestFood = CType(MyBase.Tables("VendorInvestFood"), VendorInvestFoodDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorInvestFood) Is Nothing) Then
                Me.tableVendorInvestFood.InitVars()
            End If
        End If
        Me.tableCivilMoneyPenalty = CType(MyBase.Tables("CivilMoneyPenalty"), CivilMoneyPenaltyDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCivilMoneyPenalty) Is Nothing) Then
                Me.tableCivilMoneyPenalty.InitVars()
            End If
        End If
        Me.tableVendorTraining = CType(MyBase.Tables("VendorTraining"), VendorTrainingDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorTraining) Is Nothing) Then
                Me.tableVendorTraining.InitVars()
            End If
        End If
        Me.tableVTrainingContent = CType(MyBase.Tables("VTrainingContent"), VTrainingContentDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVTrainingContent) Is Nothing) Then
                Me.tableVTrainingContent.InitVars()
            End If
        End If
        Me.tableVTrainingMethod = CType(MyBase.Tables("VTrainingMethod"), VTrainingMethodDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVTrainingMethod) Is Nothing) Then
                Me.tableVTrainingMethod.InitVars()
            End If
        End If
        Me.tableVendor = CType(MyBase.Tables("Vendor"), VendorDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendor) Is Nothing) Then
                Me.tableVendor.InitVars()
            End If
        End If
        Me.tableLimitingCriteriaChecklist = CType(MyBase.Tables("LimitingCriteriaChecklist"), LimitingCriteriaChecklistDataTable)
        If (initTable = True) Then
            If (Not (Me.tableLimitingCriteriaChecklist) Is Nothing) Then
                Me.tableLimitingCriteriaChecklist.InitVars()
            End If
        End If
        Me.tableSelectionCriteriaChecklist = CType(MyBase.Tables("SelectionCriteriaChecklist"), SelectionCriteriaChecklistDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSelectionCriteriaChecklist) Is Nothing) Then
                Me.tableSelectionCriteriaChecklist.InitVars()
            End If
        End If
        Me.tableVendorIneligibleReason = CType(MyBase.Tables("VendorIneligibleReason"), VendorIneligibleReasonDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorIneligibleReason) Is Nothing) Then
                Me.tableVendorIneligibleReason.InitVars()
            End If
        End If
        Me.tableApplicationMilestone = CType(MyBase.Tables("ApplicationMilestone"), ApplicationMilestoneDataTable)
        If (initTable = True) Then
            If (Not (Me.tableApplicationMilestone) Is Nothing) Then
                Me.tableApplicationMilestone.InitVars()
            End If
        End If
        Me.tableVendorTermination = CType(MyBase.Tables("VendorTermination"), VendorTerminationDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorTermination) Is Nothing) Then
                Me.tableVendorTermination.InitVars()
            End If
        End If
        Me.tableVendorFeedbackViolation = CType(MyBase.Tables("VendorFeedbackViolation"), VendorFeedbackViolationDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorFeedbackViolation) Is Nothing) Then
                Me.tableVendorFeedbackViolation.InitVars()
            End If
        End If
        Me.tableVendorMonthlySales = CType(MyBase.Tables("VendorMonthlySales"), VendorMonthlySalesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorMonthlySales) Is Nothing) Then
                Me.tableVendorMonthlySales.InitVars()
            End If
        End If
        Me.tableEducationalBuyTransaction = CType(MyBase.Tables("EducationalBuyTransaction"), EducationalBuyTransactionDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEducationalBuyTransaction) Is Nothing) Then
                Me.tableEducationalBuyTransaction.InitVars()
            End If
        End If
        Me.tableEducationalBuyChecklist = CType(MyBase.Tables("EducationalBuyChecklist"), EducationalBuyChecklistDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEducationalBuyChecklist) Is Nothing) Then
                Me.tableEducationalBuyChecklist.InitVars()
            End If
        End If
        Me.tableVendorSales = CType(MyBase.Tables("VendorSales"), VendorSalesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorSales) Is Nothing) Then
                Me.tableVendorSales.InitVars()
            End If
        End If
        Me.tableVendorAddress = CType(MyBase.Tables("VendorAddress"), VendorAddressDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorAddress) Is Nothing) Then
                Me.tableVendorAddress.InitVars()
            End If
        End If
        Me.tableComplianceBuyChecklist = CType(MyBase.Tables("ComplianceBuyChecklist"), ComplianceBuyChecklistDataTable)
        If (initTable = True) Then
            If (Not (Me.tableComplianceBuyChecklist) Is Nothing) Then
                Me.tableComplianceBuyChecklist.InitVars()
            End If
        End If
        Me.tableVendorInvActViolation = CType(MyBase.Tables("VendorInvActViolation"), VendorInvActViolationDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorInvActViolation) Is Nothing) Then
                Me.tableVendorInvActViolation.InitVars()
            End If
        End If
        Me.tableVendorInvestAppeal = CType(MyBase.Tables("VendorInvestAppeal"), VendorInvestAppealDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorInvestAppeal) Is Nothing) Then
                Me.tableVendorInvestAppeal.InitVars()
            End If
        End If
        Me.tableVendorStatusAppeal = CType(MyBase.Tables("VendorStatusAppeal"), VendorStatusAppealDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorStatusAppeal) Is Nothing) Then
                Me.tableVendorStatusAppeal.InitVars()
            End If
        End If
        Me.tableVendor798IncomeTracking = CType(MyBase.Tables("Vendor798IncomeTracking"), Vendor798IncomeTrackingDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendor798IncomeTracking) Is Nothing) Then
                Me.tableVendor798IncomeTracking.InitVars()
            End If
        End If
        Me.tableVendorStatus = CType(MyBase.Tables("VendorStatus"), VendorStatusDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorStatus) Is Nothing) Then
                Me.tableVendorStatus.InitVars()
            End If
        End If
        Me.tableARF = CType(MyBase.Tables("ARF"), ARFDataTable)
        If (initTable = True) Then
            If (Not (Me.tableARF) Is Nothing) Then
                Me.tableARF.InitVars()
            End If
        End If
        Me.tableARFD4 = CType(MyBase.Tables("ARFD4"), ARFD4DataTable)
        If (initTable = True) Then
            If (Not (Me.tableARFD4) Is Nothing) Then
                Me.tableARFD4.InitVars()
            End If
        End If
        Me.tableARFE2 = CType(MyBase.Tables("ARFE2"), ARFE2DataTable)
        If (initTable = True) Then
            If (Not (Me.tableARFE2) Is Nothing) Then
                Me.tableARFE2.InitVars()
            End If
        End If
        Me.tableARFD5 = CType(MyBase.Tables("ARFD5"), ARFD5DataTable)
        If (initTable = True) Then
            If (Not (Me.tableARFD5) Is Nothing) Then
                Me.tableARFD5.InitVars()
            End If
        End If
        Me.tableVendorOperations = CType(MyBase.Tables("VendorOperations"), VendorOperationsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableVendorOperations) Is Nothing) Then
                Me.tableVendorOperations.InitVars()
            End If
        End If
        Me.tableScannedDocument = CType(MyBase.Tables("ScannedDocument"), ScannedDocumentDataTable)
        If (initTable = True) Then
            If (Not (Me.tableScannedDocument) Is Nothing) Then
                Me.tableScannedDocument.InitVars()
            End If
        End If
        Me.tableRoutineMonitoringBuyTransaction = CType(MyBase.Tables("RoutineMonitoringBuyTransaction"), RoutineMonitoringBuyTransactionDataTable)
        If (initTable = True) Then
            If (Not (Me.tableRoutineMonitoringBuyTransaction) Is Nothing) Then
                Me.tableRoutineMonitoringBuyTransaction.InitVars()
            End If
        End If
        Me.relationFK_VendorInvestActivity_VendorInvestigation = Me.Relations("FK_VendorInvestActivity_VendorInvestigation")
        Me.relationFK_VendInvestFI_VendInvestActivity = Me.Relations("FK_VendInvestFI_VendInvestActivity")
        Me.relationFK_VendInvestFood_VendInvestActivity = Me.Relations("FK_VendInvestFood_VendInvestActivity")
        Me.relationFK_VendInvestAction_VendInvestActivity = Me.Relations("FK_VendInvestAction_VendInvestActivity")
        Me.relationFK_ComplianceBuyChecklist_VendorInvestActivity = Me.Relations("FK_ComplianceBuyChecklist_VendorInvestActivity")
        Me.relationVendInvestActivity_VendInvActViolation_FK1 = Me.Relations("VendInvestActivity_VendInvActViolation_FK1")
        Me.relationVendInvestigation_VendInvestActivity_FK1 = Me.Relations("VendInvestigation_VendInvestActivity_FK1")
        Me.relationVendInvestigation_VendInvestAppeal_FK1 = Me.Relations("VendInvestigation_VendInvestAppeal_FK1")
        Me.relationVendor_VendInvestigation_FK1 = Me.Relations("Vendor_VendInvestigation_FK1")
        Me.relationFK_VendorContact_Vendor = Me.Relations("FK_VendorContact_Vendor")
        Me.relationVendor_VendorPGFactors_FK1 = Me.Relations("Vendor_VendorPGFactors_FK1")
        Me.relationVendor_VendEventLog_FK1 = Me.Relations("Vendor_VendEventLog_FK1")
        Me.relationFK_TrainingContent_VendorTraining = Me.Relations("FK_TrainingContent_VendorTraining")
        Me.relationFK_TrainingMethod_VendorTraining = Me.Relations("FK_TrainingMethod_VendorTraining")
        Me.relationVendor_VendTraining_FK1 = Me.Relations("Vendor_VendTraining_FK1")
        Me.relationFK_EducationalBuyTransaction_VendorEducationalBuy = Me.Relations("FK_EducationalBuyTransaction_VendorEducationalBuy")
        Me.relationFK_EducationalBuyChecklist_VendorEducationalBuy = Me.Relations("FK_EducationalBuyChecklist_VendorEducationalBuy")
        Me.relationFK_VendorEducationalBuy_Vendor = Me.Relations("FK_VendorEducationalBuy_Vendor")
        Me.relationFK_RoutineMonitoringAction_VendorRoutineMonitoring = Me.Relations("FK_RoutineMonitoringAction_VendorRoutineMonitoring")
        Me.relationFK_RoutineMonitoringChecklist_VendorRoutineMonitoring = Me.Relations("FK_RoutineMonitoringChecklist_VendorRoutineMonitoring")
        Me.relationFK_RoutineMonitoringViolation_VendorRoutineMonitoring = Me.Relations("FK_RoutineMonitoringViolation_VendorRoutineMonitoring")
        Me.relationFK_VendorRoutineMonitoring_RoutineMonitoringBuyTransaction = Me.Relations("FK_VendorRoutineMonitoring_RoutineMonitoringBuyTransaction")
        Me.relationVendor_VendRoutineMonitoring_FK1 = Me.Relations("Vendor_VendRoutineMonitoring_FK1")
        Me.relationFK_VendorWholesaler_Vendor = Me.Relations("FK_VendorWholesaler_Vendor")
        Me.relationVendor_VendorViolationSummary = Me.Relations("Vendor_VendorViolationSummary")
        Me.relationFK_VendorFeedbackAction_VendorFeedback = Me.Relations("FK_VendorFeedbackAction_VendorFeedback")
        Me.relationFK_VendorFeedbackViolation_VendorFeedback = Me.Relations("FK_VendorFeedbackViolation_VendorFeedback")
        Me.relationVendor_VendFeedback_FK1 = Me.Relations("Vendor_VendFeedback_FK1")
        Me.relationVendor_VendRisk_FK1 = Me.Relations("Vendor_VendRisk_FK1")
        Me.relationFK_SelectionCriteriaChecklist_VendorApplication = Me.Relations("FK_SelectionCriteriaChecklist_VendorApplication")
        Me.relationFK_VendorIneligibleReason_VendorApplication = Me.Relations("FK_VendorIneligibleReason_VendorApplication")
        Me.relationFK_ApplicationMilestone_VendorApplication = Me.Relations("FK_ApplicationMilestone_VendorApplication")
        Me.relationFK_LimitingCriteriaChecklist_VendorApplication = Me.Relations("FK_LimitingCriteriaChecklist_VendorApplication")
        Me.relationFK_VendorApplication_Vendor = Me.Relations("FK_VendorApplication_Vendor")
        Me.relationVendor_EventLogs = Me.Relations("Vendor_EventLogs")
        Me.relationFK_VendorMonthlySales_Vendor = Me.Relations("FK_VendorMonthlySales_Vendor")
        Me.relationFK_VendorSales_Vendor = Me.Relations("FK_VendorSales_Vendor")
        Me.relationFK_VendorAddress_Vendor = Me.Relations("FK_VendorAddress_Vendor")
        Me.relationFK_FormulaWaiver_Vendor = Me.Relations("FK_FormulaWaiver_Vendor")
        Me.relationFK_VendorEventLog_Vendor = Me.Relations("FK_VendorEventLog_Vendor")
        Me.relationFK_VendTermination_VendStatus = Me.Relations("FK_VendTermination_VendStatus")
        Me.relationFK_VendInvestAppeal_VendStatus1 = Me.Relations("FK_VendInvestAppeal_VendStatus1")
        Me.relationVendor_VendStatus_FK1 = Me.Relations("Vendor_VendStatus_FK1")
        Me.relationFK_ARFE2_ARFD4 = Me.Relations("FK_ARFE2_ARFD4")
        Me.relationFK_ARFD4_ARF = Me.Relations("FK_ARFD4_ARF")
        Me.relationFK_ARFD5_ARF = Me.Relations("FK_ARFD5_ARF")
        Me.relationFK_ARF_Vendor = Me.Relations("FK_ARF_Vendor")
        Me.relationFK_VendorOperations_Vendor = Me.Relations("FK_VendorOperations_Vendor")
        Me.relationFK_ScannedDocument_Vendor = Me.Relations("FK_ScannedDocument_Vendor")
        Me.relationFK_VendorRisk_VendorInvestigation = Me.Relations("FK_VendorRisk_VendorInvestigation")
        Me.relationVendInvestigation_VendInvestAppeal_FK11 = Me.Relations("VendInvestigation_VendInvestAppeal_FK11")
        Me.relationFK_EducationalBuyTransaction_ARFD4 = Me.Relations("FK_EducationalBuyTransaction_ARFD4")
        Me.relationFK_VendInvestFI_ARFD4 = Me.Relations("FK_VendInvestFI_ARFD4")
        Me.relationFK_VendInvestAppeal_VendStatus = Me.Relations("FK_VendInvestAppeal_VendStatus")
    End Sub

End Class
