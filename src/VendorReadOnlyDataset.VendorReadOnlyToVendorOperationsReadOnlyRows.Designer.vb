Option Strict Off
Option Explicit On

Partial Public Class VendorReadOnlyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VendorReadOnlyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRetailCoordinatorNull()
            Me(Me.tableVendorReadOnly.RetailCoordinatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRCPhoneAreaCdNull() As Boolean
            Return Me.IsNull(Me.tableVendorReadOnly.RCPhoneAreaCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRCPhoneAreaCdNull()
            Me(Me.tableVendorReadOnly.RCPhoneAreaCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRCPhoneNrNull() As Boolean
            Return Me.IsNull(Me.tableVendorReadOnly.RCPhoneNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRCPhoneNrNull()
            Me(Me.tableVendorReadOnly.RCPhoneNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetVendorStatusReadOnlyRows() As VendorStatusReadOnlyRow()
            If (Me.Table.ChildRelations("Vendor_VendStatus_FK1") Is Nothing) Then
                Return New VendorStatusReadOnlyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Vendor_VendStatus_FK1")),VendorStatusReadOnlyRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetVendorOperationsReadOnlyRows() As VendorOperationsReadOnlyRow()
            If (Me.Table.ChildRelations("FK_VendorOperations_Vendor") Is Nothing) Then
                Return New VendorOperationsReadOnlyRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_VendorOperations_Vendor")),VendorOperationsReadOnlyRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorStatusReadOnlyRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorStatusReadOnly As VendorStatusReadOnlyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorStatusReadOnly = CType(Me.Table,VendorStatusReadOnlyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableVendorStatusReadOnly.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorStatusReadOnly.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vend_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableVendorStatusReadOnly.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorStatusReadOnly.Vend_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VendorStatusCd() As String
            Get
                Return CType(Me(Me.tableVendorStatusReadOnly.VendorStatusCdColumn),String)
            End Get
            Set
                Me(Me.tableVendorStatusReadOnly.VendorStatusCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatusChgReasonCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorStatusReadOnly.StatusChgReasonCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusChgReasonCd' in table 'VendorStatusReadOnly' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorStatusReadOnly.StatusChgReasonCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RecordedDt() As Date
            Get
                Return CType(Me(Me.tableVendorStatusReadOnly.RecordedDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorStatusReadOnly.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AppealedIneligIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorStatusReadOnly.AppealedIneligInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorStatusReadOnly.AppealedIneligInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DisqualificationEndDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorStatusReadOnly.DisqualificationEndDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisqualificationEndDt' in table 'VendorStatusReadOnly'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorStatusReadOnly.DisqualificationEndDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VendorReadOnlyRow() As VendorReadOnlyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Vendor_VendStatus_FK1")),VendorReadOnlyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Vendor_VendStatus_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatusChgReasonCdNull() As Boolean
            Return Me.IsNull(Me.tableVendorStatusReadOnly.StatusChgReasonCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatusChgReasonCdNull()
            Me(Me.tableVendorStatusReadOnly.StatusChgReasonCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDisqualificationEndDtNull() As Boolean
            Return Me.IsNull(Me.tableVendorStatusReadOnly.DisqualificationEndDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDisqualificationEndDtNull()
            Me(Me.tableVendorStatusReadOnly.DisqualificationEndDtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VendorOperationsReadOnlyRow
        Inherits Global.System.Data.DataRow
        
        Private tableVendorOperationsReadOnly As VendorOperationsReadOnlyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendorOperationsReadOnly = CType(Me.Table,VendorOperationsReadOnlyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RecordedDt() As Date
            Get
                Return CType(Me(Me.tableVendorOperationsReadOnly.RecordedDtColumn),Date)
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vend_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableVendorOperationsReadOnly.Vend_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.Vend_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BusinessYearStartDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.BusinessYearStartDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessYearStartDt' in table 'VendorOperationsReadOnly'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.BusinessYearStartDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BusinessYearEndDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.BusinessYearEndDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessYearEndDt' in table 'VendorOperationsReadOnly' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.BusinessYearEndDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicenseNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.LicenseNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicenseNr' in table 'VendorOperationsReadOnly' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.LicenseNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateAbbreviation() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.StateAbbreviationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateAbbreviation' in table 'VendorOperationsReadOnly' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.StateAbbreviationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipStoreTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.TipStoreTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipStoreTypeCd' in table 'VendorOperationsReadOnly' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.TipStoreTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FoodStampID() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.FoodStampIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoodStampID' in table 'VendorOperationsReadOnly' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.FoodStampIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriceSurveyPrintIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.PriceSurveyPrintInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceSurveyPrintIn' in table 'VendorOperationsReadOnly' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.PriceSurveyPrintInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScannersCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.ScannersCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScannersCd' in table 'VendorOperationsReadOnly' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.ScannersCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScansWICFoodsCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.ScansWICFoodsCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScansWICFoodsCd' in table 'VendorOperationsReadOnly' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.ScansWICFoodsCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EBTLanesNr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.EBTLanesNrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EBTLanesNr' in table 'VendorOperationsReadOnly' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.EBTLanesNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SundayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperationsReadOnly.SundayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.SundayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MondayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperationsReadOnly.MondayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.MondayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TuesdayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperationsReadOnly.TuesdayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.TuesdayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WednesdayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperationsReadOnly.WednesdayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.WednesdayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ThursdayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperationsReadOnly.ThursdayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.ThursdayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FridayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperationsReadOnly.FridayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.FridayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaturdayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperationsReadOnly.SaturdayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.SaturdayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllDayIn() As Boolean
            Get
                Return CType(Me(Me.tableVendorOperationsReadOnly.AllDayInColumn),Boolean)
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.AllDayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SundayBeginTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.SundayBeginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SundayBeginTime' in table 'VendorOperationsReadOnly' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.SundayBeginTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SundayEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.SundayEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SundayEndTime' in table 'VendorOperationsReadOnly' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.SundayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MondayBeginTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.MondayBeginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MondayBeginTime' in table 'VendorOperationsReadOnly' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.MondayBeginTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MondayEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.MondayEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MondayEndTime' in table 'VendorOperationsReadOnly' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.MondayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TuesdayBeginTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.TuesdayBeginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TuesdayBeginTime' in table 'VendorOperationsReadOnly' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.TuesdayBeginTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TuesdayEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.TuesdayEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TuesdayEndTime' in table 'VendorOperationsReadOnly' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.TuesdayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WednesdayBeginTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVendorOperationsReadOnly.WednesdayBeginTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WednesdayBeginTime' in table 'VendorOperationsReadOnly' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVendorOperationsReadOnly.WednesdayBeginTimeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
