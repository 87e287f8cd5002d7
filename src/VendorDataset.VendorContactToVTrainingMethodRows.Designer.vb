Option Strict Off
Option Explicit On

Partial Public Class VendorDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorContactRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorContact As VendorContactDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorContact = CType(Me.Table,VendorContactDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorContact.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorContact.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorContact.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorContact.Vend_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FirstName() As String
            Get
                Return CType(Me(Me.tableVendorContact.FirstNameColumn),String)
            End Get
            Set
                Me(Me.tableVendorContact.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property LastName() As String
            Get
                Return CType(Me(Me.tableVendorContact.LastNameColumn),String)
            End Get
            Set
                Me(Me.tableVendorContact.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ContactTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorContact.ContactTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactTypeCd' in table 'VendorContact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorContact.ContactTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ContactTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorContact.ContactTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactTitle' in table 'VendorContact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorContact.ContactTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BusPhoneNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorContact.BusPhoneNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusPhoneNr' in table 'VendorContact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorContact.BusPhoneNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BusPhoneAreaCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorContact.BusPhoneAreaCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusPhoneAreaCd' in table 'VendorContact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorContact.BusPhoneAreaCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BusFaxNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorContact.BusFaxNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusFaxNr' in table 'VendorContact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorContact.BusFaxNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BusFaxAreaCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorContact.BusFaxAreaCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusFaxAreaCd' in table 'VendorContact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorContact.BusFaxAreaCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorContact.EmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailAddress' in table 'VendorContact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorContact.EmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AddressTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorContact.AddressTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddressTypeCd' in table 'VendorContact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorContact.AddressTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorContact.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorContact.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableVendorContact.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorContact.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorContact.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorContact.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableVendorContact.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorContact.ModifyDtColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorWholesalerRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorWholesaler As VendorWholesalerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorWholesaler = CType(Me.Table,VendorWholesalerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorWholesaler.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorWholesaler.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorWholesaler.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorWholesaler.Vend_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorPGFactorsRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorPGFactors As VendorPGFactorsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorPGFactors = CType(Me.Table,VendorPGFactorsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorPGFactors.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorPGFactors.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RecordedDt() As Date
            Get
                Return CType(Me(Me.tableVendorPGFactors.RecordedDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorPGFactors.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorPGFactors.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorPGFactors.Vend_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PGStoreTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorPGFactors.PGStoreTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PGStoreTypeCd' in table 'VendorPGFactors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPGFactors.PGStoreTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PharmacyIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorPGFactors.PharmacyInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorPGFactors.PharmacyInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StructureCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorPGFactors.StructureCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StructureCd' in table 'VendorPGFactors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPGFactors.StructureCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property NumOfRegisters() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableVendorPGFactors.NumOfRegistersColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumOfRegisters' in table 'VendorPGFactors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPGFactors.NumOfRegistersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SqFootage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVendorPGFactors.SqFootageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SqFootage' in table 'VendorPGFactors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPGFactors.SqFootageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _50PercentIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorPGFactors._50PercentInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorPGFactors._50PercentInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GeographicCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorPGFactors.GeographicCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GeographicCd' in table 'VendorPGFactors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPGFactors.GeographicCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PG_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVendorPGFactors.PG_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PG_ID' in table 'VendorPGFactors' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorPGFactors.PG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorPGFactors.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorPGFactors.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableVendorPGFactors.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorPGFactors.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorPGFactors.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorPGFactors.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableVendorPGFactors.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorPGFactors.ModifyDtColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EventLogsRow
        Inherits Global.System.Data.DataRow
        
        Private tableEventLogs As EventLogsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEventLogs = CType(Me.Table,EventLogsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableEventLogs.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEventLogs.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VendId() As System.Guid
            Get
                Return CType(Me(Me.tableEventLogs.VendIdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEventLogs.VendIdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorViolationSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorViolationSummary As VendorViolationSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorViolationSummary = CType(Me.Table,VendorViolationSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorViolationSummary.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorViolationSummary.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VendID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorViolationSummary.VendIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorViolationSummary.VendIDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorEventLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorEventLog As VendorEventLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorEventLog = CType(Me.Table,VendorEventLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorEventLog.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorEventLog.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorEventLog.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorEventLog.Vend_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorApplicationRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorApplication As VendorApplicationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorApplication = CType(Me.Table,VendorApplicationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorApplication.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorApplication.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorApplication.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorApplication.Vend_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorFeedbackRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorFeedback As VendorFeedbackDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorFeedback = CType(Me.Table,VendorFeedbackDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorFeedback.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorFeedback.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorFeedback.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorFeedback.Vend_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorFeedbackActionRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorFeedbackAction As VendorFeedbackActionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorFeedbackAction = CType(Me.Table,VendorFeedbackActionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorFeedbackAction.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorFeedbackAction.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VFeed_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorFeedbackAction.VFeed_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorFeedbackAction.VFeed_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorEducationalBuyRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorEducationalBuy As VendorEducationalBuyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorEducationalBuy = CType(Me.Table,VendorEducationalBuyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorEducationalBuy.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorEducationalBuy.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorEducationalBuy.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorEducationalBuy.Vend_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorRoutineMonitoringRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorRoutineMonitoring As VendorRoutineMonitoringDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorRoutineMonitoring = CType(Me.Table,VendorRoutineMonitoringDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorRoutineMonitoring.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorRoutineMonitoring.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorRoutineMonitoring.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorRoutineMonitoring.Vend_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RoutineMonitoringViolationRow
        Inherits Global.System.Data.DataRow
        
        Private tableRoutineMonitoringViolation As RoutineMonitoringViolationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRoutineMonitoringViolation = CType(Me.Table,RoutineMonitoringViolationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableRoutineMonitoringViolation.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRoutineMonitoringViolation.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VRM_ID() As System.Guid
            Get
                Return CType(Me(Me.tableRoutineMonitoringViolation.VRM_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRoutineMonitoringViolation.VRM_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RoutineMonitoringChecklistRow
        Inherits Global.System.Data.DataRow
        
        Private tableRoutineMonitoringChecklist As RoutineMonitoringChecklistDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRoutineMonitoringChecklist = CType(Me.Table,RoutineMonitoringChecklistDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableRoutineMonitoringChecklist.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRoutineMonitoringChecklist.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VRM_ID() As System.Guid
            Get
                Return CType(Me(Me.tableRoutineMonitoringChecklist.VRM_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRoutineMonitoringChecklist.VRM_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RoutineMonitoringActionRow
        Inherits Global.System.Data.DataRow
        
        Private tableRoutineMonitoringAction As RoutineMonitoringActionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRoutineMonitoringAction = CType(Me.Table,RoutineMonitoringActionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableRoutineMonitoringAction.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRoutineMonitoringAction.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VRM_ID() As System.Guid
            Get
                Return CType(Me(Me.tableRoutineMonitoringAction.VRM_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRoutineMonitoringAction.VRM_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoodWaiverRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoodWaiver As FoodWaiverDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoodWaiver = CType(Me.Table,FoodWaiverDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableFoodWaiver.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFoodWaiver.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableFoodWaiver.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableFoodWaiver.Vend_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorInvestigationRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorInvestigation As VendorInvestigationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorInvestigation = CType(Me.Table,VendorInvestigationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorInvestigation.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorInvestigation.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorInvestigation.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorInvestigation.Vend_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorInvestActivityRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorInvestActivity As VendorInvestActivityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorInvestActivity = CType(Me.Table,VendorInvestActivityDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorInvestActivity.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorInvestActivity.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VInv_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorInvestActivity.VInv_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorInvestActivity.VInv_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorRiskRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorRisk As VendorRiskDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorRisk = CType(Me.Table,VendorRiskDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorRisk.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorRisk.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorRisk.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorRisk.Vend_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VInv_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVendorRisk.VInv_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VInv_ID' in table 'VendorRisk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorRisk.VInv_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorInvestActionRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorInvestAction As VendorInvestActionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorInvestAction = CType(Me.Table,VendorInvestActionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorInvestAction.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorInvestAction.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VIAct_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorInvestAction.VIAct_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorInvestAction.VIAct_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorInvestFIRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorInvestFI As VendorInvestFIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorInvestFI = CType(Me.Table,VendorInvestFIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorInvestFI.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorInvestFI.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VIAct_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorInvestFI.VIAct_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorInvestFI.VIAct_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ARFD4_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableVendorInvestFI.ARFD4_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARFD4_ID' in table 'VendorInvestFI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorInvestFI.ARFD4_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorInvestFoodRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorInvestFood As VendorInvestFoodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorInvestFood = CType(Me.Table,VendorInvestFoodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorInvestFood.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorInvestFood.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VIAct_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorInvestFood.VIAct_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorInvestFood.VIAct_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CivilMoneyPenaltyRow
        Inherits Global.System.Data.DataRow
        
        Private tableCivilMoneyPenalty As CivilMoneyPenaltyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCivilMoneyPenalty = CType(Me.Table,CivilMoneyPenaltyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableCivilMoneyPenalty.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCivilMoneyPenalty.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VInv_ID() As System.Guid
            Get
                Return CType(Me(Me.tableCivilMoneyPenalty.VInv_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCivilMoneyPenalty.VInv_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorTrainingRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorTraining As VendorTrainingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorTraining = CType(Me.Table,VendorTrainingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorTraining.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorTraining.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorTraining.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorTraining.Vend_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RecordedDt() As Date
            Get
                Return CType(Me(Me.tableVendorTraining.RecordedDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorTraining.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InteractiveIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVendorTraining.InteractiveInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InteractiveIn' in table 'VendorTraining' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorTraining.InteractiveInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AnnualIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVendorTraining.AnnualInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnnualIn' in table 'VendorTraining' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorTraining.AnnualInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PlannedDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorTraining.PlannedDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlannedDt' in table 'VendorTraining' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorTraining.PlannedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TrainReasonCd() As String
            Get
                Return CType(Me(Me.tableVendorTraining.TrainReasonCdColumn),String)
            End Get
            Set
                Me(Me.tableVendorTraining.TrainReasonCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OtherReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorTraining.OtherReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherReason' in table 'VendorTraining' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorTraining.OtherReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CompletedDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorTraining.CompletedDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompletedDt' in table 'VendorTraining' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorTraining.CompletedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TrainComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorTraining.TrainCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrainComment' in table 'VendorTraining' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorTraining.TrainCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AttendNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVendorTraining.AttendNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttendNr' in table 'VendorTraining' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorTraining.AttendNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TicklerIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVendorTraining.TicklerInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicklerIn' in table 'VendorTraining' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorTraining.TicklerInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorTraining.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorTraining.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableVendorTraining.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorTraining.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorTraining.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorTraining.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableVendorTraining.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorTraining.ModifyDtColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VTrainingContentRow
        Inherits Global.System.Data.DataRow
        
        Private tableVTrainingContent As VTrainingContentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVTrainingContent = CType(Me.Table,VTrainingContentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVTrainingContent.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVTrainingContent.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VT_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVTrainingContent.VT_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVTrainingContent.VT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ContentCd() As String
            Get
                Return CType(Me(Me.tableVTrainingContent.ContentCdColumn),String)
            End Get
            Set
                Me(Me.tableVTrainingContent.ContentCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableVTrainingContent.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVTrainingContent.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableVTrainingContent.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableVTrainingContent.InsertDtColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VTrainingMethodRow
        Inherits Global.System.Data.DataRow
        
        Private tableVTrainingMethod As VTrainingMethodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVTrainingMethod = CType(Me.Table,VTrainingMethodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVTrainingMethod.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVTrainingMethod.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VT_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVTrainingMethod.VT_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVTrainingMethod.VT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DeliveryMethodCd() As String
            Get
                Return CType(Me(Me.tableVTrainingMethod.DeliveryMethodCdColumn),String)
            End Get
            Set
                Me(Me.tableVTrainingMethod.DeliveryMethodCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableVTrainingMethod.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVTrainingMethod.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableVTrainingMethod.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableVTrainingMethod.InsertDtColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class VendorContactRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VendorContactRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As VendorContactRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As VendorContactRow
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
