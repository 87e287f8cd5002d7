Option Strict Off
Option Explicit On

Partial Public Class PriceSurveyDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PeerGroupVendorRow
        Inherits Global.System.Data.DataRow
        
        Private tablePeerGroupVendor As PeerGroupVendorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePeerGroupVendor = CType(Me.Table,PeerGroupVendorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LA_ID() As System.Guid
            Get
                Return CType(Me(Me.tablePeerGroupVendor.LA_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablePeerGroupVendor.LA_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FFVendorID() As Integer
            Get
                Return CType(Me(Me.tablePeerGroupVendor.FFVendorIDColumn),Integer)
            End Get
            Set
                Me(Me.tablePeerGroupVendor.FFVendorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StoreName() As String
            Get
                Return CType(Me(Me.tablePeerGroupVendor.StoreNameColumn),String)
            End Get
            Set
                Me(Me.tablePeerGroupVendor.StoreNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tablePeerGroupVendor.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablePeerGroupVendor.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WIC50Percent() As Boolean
            Get
                Return CType(Me(Me.tablePeerGroupVendor.WIC50PercentColumn),Boolean)
            End Get
            Set
                Me(Me.tablePeerGroupVendor.WIC50PercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PeerGroupNumber() As Byte
            Get
                Return CType(Me(Me.tablePeerGroupVendor.PeerGroupNumberColumn),Byte)
            End Get
            Set
                Me(Me.tablePeerGroupVendor.PeerGroupNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PGStoreTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeerGroupVendor.PGStoreTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PGStoreTypeCd' in table 'PeerGroupVendor' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePeerGroupVendor.PGStoreTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PeerGroupID() As System.Guid
            Get
                Return CType(Me(Me.tablePeerGroupVendor.PeerGroupIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablePeerGroupVendor.PeerGroupIDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ContainerPeerGroupReadOnlyRow
        Inherits Global.System.Data.DataRow
        
        Private tableContainerPeerGroupReadOnly As ContainerPeerGroupReadOnlyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContainerPeerGroupReadOnly = CType(Me.Table,ContainerPeerGroupReadOnlyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContainerSizeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableContainerPeerGroupReadOnly.ContainerSizeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainerSizeCd' in table 'ContainerPeerGroupReadOnl"& _ 
                            "y' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContainerPeerGroupReadOnly.ContainerSizeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableContainerPeerGroupReadOnly.NameColumn),String)
            End Get
            Set
                Me(Me.tableContainerPeerGroupReadOnly.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PG_ID() As System.Guid
            Get
                Return CType(Me(Me.tableContainerPeerGroupReadOnly.PG_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableContainerPeerGroupReadOnly.PG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriceAmt() As Decimal
            Get
                Return CType(Me(Me.tableContainerPeerGroupReadOnly.PriceAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableContainerPeerGroupReadOnly.PriceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StandardDeviation() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableContainerPeerGroupReadOnly.StandardDeviationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StandardDeviation' in table 'ContainerPeerGroupReadO"& _ 
                            "nly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContainerPeerGroupReadOnly.StandardDeviationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Factor() As Decimal
            Get
                Return CType(Me(Me.tableContainerPeerGroupReadOnly.FactorColumn),Decimal)
            End Get
            Set
                Me(Me.tableContainerPeerGroupReadOnly.FactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCon_ID() As System.Guid
            Get
                Return CType(Me(Me.tableContainerPeerGroupReadOnly.PCon_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableContainerPeerGroupReadOnly.PCon_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContainerPeerGroupID() As System.Guid
            Get
                Return CType(Me(Me.tableContainerPeerGroupReadOnly.ContainerPeerGroupIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableContainerPeerGroupReadOnly.ContainerPeerGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EffectiveDt() As System.DateTimeOffset
            Get
                Return CType(Me(Me.tableContainerPeerGroupReadOnly.EffectiveDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableContainerPeerGroupReadOnly.EffectiveDtColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PriceSurveyRow
        Inherits Global.System.Data.DataRow
        
        Private tablePriceSurvey As PriceSurveyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePriceSurvey = CType(Me.Table,PriceSurveyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tablePriceSurvey.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablePriceSurvey.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SL_ID() As System.Guid
            Get
                Return CType(Me(Me.tablePriceSurvey.SL_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablePriceSurvey.SL_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tablePriceSurvey.NameColumn),String)
            End Get
            Set
                Me(Me.tablePriceSurvey.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DueDt() As Date
            Get
                Return CType(Me(Me.tablePriceSurvey.DueDtColumn),Date)
            End Get
            Set
                Me(Me.tablePriceSurvey.DueDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeCd() As String
            Get
                Return CType(Me(Me.tablePriceSurvey.TypeCdColumn),String)
            End Get
            Set
                Me(Me.tablePriceSurvey.TypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrintIn() As Boolean
            Get
                Return CType(Me(Me.tablePriceSurvey.PrintInColumn),Boolean)
            End Get
            Set
                Me(Me.tablePriceSurvey.PrintInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablePriceSurvey.StatusColumn),String)
            End Get
            Set
                Me(Me.tablePriceSurvey.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tablePriceSurvey.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablePriceSurvey.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tablePriceSurvey.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tablePriceSurvey.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tablePriceSurvey.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablePriceSurvey.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tablePriceSurvey.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tablePriceSurvey.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetSurveyResultRows() As SurveyResultRow()
            If (Me.Table.ChildRelations("FK_PriceSurvey_SurveyResult") Is Nothing) Then
                Return New SurveyResultRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PriceSurvey_SurveyResult")),SurveyResultRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetSurveyVendorRows() As SurveyVendorRow()
            If (Me.Table.ChildRelations("FK_PriceSurvey_SurveyVendor") Is Nothing) Then
                Return New SurveyVendorRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PriceSurvey_SurveyVendor")),SurveyVendorRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ContainerPeerGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableContainerPeerGroup As ContainerPeerGroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContainerPeerGroup = CType(Me.Table,ContainerPeerGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableContainerPeerGroup.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableContainerPeerGroup.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCon_ID() As System.Guid
            Get
                Return CType(Me(Me.tableContainerPeerGroup.PCon_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableContainerPeerGroup.PCon_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PG_ID() As System.Guid
            Get
                Return CType(Me(Me.tableContainerPeerGroup.PG_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableContainerPeerGroup.PG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriceAmt() As Decimal
            Get
                Return CType(Me(Me.tableContainerPeerGroup.PriceAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableContainerPeerGroup.PriceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StandardDeviation() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableContainerPeerGroup.StandardDeviationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StandardDeviation' in table 'ContainerPeerGroup' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContainerPeerGroup.StandardDeviationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Factor() As Decimal
            Get
                Return CType(Me(Me.tableContainerPeerGroup.FactorColumn),Decimal)
            End Get
            Set
                Me(Me.tableContainerPeerGroup.FactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableContainerPeerGroup.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableContainerPeerGroup.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableContainerPeerGroup.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableContainerPeerGroup.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableContainerPeerGroup.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableContainerPeerGroup.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableContainerPeerGroup.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableContainerPeerGroup.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EffectiveDt() As System.DateTimeOffset
            Get
                Return CType(Me(Me.tableContainerPeerGroup.EffectiveDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableContainerPeerGroup.EffectiveDtColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DetailProductPGReadOnlyRow
        Inherits Global.System.Data.DataRow
        
        Private tableDetailProductPGReadOnly As DetailProductPGReadOnlyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDetailProductPGReadOnly = CType(Me.Table,DetailProductPGReadOnlyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableDetailProductPGReadOnly.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableDetailProductPGReadOnly.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DP_ID() As System.Guid
            Get
                Return CType(Me(Me.tableDetailProductPGReadOnly.DP_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableDetailProductPGReadOnly.DP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PG_ID() As System.Guid
            Get
                Return CType(Me(Me.tableDetailProductPGReadOnly.PG_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableDetailProductPGReadOnly.PG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubCatLevelIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDetailProductPGReadOnly.SubCatLevelInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubCatLevelIn' in table 'DetailProductPGReadOnly' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailProductPGReadOnly.SubCatLevelInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriceAmt() As Decimal
            Get
                Return CType(Me(Me.tableDetailProductPGReadOnly.PriceAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableDetailProductPGReadOnly.PriceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StandardDeviation() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDetailProductPGReadOnly.StandardDeviationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StandardDeviation' in table 'DetailProductPGReadOnly"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailProductPGReadOnly.StandardDeviationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Factor() As Decimal
            Get
                Return CType(Me(Me.tableDetailProductPGReadOnly.FactorColumn),Decimal)
            End Get
            Set
                Me(Me.tableDetailProductPGReadOnly.FactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableDetailProductPGReadOnly.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableDetailProductPGReadOnly.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableDetailProductPGReadOnly.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableDetailProductPGReadOnly.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableDetailProductPGReadOnly.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableDetailProductPGReadOnly.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableDetailProductPGReadOnly.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableDetailProductPGReadOnly.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EffectiveDt() As System.DateTimeOffset
            Get
                Return CType(Me(Me.tableDetailProductPGReadOnly.EffectiveDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableDetailProductPGReadOnly.EffectiveDtColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SurveyProductRow
        Inherits Global.System.Data.DataRow
        
        Private tableSurveyProduct As SurveyProductDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSurveyProduct = CType(Me.Table,SurveyProductDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyProduct.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSurveyProduct.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SV_ID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyProduct.SV_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSurveyProduct.SV_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DP_ID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyProduct.DP_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSurveyProduct.DP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PriceAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSurveyProduct.PriceAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceAmt' in table 'SurveyProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSurveyProduct.PriceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExternalIn() As Boolean
            Get
                Return CType(Me(Me.tableSurveyProduct.ExternalInColumn),Boolean)
            End Get
            Set
                Me(Me.tableSurveyProduct.ExternalInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyProduct.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSurveyProduct.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableSurveyProduct.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableSurveyProduct.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableSurveyProduct.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSurveyProduct.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableSurveyProduct.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableSurveyProduct.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cvv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSurveyProduct.cvvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cvv' in table 'SurveyProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSurveyProduct.cvvColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SurveyResultRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSurveyResult = CType(Me.Table,SurveyResultDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DetailProductsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDetailProducts.QuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'DetailProducts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailProducts.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContainerSizeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetailProducts.ContainerSizeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainerSizeCd' in table 'DetailProducts' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDetailProducts.ContainerSizeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableDetailProducts.NameColumn),String)
            End Get
            Set
                Me(Me.tableDetailProducts.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableDetailProducts.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableDetailProducts.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCon_ID() As System.Guid
            Get
                Return CType(Me(Me.tableDetailProducts.PCon_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableDetailProducts.PCon_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SurveyVendorRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetSurveyProductRows() As SurveyProductRow()
            If (Me.Table.ChildRelations("FK_SurveyVendors_SurveyProduct") Is Nothing) Then
                Return New SurveyProductRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SurveyVendors_SurveyProduct")),SurveyProductRow())
            End If
        End Function
    End Class
    
End Class
