Option Strict Off
Option Explicit On

Partial Public Class VendorDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendor As VendorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendor = CType(Me.Table,VendorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendor.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendor.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property LA_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendor.LA_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendor.LA_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VOwn_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVendor.VOwn_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOwn_ID' in table 'Vendor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendor.VOwn_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Chain_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVendor.Chain_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chain_ID' in table 'Vendor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendor.Chain_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FFVendorID() As Integer
            Get
                Return CType(Me(Me.tableVendor.FFVendorIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVendor.FFVendorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StoreName() As String
            Get
                Return CType(Me(Me.tableVendor.StoreNameColumn),String)
            End Get
            Set
                Me(Me.tableVendor.StoreNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AliasName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendor.AliasNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AliasName' in table 'Vendor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendor.AliasNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RetailCoordinator() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendor.RetailCoordinatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetailCoordinator' in table 'Vendor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendor.RetailCoordinatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RCPhoneAreaCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendor.RCPhoneAreaCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCPhoneAreaCd' in table 'Vendor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendor.RCPhoneAreaCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RCPhoneNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendor.RCPhoneNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCPhoneNr' in table 'Vendor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendor.RCPhoneNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableVendor.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendor.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableVendor.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendor.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableVendor.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendor.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableVendor.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendor.ModifyDtColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LimitingCriteriaChecklistRow
        Inherits Global.System.Data.DataRow
        
        Private tableLimitingCriteriaChecklist As LimitingCriteriaChecklistDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLimitingCriteriaChecklist = CType(Me.Table,LimitingCriteriaChecklistDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableLimitingCriteriaChecklist.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableLimitingCriteriaChecklist.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VApp_ID() As System.Guid
            Get
                Return CType(Me(Me.tableLimitingCriteriaChecklist.VApp_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableLimitingCriteriaChecklist.VApp_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SelectionCriteriaChecklistRow
        Inherits Global.System.Data.DataRow
        
        Private tableSelectionCriteriaChecklist As SelectionCriteriaChecklistDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSelectionCriteriaChecklist = CType(Me.Table,SelectionCriteriaChecklistDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableSelectionCriteriaChecklist.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSelectionCriteriaChecklist.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VApp_ID() As System.Guid
            Get
                Return CType(Me(Me.tableSelectionCriteriaChecklist.VApp_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSelectionCriteriaChecklist.VApp_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorIneligibleReasonRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorIneligibleReason As VendorIneligibleReasonDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorIneligibleReason = CType(Me.Table,VendorIneligibleReasonDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorIneligibleReason.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorIneligibleReason.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VApp_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorIneligibleReason.VApp_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorIneligibleReason.VApp_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ApplicationMilestoneRow
        Inherits Global.System.Data.DataRow
        
        Private tableApplicationMilestone As ApplicationMilestoneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableApplicationMilestone = CType(Me.Table,ApplicationMilestoneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableApplicationMilestone.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableApplicationMilestone.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VApp_ID() As System.Guid
            Get
                Return CType(Me(Me.tableApplicationMilestone.VApp_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableApplicationMilestone.VApp_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorTerminationRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorTermination As VendorTerminationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorTermination = CType(Me.Table,VendorTerminationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorTermination.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorTermination.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VStat_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorTermination.VStat_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorTermination.VStat_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorFeedbackViolationRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorFeedbackViolation As VendorFeedbackViolationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorFeedbackViolation = CType(Me.Table,VendorFeedbackViolationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorFeedbackViolation.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorFeedbackViolation.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VFeed_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorFeedbackViolation.VFeed_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorFeedbackViolation.VFeed_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorMonthlySalesRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorMonthlySales As VendorMonthlySalesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorMonthlySales = CType(Me.Table,VendorMonthlySalesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorMonthlySales.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorMonthlySales.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorMonthlySales.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorMonthlySales.Vend_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EducationalBuyTransactionRow
        Inherits Global.System.Data.DataRow
        
        Private tableEducationalBuyTransaction As EducationalBuyTransactionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEducationalBuyTransaction = CType(Me.Table,EducationalBuyTransactionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableEducationalBuyTransaction.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEducationalBuyTransaction.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EdBuy_ID() As System.Guid
            Get
                Return CType(Me(Me.tableEducationalBuyTransaction.EdBuy_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEducationalBuyTransaction.EdBuy_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ARFD4_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableEducationalBuyTransaction.ARFD4_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARFD4_ID' in table 'EducationalBuyTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEducationalBuyTransaction.ARFD4_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EducationalBuyChecklistRow
        Inherits Global.System.Data.DataRow
        
        Private tableEducationalBuyChecklist As EducationalBuyChecklistDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEducationalBuyChecklist = CType(Me.Table,EducationalBuyChecklistDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableEducationalBuyChecklist.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEducationalBuyChecklist.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EdBuy_ID() As System.Guid
            Get
                Return CType(Me(Me.tableEducationalBuyChecklist.EdBuy_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEducationalBuyChecklist.EdBuy_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorSalesRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorSales As VendorSalesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorSales = CType(Me.Table,VendorSalesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorSales.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorSales.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorSales.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorSales.Vend_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorAddressRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorAddress As VendorAddressDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorAddress = CType(Me.Table,VendorAddressDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorAddress.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorAddress.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AddressTypeCd() As String
            Get
                Return CType(Me(Me.tableVendorAddress.AddressTypeCdColumn),String)
            End Get
            Set
                Me(Me.tableVendorAddress.AddressTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorAddress.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorAddress.Vend_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AddressUseCd() As String
            Get
                Return CType(Me(Me.tableVendorAddress.AddressUseCdColumn),String)
            End Get
            Set
                Me(Me.tableVendorAddress.AddressUseCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StreetAddrLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorAddress.StreetAddrLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StreetAddrLine1' in table 'VendorAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorAddress.StreetAddrLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StreetAddrLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorAddress.StreetAddrLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StreetAddrLine2' in table 'VendorAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorAddress.StreetAddrLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorAddress.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'VendorAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorAddress.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Suite() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorAddress.SuiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suite' in table 'VendorAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorAddress.SuiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property POBox() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorAddress.POBoxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POBox' in table 'VendorAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorAddress.POBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorAddress.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'VendorAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorAddress.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorAddress.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'VendorAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorAddress.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ZipCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorAddress.ZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCode' in table 'VendorAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorAddress.ZipCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ZipPlus4() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorAddress.ZipPlus4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipPlus4' in table 'VendorAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorAddress.ZipPlus4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CountyNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorAddress.CountyNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountyNm' in table 'VendorAddress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorAddress.CountyNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorAddress.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorAddress.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableVendorAddress.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorAddress.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorAddress.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorAddress.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableVendorAddress.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorAddress.ModifyDtColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ComplianceBuyChecklistRow
        Inherits Global.System.Data.DataRow
        
        Private tableComplianceBuyChecklist As ComplianceBuyChecklistDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComplianceBuyChecklist = CType(Me.Table,ComplianceBuyChecklistDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableComplianceBuyChecklist.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableComplianceBuyChecklist.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VIAct_ID() As System.Guid
            Get
                Return CType(Me(Me.tableComplianceBuyChecklist.VIAct_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableComplianceBuyChecklist.VIAct_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorInvActViolationRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorInvActViolation As VendorInvActViolationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorInvActViolation = CType(Me.Table,VendorInvActViolationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorInvActViolation.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorInvActViolation.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VIAct_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorInvActViolation.VIAct_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorInvActViolation.VIAct_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorInvestAppealRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorInvestAppeal As VendorInvestAppealDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorInvestAppeal = CType(Me.Table,VendorInvestAppealDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorInvestAppeal.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorInvestAppeal.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VInv_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorInvestAppeal.VInv_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorInvestAppeal.VInv_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VStat_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVendorInvestAppeal.VStat_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VStat_ID' in table 'VendorInvestAppeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorInvestAppeal.VStat_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorStatusAppealRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorStatusAppeal As VendorStatusAppealDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorStatusAppeal = CType(Me.Table,VendorStatusAppealDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorStatusAppeal.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorStatusAppeal.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VStat_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorStatusAppeal.VStat_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorStatusAppeal.VStat_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VInv_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVendorStatusAppeal.VInv_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VInv_ID' in table 'VendorStatusAppeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorStatusAppeal.VInv_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vendor798IncomeTrackingRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendor798IncomeTracking As Vendor798IncomeTrackingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendor798IncomeTracking = CType(Me.Table,Vendor798IncomeTrackingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendor798IncomeTracking.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendor798IncomeTracking.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendor798IncomeTracking.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendor798IncomeTracking.Vend_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorStatusRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorStatus As VendorStatusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorStatus = CType(Me.Table,VendorStatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorStatus.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorStatus.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorStatus.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorStatus.Vend_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VendorStatusCd() As String
            Get
                Return CType(Me(Me.tableVendorStatus.VendorStatusCdColumn),String)
            End Get
            Set
                Me(Me.tableVendorStatus.VendorStatusCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StatusChgReasonCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorStatus.StatusChgReasonCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusChgReasonCd' in table 'VendorStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorStatus.StatusChgReasonCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RecordedDt() As Date
            Get
                Return CType(Me(Me.tableVendorStatus.RecordedDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorStatus.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AppealedIneligIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorStatus.AppealedIneligInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorStatus.AppealedIneligInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DisqualificationEndDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorStatus.DisqualificationEndDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisqualificationEndDt' in table 'VendorStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorStatus.DisqualificationEndDtColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ARFRow
        Inherits Global.System.Data.DataRow
        
        Private tableARF As ARFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARF = CType(Me.Table,ARFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableARF.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARF.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableARF.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARF.Vend_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ARFD4Row
        Inherits Global.System.Data.DataRow
        
        Private tableARFD4 As ARFD4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARFD4 = CType(Me.Table,ARFD4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableARFD4.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFD4.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ARF_ID() As System.Guid
            Get
                Return CType(Me(Me.tableARFD4.ARF_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFD4.ARF_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EBTC_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.EBTC_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EBTC_ID' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.EBTC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EBTCI_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.EBTCI_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EBTCI_ID' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.EBTCI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClaimedAmt() As Decimal
            Get
                Return CType(Me(Me.tableARFD4.ClaimedAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableARFD4.ClaimedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscountAmt() As Decimal
            Get
                Return CType(Me(Me.tableARFD4.DiscountAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableARFD4.DiscountAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PaidAmt() As Decimal
            Get
                Return CType(Me(Me.tableARFD4.PaidAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableARFD4.PaidAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property POSCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.POSCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSCC' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.POSCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MRCCd() As String
            Get
                Return CType(Me(Me.tableARFD4.MRCCdColumn),String)
            End Get
            Set
                Me(Me.tableARFD4.MRCCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TraceNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.TraceNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TraceNr' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.TraceNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RecSeqNr() As Integer
            Get
                Return CType(Me(Me.tableARFD4.RecSeqNrColumn),Integer)
            End Get
            Set
                Me(Me.tableARFD4.RecSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Terminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.TerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.TerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IncludeVenAdjIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.IncludeVenAdjInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeVenAdjIn' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.IncludeVenAdjInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OutsideHoursCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.OutsideHoursCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutsideHoursCd' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.OutsideHoursCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableARFD4.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFD4.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableARFD4.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableARFD4.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableARFD4.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFD4.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableARFD4.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableARFD4.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CardNr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.CardNrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardNr' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.CardNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MRCCodeDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.MRCCodeDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRCCodeDescription' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.MRCCodeDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ARFFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.ARFFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARFFileName' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.ARFFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property X993VersionCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.X993VersionCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'X993VersionCd' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.X993VersionCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TransmissionDtTime() As System.DateTimeOffset
            Get
                Return CType(Me(Me.tableARFD4.TransmissionDtTimeColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableARFD4.TransmissionDtTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property LocalTxnDtTime() As System.DateTimeOffset
            Get
                Return CType(Me(Me.tableARFD4.LocalTxnDtTimeColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableARFD4.LocalTxnDtTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ARFName() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD4.ARFNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARFName' in table 'ARFD4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD4.ARFNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ARFE2Row
        Inherits Global.System.Data.DataRow
        
        Private tableARFE2 As ARFE2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARFE2 = CType(Me.Table,ARFE2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableARFE2.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFE2.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ARFD4_ID() As System.Guid
            Get
                Return CType(Me(Me.tableARFE2.ARFD4_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFE2.ARFD4_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CategoryNr() As Byte
            Get
                Return CType(Me(Me.tableARFE2.CategoryNrColumn),Byte)
            End Get
            Set
                Me(Me.tableARFE2.CategoryNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SubCategoryNr() As Short
            Get
                Return CType(Me(Me.tableARFE2.SubCategoryNrColumn),Short)
            End Get
            Set
                Me(Me.tableARFE2.SubCategoryNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PurchasedUnits() As Decimal
            Get
                Return CType(Me(Me.tableARFE2.PurchasedUnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableARFE2.PurchasedUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DP_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.DP_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DP_ID' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.DP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DPI_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.DPI_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DPI_ID' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.DPI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClaimedAmt() As Decimal
            Get
                Return CType(Me(Me.tableARFE2.ClaimedAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableARFE2.ClaimedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PaidAmt() As Decimal
            Get
                Return CType(Me(Me.tableARFE2.PaidAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableARFE2.PaidAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MRCCd() As String
            Get
                Return CType(Me(Me.tableARFE2.MRCCdColumn),String)
            End Get
            Set
                Me(Me.tableARFE2.MRCCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OrigAddSeqNr() As Short
            Get
                Return CType(Me(Me.tableARFE2.OrigAddSeqNrColumn),Short)
            End Get
            Set
                Me(Me.tableARFE2.OrigAddSeqNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ItemDiscountAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.ItemDiscountAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDiscountAmt' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.ItemDiscountAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property UPCPLULength() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.UPCPLULengthColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPCPLULength' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.UPCPLULengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IncludeVenAdjIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.IncludeVenAdjInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeVenAdjIn' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.IncludeVenAdjInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HRVACd() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.HRVACdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HRVACd' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.HRVACdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PriceAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.PriceAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceAmt' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.PriceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StandardDeviation() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.StandardDeviationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StandardDeviation' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.StandardDeviationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableARFE2.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFE2.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableARFE2.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableARFE2.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableARFE2.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFE2.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableARFE2.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableARFE2.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property UPCPLUDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.UPCPLUDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPCPLUDesc' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.UPCPLUDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DisplayFoodCategoryDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.DisplayFoodCategoryDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayFoodCategoryDescription' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.DisplayFoodCategoryDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DisplayFoodSubCategoryDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.DisplayFoodSubCategoryDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayFoodSubcategoryDescription' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.DisplayFoodSubCategoryDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MRCCodeDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.MRCCodeDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRCCodeDescription' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.MRCCodeDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _DisplayFoodSubCategoryDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFE2._DisplayFoodSubCategoryDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayFoodSubCategoryDescription' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2._DisplayFoodSubCategoryDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RequestedUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.RequestedUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RequestedUnits' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.RequestedUnitsColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ARFD5Row
        Inherits Global.System.Data.DataRow
        
        Private tableARFD5 As ARFD5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARFD5 = CType(Me.Table,ARFD5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableARFD5.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFD5.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ARF_ID() As System.Guid
            Get
                Return CType(Me(Me.tableARFD5.ARF_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFD5.ARF_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VendorAdj_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableARFD5.VendorAdj_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorAdj_ID' in table 'ARFD5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5.VendorAdj_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AdjustCd() As String
            Get
                Return CType(Me(Me.tableARFD5.AdjustCdColumn),String)
            End Get
            Set
                Me(Me.tableARFD5.AdjustCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AdjustAmt() As Decimal
            Get
                Return CType(Me(Me.tableARFD5.AdjustAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableARFD5.AdjustAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CardNr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARFD5.CardNrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardNr' in table 'ARFD5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5.CardNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OrigMessageTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD5.OrigMessageTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigMessageTypeCd' in table 'ARFD5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5.OrigMessageTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OrigSysTraceAuditNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARFD5.OrigSysTraceAuditNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigSysTraceAuditNr' in table 'ARFD5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5.OrigSysTraceAuditNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OrigAcqInstID() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD5.OrigAcqInstIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigAcqInstID' in table 'ARFD5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5.OrigAcqInstIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AdjustMemo() As String
            Get
                Return CType(Me(Me.tableARFD5.AdjustMemoColumn),String)
            End Get
            Set
                Me(Me.tableARFD5.AdjustMemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableARFD5.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFD5.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableARFD5.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableARFD5.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OrigDtTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableARFD5.OrigDtTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigDtTime' in table 'ARFD5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5.OrigDtTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MessageTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD5.MessageTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MessageTypeCd' in table 'ARFD5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5.MessageTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MRCCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD5.MRCCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRCCd' in table 'ARFD5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5.MRCCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TransmissionDtTime() As System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableARFD5.TransmissionDtTimeColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransmissionDtTime' in table 'ARFD5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5.TransmissionDtTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property LocalTxnDtTime() As System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableARFD5.LocalTxnDtTimeColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalTxnDtTime' in table 'ARFD5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5.LocalTxnDtTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InitiatingUserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD5.InitiatingUserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InitiatingUserID' in table 'ARFD5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5.InitiatingUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WorkstationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD5.WorkstationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkstationID' in table 'ARFD5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5.WorkstationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ARFName() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD5.ARFNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARFName' in table 'ARFD5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5.ARFNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorOperationsRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorOperations As VendorOperationsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorOperations = CType(Me.Table,VendorOperationsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorOperations.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorOperations.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RecordedDt() As Date
            Get
                Return CType(Me(Me.tableVendorOperations.RecordedDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorOperations.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorOperations.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorOperations.Vend_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BusinessYearStartDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.BusinessYearStartDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessYearStartDt' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.BusinessYearStartDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BusinessYearEndDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.BusinessYearEndDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessYearEndDt' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.BusinessYearEndDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property LicenseNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.LicenseNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicenseNr' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.LicenseNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StateAbbreviation() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.StateAbbreviationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateAbbreviation' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.StateAbbreviationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TipStoreTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.TipStoreTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipStoreTypeCd' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.TipStoreTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FoodStampID() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.FoodStampIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoodStampID' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.FoodStampIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PriceSurveyPrintIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.PriceSurveyPrintInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceSurveyPrintIn' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.PriceSurveyPrintInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ScannersCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.ScannersCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScannersCd' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.ScannersCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ScansWICFoodsCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.ScansWICFoodsCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScansWICFoodsCd' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.ScansWICFoodsCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EBTLanesNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.EBTLanesNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EBTLanesNr' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.EBTLanesNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SundayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperations.SundayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperations.SundayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MondayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperations.MondayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperations.MondayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TuesdayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperations.TuesdayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperations.TuesdayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WednesdayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperations.WednesdayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperations.WednesdayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ThursdayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperations.ThursdayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperations.ThursdayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FridayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperations.FridayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperations.FridayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SaturdayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperations.SaturdayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperations.SaturdayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AllDayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperations.AllDayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperations.AllDayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SundayBeginTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.SundayBeginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SundayBeginTime' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.SundayBeginTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SundayEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.SundayEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SundayEndTime' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.SundayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MondayBeginTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.MondayBeginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MondayBeginTime' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.MondayBeginTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MondayEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.MondayEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MondayEndTime' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.MondayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TuesdayBeginTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.TuesdayBeginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TuesdayBeginTime' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.TuesdayBeginTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TuesdayEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.TuesdayEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TuesdayEndTime' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.TuesdayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WednesdayBeginTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.WednesdayBeginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WednesdayBeginTime' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.WednesdayBeginTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WednesdayEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.WednesdayEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WednesdayEndTime' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.WednesdayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ThursdayBeginTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.ThursdayBeginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThursdayBeginTime' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.ThursdayBeginTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ThursdayEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.ThursdayEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThursdayEndTime' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.ThursdayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FridayBeginTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.FridayBeginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FridayBeginTime' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.FridayBeginTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FridayEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.FridayEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FridayEndTime' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.FridayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SaturdayBeginTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.SaturdayBeginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaturdayBeginTime' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.SaturdayBeginTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SaturdayEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.SaturdayEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaturdayEndTime' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.SaturdayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ACHIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperations.ACHInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperations.ACHInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ACHDataCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.ACHDataCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACHDataCd' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.ACHDataCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ACHBankName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.ACHBankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACHBankName' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.ACHBankNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ACHRoutingNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.ACHRoutingNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACHRoutingNumber' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.ACHRoutingNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ACHAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.ACHAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACHAccountNumber' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.ACHAccountNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ForwardInstitutionID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.ForwardInstitutionIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForwardInstitutionID' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.ForwardInstitutionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AcquiringInstitutionID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.AcquiringInstitutionIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquiringInstitutionID' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.AcquiringInstitutionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ECRSystemCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.ECRSystemCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ECRSystemCd' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.ECRSystemCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Version4In() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.Version4InColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Version4In' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.Version4InColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorOperations.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorOperations.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableVendorOperations.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorOperations.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorOperations.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorOperations.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableVendorOperations.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorOperations.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TimeZone() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.TimeZoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeZone' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.TimeZoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ACHAcctTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.ACHAcctTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACHAcctTypeCd' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.ACHAcctTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property APLTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperations.APLTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APLTypeCd' in table 'VendorOperations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperations.APLTypeCdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ScannedDocumentRow
        Inherits Global.System.Data.DataRow
        
        Private tableScannedDocument As ScannedDocumentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableScannedDocument = CType(Me.Table,ScannedDocumentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableScannedDocument.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableScannedDocument.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableScannedDocument.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableScannedDocument.Vend_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RoutineMonitoringBuyTransactionRow
        Inherits Global.System.Data.DataRow
        
        Private tableRoutineMonitoringBuyTransaction As RoutineMonitoringBuyTransactionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRoutineMonitoringBuyTransaction = CType(Me.Table,RoutineMonitoringBuyTransactionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableRoutineMonitoringBuyTransaction.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRoutineMonitoringBuyTransaction.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VRM_ID() As System.Guid
            Get
                Return CType(Me(Me.tableRoutineMonitoringBuyTransaction.VRM_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRoutineMonitoringBuyTransaction.VRM_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class ARFE2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ARFE2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As ARFE2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As ARFE2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class ARFD5RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ARFD5Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As ARFD5Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As ARFD5Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
