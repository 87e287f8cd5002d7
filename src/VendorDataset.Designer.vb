'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("VendorDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class VendorDataset
    Inherits Global.System.Data.DataSet
    
    Private tableVendorContact As VendorContactDataTable
    
    Private tableVendorWholesaler As VendorWholesalerDataTable
    
    Private tableVendorPGFactors As VendorPGFactorsDataTable
    
    Private tableEventLogs As EventLogsDataTable
    
    Private tableVendorViolationSummary As VendorViolationSummaryDataTable
    
    Private tableVendorEventLog As VendorEventLogDataTable
    
    Private tableVendorApplication As VendorApplicationDataTable
    
    Private tableVendorFeedback As VendorFeedbackDataTable
    
    Private tableVendorFeedbackAction As VendorFeedbackActionDataTable
    
    Private tableVendorEducationalBuy As VendorEducationalBuyDataTable
    
    Private tableVendorRoutineMonitoring As VendorRoutineMonitoringDataTable
    
    Private tableRoutineMonitoringViolation As RoutineMonitoringViolationDataTable
    
    Private tableRoutineMonitoringChecklist As RoutineMonitoringChecklistDataTable
    
    Private tableRoutineMonitoringAction As RoutineMonitoringActionDataTable
    
    Private tableFoodWaiver As FoodWaiverDataTable
    
    Private tableVendorInvestigation As VendorInvestigationDataTable
    
    Private tableVendorInvestActivity As VendorInvestActivityDataTable
    
    Private tableVendorRisk As VendorRiskDataTable
    
    Private tableVendorInvestAction As VendorInvestActionDataTable
    
    Private tableVendorInvestFI As VendorInvestFIDataTable
    
    Private tableVendorInvestFood As VendorInvestFoodDataTable
    
    Private tableCivilMoneyPenalty As CivilMoneyPenaltyDataTable
    
    Private tableVendorTraining As VendorTrainingDataTable
    
    Private tableVTrainingContent As VTrainingContentDataTable
    
    Private tableVTrainingMethod As VTrainingMethodDataTable
    
    Private tableVendor As VendorDataTable
    
    Private tableLimitingCriteriaChecklist As LimitingCriteriaChecklistDataTable
    
    Private tableSelectionCriteriaChecklist As SelectionCriteriaChecklistDataTable
    
    Private tableVendorIneligibleReason As VendorIneligibleReasonDataTable
    
    Private tableApplicationMilestone As ApplicationMilestoneDataTable
    
    Private tableVendorTermination As VendorTerminationDataTable
    
    Private tableVendorFeedbackViolation As VendorFeedbackViolationDataTable
    
    Private tableVendorMonthlySales As VendorMonthlySalesDataTable
    
    Private tableEducationalBuyTransaction As EducationalBuyTransactionDataTable
    
    Private tableEducationalBuyChecklist As EducationalBuyChecklistDataTable
    
    Private tableVendorSales As VendorSalesDataTable
    
    Private tableVendorAddress As VendorAddressDataTable
    
    Private tableComplianceBuyChecklist As ComplianceBuyChecklistDataTable
    
    Private tableVendorInvActViolation As VendorInvActViolationDataTable
    
    Private tableVendorInvestAppeal As VendorInvestAppealDataTable
    
    Private tableVendorStatusAppeal As VendorStatusAppealDataTable
    
    Private tableVendor798IncomeTracking As Vendor798IncomeTrackingDataTable
    
    Private tableVendorStatus As VendorStatusDataTable
    
    Private tableARF As ARFDataTable
    
    Private tableARFD4 As ARFD4DataTable
    
    Private tableARFE2 As ARFE2DataTable
    
    Private tableARFD5 As ARFD5DataTable
    
    Private tableVendorOperations As VendorOperationsDataTable
    
    Private tableScannedDocument As ScannedDocumentDataTable
    
    Private tableRoutineMonitoringBuyTransaction As RoutineMonitoringBuyTransactionDataTable
    
    Private relationFK_VendorInvestActivity_VendorInvestigation As Global.System.Data.DataRelation
    
    Private relationFK_VendInvestFI_VendInvestActivity As Global.System.Data.DataRelation
    
    Private relationFK_VendInvestFood_VendInvestActivity As Global.System.Data.DataRelation
    
    Private relationFK_VendInvestAction_VendInvestActivity As Global.System.Data.DataRelation
    
    Private relationFK_ComplianceBuyChecklist_VendorInvestActivity As Global.System.Data.DataRelation
    
    Private relationVendInvestActivity_VendInvActViolation_FK1 As Global.System.Data.DataRelation
    
    Private relationVendInvestigation_VendInvestActivity_FK1 As Global.System.Data.DataRelation
    
    Private relationVendInvestigation_VendInvestAppeal_FK1 As Global.System.Data.DataRelation
    
    Private relationVendor_VendInvestigation_FK1 As Global.System.Data.DataRelation
    
    Private relationFK_VendorContact_Vendor As Global.System.Data.DataRelation
    
    Private relationVendor_VendorPGFactors_FK1 As Global.System.Data.DataRelation
    
    Private relationVendor_VendEventLog_FK1 As Global.System.Data.DataRelation
    
    Private relationFK_TrainingContent_VendorTraining As Global.System.Data.DataRelation
    
    Private relationFK_TrainingMethod_VendorTraining As Global.System.Data.DataRelation
    
    Private relationVendor_VendTraining_FK1 As Global.System.Data.DataRelation
    
    Private relationFK_EducationalBuyTransaction_VendorEducationalBuy As Global.System.Data.DataRelation
    
    Private relationFK_EducationalBuyChecklist_VendorEducationalBuy As Global.System.Data.DataRelation
    
    Private relationFK_VendorEducationalBuy_Vendor As Global.System.Data.DataRelation
    
    Private relationFK_RoutineMonitoringAction_VendorRoutineMonitoring As Global.System.Data.DataRelation
    
    Private relationFK_RoutineMonitoringChecklist_VendorRoutineMonitoring As Global.System.Data.DataRelation
    
    Private relationFK_RoutineMonitoringViolation_VendorRoutineMonitoring As Global.System.Data.DataRelation
    
    Private relationFK_VendorRoutineMonitoring_RoutineMonitoringBuyTransaction As Global.System.Data.DataRelation
    
    Private relationVendor_VendRoutineMonitoring_FK1 As Global.System.Data.DataRelation
    
    Private relationFK_VendorWholesaler_Vendor As Global.System.Data.DataRelation
    
    Private relationVendor_VendorViolationSummary As Global.System.Data.DataRelation
    
    Private relationFK_VendorFeedbackAction_VendorFeedback As Global.System.Data.DataRelation
    
    Private relationFK_VendorFeedbackViolation_VendorFeedback As Global.System.Data.DataRelation
    
    Private relationVendor_VendFeedback_FK1 As Global.System.Data.DataRelation
    
    Private relationVendor_VendRisk_FK1 As Global.System.Data.DataRelation
    
    Private relationFK_SelectionCriteriaChecklist_VendorApplication As Global.System.Data.DataRelation
    
    Private relationFK_VendorIneligibleReason_VendorApplication As Global.System.Data.DataRelation
    
    Private relationFK_ApplicationMilestone_VendorApplication As Global.System.Data.DataRelation
    
    Private relationFK_LimitingCriteriaChecklist_VendorApplication As Global.System.Data.DataRelation
    
    Private relationFK_VendorApplication_Vendor As Global.System.Data.DataRelation
    
    Private relationVendor_EventLogs As Global.System.Data.DataRelation
    
    Private relationFK_VendorMonthlySales_Vendor As Global.System.Data.DataRelation
    
    Private relationFK_VendorSales_Vendor As Global.System.Data.DataRelation
    
    Private relationFK_VendorAddress_Vendor As Global.System.Data.DataRelation
    
    Private relationFK_FormulaWaiver_Vendor As Global.System.Data.DataRelation
    
    Private relationFK_VendorEventLog_Vendor As Global.System.Data.DataRelation
    
    Private relationFK_VendTermination_VendStatus As Global.System.Data.DataRelation
    
    Private relationFK_VendInvestAppeal_VendStatus1 As Global.System.Data.DataRelation
    
    Private relationVendor_VendStatus_FK1 As Global.System.Data.DataRelation
    
    Private relationFK_ARFE2_ARFD4 As Global.System.Data.DataRelation
    
    Private relationFK_ARFD4_ARF As Global.System.Data.DataRelation
    
    Private relationFK_ARFD5_ARF As Global.System.Data.DataRelation
    
    Private relationFK_ARF_Vendor As Global.System.Data.DataRelation
    
    Private relationFK_VendorOperations_Vendor As Global.System.Data.DataRelation
    
    Private relationFK_ScannedDocument_Vendor As Global.System.Data.DataRelation
    
    Private relationFK_VendorRisk_VendorInvestigation As Global.System.Data.DataRelation
    
    Private relationVendInvestigation_VendInvestAppeal_FK11 As Global.System.Data.DataRelation
    
    Private relationFK_EducationalBuyTransaction_ARFD4 As Global.System.Data.DataRelation
    
    Private relationFK_VendInvestFI_ARFD4 As Global.System.Data.DataRelation
    
    Private relationFK_VendInvestAppeal_VendStatus As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("VendorContact")) Is Nothing) Then
                MyBase.Tables.Add(New VendorContactDataTable(ds.Tables("VendorContact")))
            End If
            If (Not (ds.Tables("VendorWholesaler")) Is Nothing) Then
                MyBase.Tables.Add(New VendorWholesalerDataTable(ds.Tables("VendorWholesaler")))
            End If
            If (Not (ds.Tables("VendorPGFactors")) Is Nothing) Then
                MyBase.Tables.Add(New VendorPGFactorsDataTable(ds.Tables("VendorPGFactors")))
            End If
            If (Not (ds.Tables("EventLogs")) Is Nothing) Then
                MyBase.Tables.Add(New EventLogsDataTable(ds.Tables("EventLogs")))
            End If
            If (Not (ds.Tables("VendorViolationSummary")) Is Nothing) Then
                MyBase.Tables.Add(New VendorViolationSummaryDataTable(ds.Tables("VendorViolationSummary")))
            End If
            If (Not (ds.Tables("VendorEventLog")) Is Nothing) Then
                MyBase.Tables.Add(New VendorEventLogDataTable(ds.Tables("VendorEventLog")))
            End If
            If (Not (ds.Tables("VendorApplication")) Is Nothing) Then
                MyBase.Tables.Add(New VendorApplicationDataTable(ds.Tables("VendorApplication")))
            End If
            If (Not (ds.Tables("VendorFeedback")) Is Nothing) Then
                MyBase.Tables.Add(New VendorFeedbackDataTable(ds.Tables("VendorFeedback")))
            End If
            If (Not (ds.Tables("VendorFeedbackAction")) Is Nothing) Then
                MyBase.Tables.Add(New VendorFeedbackActionDataTable(ds.Tables("VendorFeedbackAction")))
            End If
            If (Not (ds.Tables("VendorEducationalBuy")) Is Nothing) Then
                MyBase.Tables.Add(New VendorEducationalBuyDataTable(ds.Tables("VendorEducationalBuy")))
            End If
            If (Not (ds.Tables("VendorRoutineMonitoring")) Is Nothing) Then
                MyBase.Tables.Add(New VendorRoutineMonitoringDataTable(ds.Tables("VendorRoutineMonitoring")))
            End If
            If (Not (ds.Tables("RoutineMonitoringViolation")) Is Nothing) Then
                MyBase.Tables.Add(New RoutineMonitoringViolationDataTable(ds.Tables("RoutineMonitoringViolation")))
            End If
            If (Not (ds.Tables("RoutineMonitoringChecklist")) Is Nothing) Then
                MyBase.Tables.Add(New RoutineMonitoringChecklistDataTable(ds.Tables("RoutineMonitoringChecklist")))
            End If
            If (Not (ds.Tables("RoutineMonitoringAction")) Is Nothing) Then
                MyBase.Tables.Add(New RoutineMonitoringActionDataTable(ds.Tables("RoutineMonitoringAction")))
            End If
            If (Not (ds.Tables("FoodWaiver")) Is Nothing) Then
                MyBase.Tables.Add(New FoodWaiverDataTable(ds.Tables("FoodWaiver")))
            End If
            If (Not (ds.Tables("VendorInvestigation")) Is Nothing) Then
                MyBase.Tables.Add(New VendorInvestigationDataTable(ds.Tables("VendorInvestigation")))
            End If
            If (Not (ds.Tables("VendorInvestActivity")) Is Nothing) Then
                MyBase.Tables.Add(New VendorInvestActivityDataTable(ds.Tables("VendorInvestActivity")))
            End If
            If (Not (ds.Tables("VendorRisk")) Is Nothing) Then
                MyBase.Tables.Add(New VendorRiskDataTable(ds.Tables("VendorRisk")))
            End If
            If (Not (ds.Tables("VendorInvestAction")) Is Nothing) Then
                MyBase.Tables.Add(New VendorInvestActionDataTable(ds.Tables("VendorInvestAction")))
            End If
            If (Not (ds.Tables("VendorInvestFI")) Is Nothing) Then
                MyBase.Tables.Add(New VendorInvestFIDataTable(ds.Tables("VendorInvestFI")))
            End If
            If (Not (ds.Tables("VendorInvestFood")) Is Nothing) Then
                MyBase.Tables.Add(New VendorInvestFoodDataTable(ds.Tables("VendorInvestFood")))
            End If
            If (Not (ds.Tables("CivilMoneyPenalty")) Is Nothing) Then
                MyBase.Tables.Add(New CivilMoneyPenaltyDataTable(ds.Tables("CivilMoneyPenalty")))
            End If
            If (Not (ds.Tables("VendorTraining")) Is Nothing) Then
                MyBase.Tables.Add(New VendorTrainingDataTable(ds.Tables("VendorTraining")))
            End If
            If (Not (ds.Tables("VTrainingContent")) Is Nothing) Then
                MyBase.Tables.Add(New VTrainingContentDataTable(ds.Tables("VTrainingContent")))
            End If
            If (Not (ds.Tables("VTrainingMethod")) Is Nothing) Then
                MyBase.Tables.Add(New VTrainingMethodDataTable(ds.Tables("VTrainingMethod")))
            End If
            If (Not (ds.Tables("Vendor")) Is Nothing) Then
                MyBase.Tables.Add(New VendorDataTable(ds.Tables("Vendor")))
            End If
            If (Not (ds.Tables("LimitingCriteriaChecklist")) Is Nothing) Then
                MyBase.Tables.Add(New LimitingCriteriaChecklistDataTable(ds.Tables("LimitingCriteriaChecklist")))
            End If
            If (Not (ds.Tables("SelectionCriteriaChecklist")) Is Nothing) Then
                MyBase.Tables.Add(New SelectionCriteriaChecklistDataTable(ds.Tables("SelectionCriteriaChecklist")))
            End If
            If (Not (ds.Tables("VendorIneligibleReason")) Is Nothing) Then
                MyBase.Tables.Add(New VendorIneligibleReasonDataTable(ds.Tables("VendorIneligibleReason")))
            End If
            If (Not (ds.Tables("ApplicationMilestone")) Is Nothing) Then
                MyBase.Tables.Add(New ApplicationMilestoneDataTable(ds.Tables("ApplicationMilestone")))
            End If
            If (Not (ds.Tables("VendorTermination")) Is Nothing) Then
                MyBase.Tables.Add(New VendorTerminationDataTable(ds.Tables("VendorTermination")))
            End If
            If (Not (ds.Tables("VendorFeedbackViolation")) Is Nothing) Then
                MyBase.Tables.Add(New VendorFeedbackViolationDataTable(ds.Tables("VendorFeedbackViolation")))
            End If
            If (Not (ds.Tables("VendorMonthlySales")) Is Nothing) Then
                MyBase.Tables.Add(New VendorMonthlySalesDataTable(ds.Tables("VendorMonthlySales")))
            End If
            If (Not (ds.Tables("EducationalBuyTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New EducationalBuyTransactionDataTable(ds.Tables("EducationalBuyTransaction")))
            End If
            If (Not (ds.Tables("EducationalBuyChecklist")) Is Nothing) Then
                MyBase.Tables.Add(New EducationalBuyChecklistDataTable(ds.Tables("EducationalBuyChecklist")))
            End If
            If (Not (ds.Tables("VendorSales")) Is Nothing) Then
                MyBase.Tables.Add(New VendorSalesDataTable(ds.Tables("VendorSales")))
            End If
            If (Not (ds.Tables("VendorAddress")) Is Nothing) Then
                MyBase.Tables.Add(New VendorAddressDataTable(ds.Tables("VendorAddress")))
            End If
            If (Not (ds.Tables("ComplianceBuyChecklist")) Is Nothing) Then
                MyBase.Tables.Add(New ComplianceBuyChecklistDataTable(ds.Tables("ComplianceBuyChecklist")))
            End If
            If (Not (ds.Tables("VendorInvActViolation")) Is Nothing) Then
                MyBase.Tables.Add(New VendorInvActViolationDataTable(ds.Tables("VendorInvActViolation")))
            End If
            If (Not (ds.Tables("VendorInvestAppeal")) Is Nothing) Then
                MyBase.Tables.Add(New VendorInvestAppealDataTable(ds.Tables("VendorInvestAppeal")))
            End If
            If (Not (ds.Tables("VendorStatusAppeal")) Is Nothing) Then
                MyBase.Tables.Add(New VendorStatusAppealDataTable(ds.Tables("VendorStatusAppeal")))
            End If
            If (Not (ds.Tables("Vendor798IncomeTracking")) Is Nothing) Then
                MyBase.Tables.Add(New Vendor798IncomeTrackingDataTable(ds.Tables("Vendor798IncomeTracking")))
            End If
            If (Not (ds.Tables("VendorStatus")) Is Nothing) Then
                MyBase.Tables.Add(New VendorStatusDataTable(ds.Tables("VendorStatus")))
            End If
            If (Not (ds.Tables("ARF")) Is Nothing) Then
                MyBase.Tables.Add(New ARFDataTable(ds.Tables("ARF")))
            End If
            If (Not (ds.Tables("ARFD4")) Is Nothing) Then
                MyBase.Tables.Add(New ARFD4DataTable(ds.Tables("ARFD4")))
            End If
            If (Not (ds.Tables("ARFE2")) Is Nothing) Then
                MyBase.Tables.Add(New ARFE2DataTable(ds.Tables("ARFE2")))
            End If
            If (Not (ds.Tables("ARFD5")) Is Nothing) Then
                MyBase.Tables.Add(New ARFD5DataTable(ds.Tables("ARFD5")))
            End If
            If (Not (ds.Tables("VendorOperations")) Is Nothing) Then
                MyBase.Tables.Add(New VendorOperationsDataTable(ds.Tables("VendorOperations")))
            End If
            If (Not (ds.Tables("ScannedDocument")) Is Nothing) Then
                MyBase.Tables.Add(New ScannedDocumentDataTable(ds.Tables("ScannedDocument")))
            End If
            If (Not (ds.Tables("RoutineMonitoringBuyTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New RoutineMonitoringBuyTransactionDataTable(ds.Tables("RoutineMonitoringBuyTransaction")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorContact() As VendorContactDataTable
        Get
            Return Me.tableVendorContact
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorWholesaler() As VendorWholesalerDataTable
        Get
            Return Me.tableVendorWholesaler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorPGFactors() As VendorPGFactorsDataTable
        Get
            Return Me.tableVendorPGFactors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EventLogs() As EventLogsDataTable
        Get
            Return Me.tableEventLogs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorViolationSummary() As VendorViolationSummaryDataTable
        Get
            Return Me.tableVendorViolationSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorEventLog() As VendorEventLogDataTable
        Get
            Return Me.tableVendorEventLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorApplication() As VendorApplicationDataTable
        Get
            Return Me.tableVendorApplication
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorFeedback() As VendorFeedbackDataTable
        Get
            Return Me.tableVendorFeedback
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorFeedbackAction() As VendorFeedbackActionDataTable
        Get
            Return Me.tableVendorFeedbackAction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorEducationalBuy() As VendorEducationalBuyDataTable
        Get
            Return Me.tableVendorEducationalBuy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorRoutineMonitoring() As VendorRoutineMonitoringDataTable
        Get
            Return Me.tableVendorRoutineMonitoring
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RoutineMonitoringViolation() As RoutineMonitoringViolationDataTable
        Get
            Return Me.tableRoutineMonitoringViolation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RoutineMonitoringChecklist() As RoutineMonitoringChecklistDataTable
        Get
            Return Me.tableRoutineMonitoringChecklist
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RoutineMonitoringAction() As RoutineMonitoringActionDataTable
        Get
            Return Me.tableRoutineMonitoringAction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoodWaiver() As FoodWaiverDataTable
        Get
            Return Me.tableFoodWaiver
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorInvestigation() As VendorInvestigationDataTable
        Get
            Return Me.tableVendorInvestigation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorInvestActivity() As VendorInvestActivityDataTable
        Get
            Return Me.tableVendorInvestActivity
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorRisk() As VendorRiskDataTable
        Get
            Return Me.tableVendorRisk
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorInvestAction() As VendorInvestActionDataTable
        Get
            Return Me.tableVendorInvestAction
        End Get
    End Property
    
End Class
