Option Strict Off
Option Explicit On

Partial Public Class PriceSurveyDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "PriceSurveyDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PriceSurveyDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSurveyList = New SurveyListDataTable()
        MyBase.Tables.Add(Me.tableSurveyList)
        Me.tableSurveyListDetail = New SurveyListDetailDataTable()
        MyBase.Tables.Add(Me.tableSurveyListDetail)
        Me.tableDetailProducts = New DetailProductsDataTable()
        MyBase.Tables.Add(Me.tableDetailProducts)
        Me.tablePeerGroupVendor = New PeerGroupVendorDataTable()
        MyBase.Tables.Add(Me.tablePeerGroupVendor)
        Me.tableContainerPeerGroupReadOnly = New ContainerPeerGroupReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableContainerPeerGroupReadOnly)
        Me.tablePriceSurvey = New PriceSurveyDataTable()
        MyBase.Tables.Add(Me.tablePriceSurvey)
        Me.tableSurveyResult = New SurveyResultDataTable()
        MyBase.Tables.Add(Me.tableSurveyResult)
        Me.tableSurveyResultsDetail = New SurveyResultsDetailDataTable()
        MyBase.Tables.Add(Me.tableSurveyResultsDetail)
        Me.tableSurveyVendor = New SurveyVendorDataTable()
        MyBase.Tables.Add(Me.tableSurveyVendor)
        Me.tableContainerPeerGroup = New ContainerPeerGroupDataTable()
        MyBase.Tables.Add(Me.tableContainerPeerGroup)
        Me.tableDetailProductPGReadOnly = New DetailProductPGReadOnlyDataTable()
        MyBase.Tables.Add(Me.tableDetailProductPGReadOnly)
        Me.tableSurveyProduct = New SurveyProductDataTable()
        MyBase.Tables.Add(Me.tableSurveyProduct)
        Me.relationFK_SurveyList_SurveyListDetail = New Global.System.Data.DataRelation("FK_SurveyList_SurveyListDetail", New Global.System.Data.DataColumn() {Me.tableSurveyList.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSurveyListDetail.SL_IDColumn}, false)
        Me.relationFK_SurveyList_SurveyListDetail.Nested = true
        Me.Relations.Add(Me.relationFK_SurveyList_SurveyListDetail)
        Me.relationFK_SurveyResult_SurveyResultsDetail = New Global.System.Data.DataRelation("FK_SurveyResult_SurveyResultsDetail", New Global.System.Data.DataColumn() {Me.tableSurveyResult.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSurveyResultsDetail.SR_IDColumn}, false)
        Me.relationFK_SurveyResult_SurveyResultsDetail.Nested = true
        Me.Relations.Add(Me.relationFK_SurveyResult_SurveyResultsDetail)
        Me.relationFK_PriceSurvey_SurveyResult = New Global.System.Data.DataRelation("FK_PriceSurvey_SurveyResult", New Global.System.Data.DataColumn() {Me.tablePriceSurvey.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSurveyResult.PS_IDColumn}, false)
        Me.relationFK_PriceSurvey_SurveyResult.Nested = true
        Me.Relations.Add(Me.relationFK_PriceSurvey_SurveyResult)
        Me.relationFK_PriceSurvey_SurveyVendor = New Global.System.Data.DataRelation("FK_PriceSurvey_SurveyVendor", New Global.System.Data.DataColumn() {Me.tablePriceSurvey.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSurveyVendor.PS_IDColumn}, false)
        Me.relationFK_PriceSurvey_SurveyVendor.Nested = true
        Me.Relations.Add(Me.relationFK_PriceSurvey_SurveyVendor)
        Me.relationFK_PeerGroup_DetailProductPeerGroup = New Global.System.Data.DataRelation("FK_PeerGroup_DetailProductPeerGroup", New Global.System.Data.DataColumn() {Me.tablePeerGroupVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDetailProductPGReadOnly.PG_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_PeerGroup_DetailProductPeerGroup)
        Me.relationFK_SurveyList_PriceSurvey = New Global.System.Data.DataRelation("FK_SurveyList_PriceSurvey", New Global.System.Data.DataColumn() {Me.tableSurveyList.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePriceSurvey.SL_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_SurveyList_PriceSurvey)
        Me.relationFK_DetailProduct_SurveyListDetail = New Global.System.Data.DataRelation("FK_DetailProduct_SurveyListDetail", New Global.System.Data.DataColumn() {Me.tableDetailProducts.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSurveyListDetail.DP_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_DetailProduct_SurveyListDetail)
        Me.relationFK_DetailProduct_DetailProductPeerGroup = New Global.System.Data.DataRelation("FK_DetailProduct_DetailProductPeerGroup", New Global.System.Data.DataColumn() {Me.tableDetailProducts.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDetailProductPGReadOnly.DP_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_DetailProduct_DetailProductPeerGroup)
        Me.relationFK_SurveyVendors_SurveyProduct = New Global.System.Data.DataRelation("FK_SurveyVendors_SurveyProduct", New Global.System.Data.DataColumn() {Me.tableSurveyVendor.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSurveyProduct.SV_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_SurveyVendors_SurveyProduct)
        Me.relationFK_ContainerPeerGroup_SurveyResultsDetail = New Global.System.Data.DataRelation("FK_ContainerPeerGroup_SurveyResultsDetail", New Global.System.Data.DataColumn() {Me.tableContainerPeerGroup.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSurveyResultsDetail.CPG_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_ContainerPeerGroup_SurveyResultsDetail)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSurveyList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSurveyListDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDetailProducts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePeerGroupVendor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeContainerPeerGroupReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePriceSurvey() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSurveyResult() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSurveyResultsDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSurveyVendor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeContainerPeerGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDetailProductPGReadOnly() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSurveyProduct() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As PriceSurveyDataset = New PriceSurveyDataset()
        Dim schemaType As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        schemaType.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    Dim schema As Global.System.Xml.Schema.XmlSchema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte = s2.ReadByte))
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return schemaType
                        End If
                    End If
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return schemaType
    End Function
    
    Public Function GetPriceSurveysDataset() As Global.System.Data.DataSet
        Call New PriceSurveyDatasetTableAdapters.SurveyListTableAdapter().GetSurveys(Me.SurveyList)
        Call New PriceSurveyDatasetTableAdapters.SurveyListDetailTableAdapter().GetSurveyListDetail(Me.SurveyListDetail)
        Call New PriceSurveyDatasetTableAdapters.PriceSurveyTableAdapter().GetPriceSurveys(Me.PriceSurvey)
        Call New PriceSurveyDatasetTableAdapters.SurveyResultTableAdapter().GetSurveyResult(Me.SurveyResult)
        Call New PriceSurveyDatasetTableAdapters.SurveyResultsDetailTableAdapter().GetSurveyResultsDetail(Me.SurveyResultsDetail)
        Call New PriceSurveyDatasetTableAdapters.SurveyVendorTableAdapter().GetVendorsIncludedInSurvey(Me.SurveyVendor)
        Call New PriceSurveyDatasetTableAdapters.ContainerPeerGroupReadOnlyTableAdapter().GetContainerPeerGroups(Me.ContainerPeerGroupReadOnly)
        Call New PriceSurveyDatasetTableAdapters.PeerGroupVendorTableAdapter().GetVendors(Me.PeerGroupVendor)
        Call New PriceSurveyDatasetTableAdapters.ContainerPeerGroupTableAdapter().Fill(Me.ContainerPeerGroup)
        Return Me
    End Function
    
    Public Function GetPriceSurveysDataset(ByVal forSave As Boolean) As Global.System.Data.DataSet
        Call New PriceSurveyDatasetTableAdapters.SurveyListTableAdapter().GetSurveys(Me.SurveyList)
        Call New PriceSurveyDatasetTableAdapters.SurveyListDetailTableAdapter().GetSurveyListDetail(Me.SurveyListDetail)
        Call New PriceSurveyDatasetTableAdapters.PriceSurveyTableAdapter().GetPriceSurveys(Me.PriceSurvey)
        Call New PriceSurveyDatasetTableAdapters.SurveyResultTableAdapter().GetSurveyResult(Me.SurveyResult)
        Call New PriceSurveyDatasetTableAdapters.SurveyResultsDetailTableAdapter().GetSurveyResultsDetail(Me.SurveyResultsDetail)
        Call New PriceSurveyDatasetTableAdapters.SurveyVendorTableAdapter().GetVendorsIncludedInSurvey(Me.SurveyVendor)
        Call New PriceSurveyDatasetTableAdapters.SurveyProductTableAdapter().GetSurveyProducts(Me.SurveyProduct)
        Call New PriceSurveyDatasetTableAdapters.ContainerPeerGroupReadOnlyTableAdapter().GetContainerPeerGroups(Me.ContainerPeerGroupReadOnly)
        Call New PriceSurveyDatasetTableAdapters.PeerGroupVendorTableAdapter().GetVendors(Me.PeerGroupVendor)
        Call New PriceSurveyDatasetTableAdapters.ContainerPeerGroupTableAdapter().Fill(Me.ContainerPeerGroup)
        Return Me
    End Function
    
    Public Function GetDetailProduct(ByVal detailProductID As Global.System.Guid, ByVal peerGroupID As Global.System.Guid) As Global.System.Data.DataSet
        Call New PriceSurveyDatasetTableAdapters.DetailProductPeerGroupTableAdapter().GetDetailProductPeerGroup(Me.DetailProductPGReadOnly, detailProductID, peerGroupID)
        Return Me
    End Function
    
    Public Sub FillSurveyProduct(ByVal surveyVendorId As Global.System.Guid)
        Call New PriceSurveyDatasetTableAdapters.SurveyProductTableAdapter().GetSurveyProduct(Me.SurveyProduct, surveyVendorId)
    End Sub
    
    Public Overridable Sub SavePriceSurveyDataset()
        Dim surveyListAdapter As PriceSurveyDatasetTableAdapters.SurveyListTableAdapter = New PriceSurveyDatasetTableAdapters.SurveyListTableAdapter()
        Dim surveyListDetailAdapter As PriceSurveyDatasetTableAdapters.SurveyListDetailTableAdapter = New PriceSurveyDatasetTableAdapters.SurveyListDetailTableAdapter()
        Dim priceSurveyAdapter As PriceSurveyDatasetTableAdapters.PriceSurveyTableAdapter = New PriceSurveyDatasetTableAdapters.PriceSurveyTableAdapter()
        Dim surveyResultAdapter As PriceSurveyDatasetTableAdapters.SurveyResultTableAdapter = New PriceSurveyDatasetTableAdapters.SurveyResultTableAdapter()
        Dim surveyResultsDetailAdapter As PriceSurveyDatasetTableAdapters.SurveyResultsDetailTableAdapter = New PriceSurveyDatasetTableAdapters.SurveyResultsDetailTableAdapter()
        Dim surveyVendorAdapter As PriceSurveyDatasetTableAdapters.SurveyVendorTableAdapter = New PriceSurveyDatasetTableAdapters.SurveyVendorTableAdapter()
        Dim surveyProductAdapter As PriceSurveyDatasetTableAdapters.SurveyProductTableAdapter = New PriceSurveyDatasetTableAdapters.SurveyProductTableAdapter()
        Dim containerPeerGroupAdapter As PriceSurveyDatasetTableAdapters.ContainerPeerGroupTableAdapter = New PriceSurveyDatasetTableAdapters.ContainerPeerGroupTableAdapter()
        Dim rows As Global.System.Data.DataRow() = Me.SurveyListDetail.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        surveyListDetailAdapter.Update(rows)
        rows = Me.SurveyList.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        surveyListAdapter.Update(rows)
        rows = Me.SurveyListDetail.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        surveyListDetailAdapter.Update(rows)
        rows = Me.SurveyProduct.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        surveyProductAdapter.Update(rows)
        rows = Me.SurveyVendor.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        surveyVendorAdapter.Update(rows)
        rows = Me.SurveyResultsDetail.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        surveyResultsDetailAdapter.Update(rows)
        rows = Me.SurveyResult.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        surveyResultAdapter.Update(rows)
        rows = Me.PriceSurvey.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        priceSurveyAdapter.Update(rows)
        rows = Me.SurveyList.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        surveyListAdapter.Update(rows)
        rows = Me.PriceSurvey.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        priceSurveyAdapter.Update(rows)
        rows = Me.SurveyResult.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        surveyResultAdapter.Update(rows)
        rows = Me.ContainerPeerGroup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        containerPeerGroupAdapter.Update(rows)
        rows = Me.SurveyResultsDetail.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        surveyResultsDetailAdapter.Update(rows)
        rows = Me.SurveyVendor.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        surveyVendorAdapter.Update(rows)
        rows = Me.SurveyProduct.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        surveyProductAdapter.Update(rows)
        rows = Me.ContainerPeerGroup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        containerPeerGroupAdapter.Update(rows)
    End Sub
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SurveyListDataTable
        Inherits Global.System.Data.TypedTableBase(Of SurveyListRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnHasMultiplesIn As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SurveyList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasMultiplesInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasMultiplesIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InsertStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InsertDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifyStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModifyDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SurveyListRow
            Get
                Return CType(Me.Rows(index),SurveyListRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SurveyListRowChanging As SurveyListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SurveyListRowChanged As SurveyListRowChangeEventHandler
        
    End Class
    
End Class
