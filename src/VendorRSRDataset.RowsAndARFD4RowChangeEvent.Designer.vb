Option Strict Off
Option Explicit On

Partial Public Class VendorRSRDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorAdjustmentRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorAdjustment As VendorAdjustmentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorAdjustment = CType(Me.Table,VendorAdjustmentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorAdjustment.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorAdjustment.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorAdjustment.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorAdjustment.Vend_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AdjustmentDt() As Date
            Get
                Return CType(Me(Me.tableVendorAdjustment.AdjustmentDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorAdjustment.AdjustmentDtColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ClaimErrorFileRow
        Inherits Global.System.Data.DataRow
        
        Private tableClaimErrorFile As ClaimErrorFileDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClaimErrorFile = CType(Me.Table,ClaimErrorFileDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableClaimErrorFile.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableClaimErrorFile.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableClaimErrorFile.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableClaimErrorFile.Vend_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ARFD5AdjustmentRow
        Inherits Global.System.Data.DataRow
        
        Private tableARFD5Adjustment As ARFD5AdjustmentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARFD5Adjustment = CType(Me.Table,ARFD5AdjustmentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableARFD5Adjustment.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFD5Adjustment.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ARF_ID() As System.Guid
            Get
                Return CType(Me(Me.tableARFD5Adjustment.ARF_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFD5Adjustment.ARF_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VendorAdj_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableARFD5Adjustment.VendorAdj_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorAdj_ID' in table 'ARFD5Adjustment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5Adjustment.VendorAdj_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AdjustCd() As String
            Get
                Return CType(Me(Me.tableARFD5Adjustment.AdjustCdColumn),String)
            End Get
            Set
                Me(Me.tableARFD5Adjustment.AdjustCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AdjustAmt() As Decimal
            Get
                Return CType(Me(Me.tableARFD5Adjustment.AdjustAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableARFD5Adjustment.AdjustAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CardNr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARFD5Adjustment.CardNrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardNr' in table 'ARFD5Adjustment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5Adjustment.CardNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OrigMessageTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD5Adjustment.OrigMessageTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigMessageTypeCd' in table 'ARFD5Adjustment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5Adjustment.OrigMessageTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OrigSysTraceAuditNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARFD5Adjustment.OrigSysTraceAuditNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigSysTraceAuditNr' in table 'ARFD5Adjustment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5Adjustment.OrigSysTraceAuditNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OrigAcqInstID() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD5Adjustment.OrigAcqInstIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigAcqInstID' in table 'ARFD5Adjustment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5Adjustment.OrigAcqInstIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AdjustMemo() As String
            Get
                Return CType(Me(Me.tableARFD5Adjustment.AdjustMemoColumn),String)
            End Get
            Set
                Me(Me.tableARFD5Adjustment.AdjustMemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableARFD5Adjustment.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableARFD5Adjustment.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableARFD5Adjustment.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableARFD5Adjustment.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OrigDtTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableARFD5Adjustment.OrigDtTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigDtTime' in table 'ARFD5Adjustment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5Adjustment.OrigDtTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MessageTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD5Adjustment.MessageTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MessageTypeCd' in table 'ARFD5Adjustment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5Adjustment.MessageTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MRCCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD5Adjustment.MRCCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRCCd' in table 'ARFD5Adjustment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5Adjustment.MRCCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TransmissionDtTime() As System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableARFD5Adjustment.TransmissionDtTimeColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransmissionDtTime' in table 'ARFD5Adjustment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5Adjustment.TransmissionDtTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property LocalTxnDtTime() As System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableARFD5Adjustment.LocalTxnDtTimeColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalTxnDtTime' in table 'ARFD5Adjustment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5Adjustment.LocalTxnDtTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InitiatingUserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD5Adjustment.InitiatingUserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InitiatingUserID' in table 'ARFD5Adjustment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5Adjustment.InitiatingUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WorkstationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD5Adjustment.WorkstationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkstationID' in table 'ARFD5Adjustment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5Adjustment.WorkstationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ARFName() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFD5Adjustment.ARFNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARFName' in table 'ARFD5Adjustment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFD5Adjustment.ARFNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorNoticeofChangeRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorNoticeofChange As VendorNoticeofChangeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorNoticeofChange = CType(Me.Table,VendorNoticeofChangeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorNoticeofChange.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorNoticeofChange.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableVendorNoticeofChange.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorNoticeofChange.Vend_IDColumn) = value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VendorAdj_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableARF.VendorAdj_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorAdj_ID' in table 'ARF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARF.VendorAdj_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ARFName() As String
            Get
                Try 
                    Return CType(Me(Me.tableARF.ARFNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARFName' in table 'ARF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARF.ARFNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ARFFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableARF.ARFFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARFFileName' in table 'ARF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARF.ARFFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property X993VersionCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableARF.X993VersionCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'X993VersionCd' in table 'ARF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARF.X993VersionCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FileDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableARF.FileDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileDt' in table 'ARF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARF.FileDtColumn) = value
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
        Public Property DisplayFoodSubcategoryDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableARFE2.DisplayFoodSubcategoryDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayFoodSubcategoryDescription' in table 'ARFE2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARFE2.DisplayFoodSubcategoryDescriptionColumn) = value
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
    Partial Public Class RSRVendorRow
        Inherits Global.System.Data.DataRow
        
        Private tableRSRVendor As RSRVendorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRSRVendor = CType(Me.Table,RSRVendorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableRSRVendor.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRSRVendor.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property LA_ID() As System.Guid
            Get
                Return CType(Me(Me.tableRSRVendor.LA_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRSRVendor.LA_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VOwn_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableRSRVendor.VOwn_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOwn_ID' in table 'RSRVendor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRSRVendor.VOwn_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Chain_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableRSRVendor.Chain_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chain_ID' in table 'RSRVendor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRSRVendor.Chain_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FFVendorID() As Integer
            Get
                Return CType(Me(Me.tableRSRVendor.FFVendorIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRSRVendor.FFVendorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StoreName() As String
            Get
                Return CType(Me(Me.tableRSRVendor.StoreNameColumn),String)
            End Get
            Set
                Me(Me.tableRSRVendor.StoreNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AliasName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRSRVendor.AliasNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AliasName' in table 'RSRVendor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRSRVendor.AliasNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RetailCoordinator() As String
            Get
                Try 
                    Return CType(Me(Me.tableRSRVendor.RetailCoordinatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetailCoordinator' in table 'RSRVendor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRSRVendor.RetailCoordinatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RCPhoneAreaCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableRSRVendor.RCPhoneAreaCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCPhoneAreaCd' in table 'RSRVendor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRSRVendor.RCPhoneAreaCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RCPhoneNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableRSRVendor.RCPhoneNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCPhoneNr' in table 'RSRVendor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRSRVendor.RCPhoneNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableRSRVendor.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRSRVendor.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableRSRVendor.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableRSRVendor.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableRSRVendor.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableRSRVendor.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableRSRVendor.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableRSRVendor.ModifyDtColumn) = value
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class ARFD4RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ARFD4Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As ARFD4Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As ARFD4Row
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
