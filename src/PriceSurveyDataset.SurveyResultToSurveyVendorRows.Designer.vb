Option Strict Off
Option Explicit On

Partial Public Class PriceSurveyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SurveyResultRow
        Inherits Global.System.Data.DataRow
        
        Private tableSurveyResult As SurveyResultDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyResult.IDColumn), System.Guid)
            End Get
            Set
                Me(Me.tableSurveyResult.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PS_ID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyResult.PS_IDColumn), System.Guid)
            End Get
            Set
                Me(Me.tableSurveyResult.PS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProcessDt() As Date
            Get
                Return CType(Me(Me.tableSurveyResult.ProcessDtColumn), Date)
            End Get
            Set
                Me(Me.tableSurveyResult.ProcessDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyResult.InsertStfpIDColumn), System.Guid)
            End Get
            Set
                Me(Me.tableSurveyResult.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableSurveyResult.InsertDtColumn), Date)
            End Get
            Set
                Me(Me.tableSurveyResult.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyResult.ModifyStfpIDColumn), System.Guid)
            End Get
            Set
                Me(Me.tableSurveyResult.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableSurveyResult.ModifyDtColumn), Date)
            End Get
            Set
                Me(Me.tableSurveyResult.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriceSurveyRow() As PriceSurveyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PriceSurvey_SurveyResult")),PriceSurveyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PriceSurvey_SurveyResult"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetSurveyResultsDetailRows() As SurveyResultsDetailRow()
            If (Me.Table.ChildRelations("FK_SurveyResult_SurveyResultsDetail") Is Nothing) Then
                Return New SurveyResultsDetailRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SurveyResult_SurveyResultsDetail")),SurveyResultsDetailRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SurveyResultsDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableSurveyResultsDetail As SurveyResultsDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSurveyResultsDetail = CType(Me.Table,SurveyResultsDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyResultsDetail.IDColumn), System.Guid)
            End Get
            Set
                Me(Me.tableSurveyResultsDetail.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SR_ID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyResultsDetail.SR_IDColumn), System.Guid)
            End Get
            Set
                Me(Me.tableSurveyResultsDetail.SR_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CPG_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSurveyResultsDetail.CPG_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPG_ID' in table 'SurveyResultsDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSurveyResultsDetail.CPG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OLDCPG_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSurveyResultsDetail.OLDCPG_IDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OLDCPG_ID' in table 'SurveyResultsDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSurveyResultsDetail.OLDCPG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sample() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSurveyResultsDetail.SampleColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sample' in table 'SurveyResultsDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSurveyResultsDetail.SampleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AvgPriceAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSurveyResultsDetail.AvgPriceAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgPriceAmt' in table 'SurveyResultsDetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSurveyResultsDetail.AvgPriceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OverridePriceAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSurveyResultsDetail.OverridePriceAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverridePriceAmt' in table 'SurveyResultsDetail' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSurveyResultsDetail.OverridePriceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OverrideStandardDeviation() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSurveyResultsDetail.OverrideStandardDeviationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverrideStandardDeviation' in table 'SurveyResultsDe"& _ 
                            "tail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSurveyResultsDetail.OverrideStandardDeviationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyResultsDetail.InsertStfpIDColumn), System.Guid)
            End Get
            Set
                Me(Me.tableSurveyResultsDetail.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableSurveyResultsDetail.InsertDtColumn), Date)
            End Get
            Set
                Me(Me.tableSurveyResultsDetail.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyResultsDetail.ModifyStfpIDColumn), System.Guid)
            End Get
            Set
                Me(Me.tableSurveyResultsDetail.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableSurveyResultsDetail.ModifyDtColumn), Date)
            End Get
            Set
                Me(Me.tableSurveyResultsDetail.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StandardDeviation() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSurveyResultsDetail.StandardDeviationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StandardDeviation' in table 'SurveyResultsDetail' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSurveyResultsDetail.StandardDeviationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SurveyResultRow() As SurveyResultRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SurveyResult_SurveyResultsDetail")),SurveyResultRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SurveyResult_SurveyResultsDetail"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContainerPeerGroupRow() As ContainerPeerGroupRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ContainerPeerGroup_SurveyResultsDetail")),ContainerPeerGroupRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ContainerPeerGroup_SurveyResultsDetail"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCPG_IDNull() As Boolean
            Return Me.IsNull(Me.tableSurveyResultsDetail.CPG_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCPG_IDNull()
            Me(Me.tableSurveyResultsDetail.CPG_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOLDCPG_IDNull() As Boolean
            Return Me.IsNull(Me.tableSurveyResultsDetail.OLDCPG_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOLDCPG_IDNull()
            Me(Me.tableSurveyResultsDetail.OLDCPG_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSampleNull() As Boolean
            Return Me.IsNull(Me.tableSurveyResultsDetail.SampleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSampleNull()
            Me(Me.tableSurveyResultsDetail.SampleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAvgPriceAmtNull() As Boolean
            Return Me.IsNull(Me.tableSurveyResultsDetail.AvgPriceAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAvgPriceAmtNull()
            Me(Me.tableSurveyResultsDetail.AvgPriceAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOverridePriceAmtNull() As Boolean
            Return Me.IsNull(Me.tableSurveyResultsDetail.OverridePriceAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOverridePriceAmtNull()
            Me(Me.tableSurveyResultsDetail.OverridePriceAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOverrideStandardDeviationNull() As Boolean
            Return Me.IsNull(Me.tableSurveyResultsDetail.OverrideStandardDeviationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOverrideStandardDeviationNull()
            Me(Me.tableSurveyResultsDetail.OverrideStandardDeviationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStandardDeviationNull() As Boolean
            Return Me.IsNull(Me.tableSurveyResultsDetail.StandardDeviationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStandardDeviationNull()
            Me(Me.tableSurveyResultsDetail.StandardDeviationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SurveyVendorRow
        Inherits Global.System.Data.DataRow
        
        Private tableSurveyVendor As SurveyVendorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSurveyVendor = CType(Me.Table,SurveyVendorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyVendor.IDColumn), System.Guid)
            End Get
            Set
                Me(Me.tableSurveyVendor.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PS_ID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyVendor.PS_IDColumn), System.Guid)
            End Get
            Set
                Me(Me.tableSurveyVendor.PS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyVendor.Vend_IDColumn), System.Guid)
            End Get
            Set
                Me(Me.tableSurveyVendor.Vend_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReceivedDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSurveyVendor.ReceivedDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceivedDt' in table 'SurveyVendor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSurveyVendor.ReceivedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Completeddt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSurveyVendor.CompleteddtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Completeddt' in table 'SurveyVendor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSurveyVendor.CompleteddtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyVendor.InsertStfpIDColumn), System.Guid)
            End Get
            Set
                Me(Me.tableSurveyVendor.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableSurveyVendor.InsertDtColumn), Date)
            End Get
            Set
                Me(Me.tableSurveyVendor.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyVendor.ModifyStfpIDColumn), System.Guid)
            End Get
            Set
                Me(Me.tableSurveyVendor.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableSurveyVendor.ModifyDtColumn), Date)
            End Get
            Set
                Me(Me.tableSurveyVendor.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProductResponses() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSurveyVendor.ProductResponsesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductResponses' in table 'SurveyVendor' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSurveyVendor.ProductResponsesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContainsCVVProduct() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSurveyVendor.ContainsCVVProductColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainsCVVProduct' in table 'SurveyVendor' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSurveyVendor.ContainsCVVProductColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContainsNonCVVProduct() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSurveyVendor.ContainsNonCVVProductColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainsNonCVVProduct' in table 'SurveyVendor' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSurveyVendor.ContainsNonCVVProductColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NonCVVProductResponses() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSurveyVendor.NonCVVProductResponsesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NonCVVProductResponses' in table 'SurveyVendor' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSurveyVendor.NonCVVProductResponsesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriceSurveyRow() As PriceSurveyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PriceSurvey_SurveyVendor")),PriceSurveyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PriceSurvey_SurveyVendor"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReceivedDtNull() As Boolean
            Return Me.IsNull(Me.tableSurveyVendor.ReceivedDtColumn)
        End Function
        
    End Class
    
End Class
