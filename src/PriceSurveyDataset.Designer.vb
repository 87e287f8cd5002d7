'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PriceSurveyDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class PriceSurveyDataset
    Inherits Global.System.Data.DataSet
    
    Private tableSurveyList As SurveyListDataTable
    
    Private tableSurveyListDetail As SurveyListDetailDataTable
    
    Private tableDetailProducts As DetailProductsDataTable
    
    Private tablePeerGroupVendor As PeerGroupVendorDataTable
    
    Private tableContainerPeerGroupReadOnly As ContainerPeerGroupReadOnlyDataTable
    
    Private tablePriceSurvey As PriceSurveyDataTable
    
    Private tableSurveyResult As SurveyResultDataTable
    
    Private tableSurveyResultsDetail As SurveyResultsDetailDataTable
    
    Private tableSurveyVendor As SurveyVendorDataTable
    
    Private tableContainerPeerGroup As ContainerPeerGroupDataTable
    
    Private tableDetailProductPGReadOnly As DetailProductPGReadOnlyDataTable
    
    Private tableSurveyProduct As SurveyProductDataTable
    
    Private relationFK_SurveyList_SurveyListDetail As Global.System.Data.DataRelation
    
    Private relationFK_SurveyResult_SurveyResultsDetail As Global.System.Data.DataRelation
    
    Private relationFK_PriceSurvey_SurveyResult As Global.System.Data.DataRelation
    
    Private relationFK_PriceSurvey_SurveyVendor As Global.System.Data.DataRelation
    
    Private relationFK_PeerGroup_DetailProductPeerGroup As Global.System.Data.DataRelation
    
    Private relationFK_SurveyList_PriceSurvey As Global.System.Data.DataRelation
    
    Private relationFK_DetailProduct_SurveyListDetail As Global.System.Data.DataRelation
    
    Private relationFK_DetailProduct_DetailProductPeerGroup As Global.System.Data.DataRelation
    
    Private relationFK_SurveyVendors_SurveyProduct As Global.System.Data.DataRelation
    
    Private relationFK_ContainerPeerGroup_SurveyResultsDetail As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            If (Not (ds.Tables("SurveyList")) Is Nothing) Then
                MyBase.Tables.Add(New SurveyListDataTable(ds.Tables("SurveyList")))
            End If
            If (Not (ds.Tables("SurveyListDetail")) Is Nothing) Then
                MyBase.Tables.Add(New SurveyListDetailDataTable(ds.Tables("SurveyListDetail")))
            End If
            If (Not (ds.Tables("DetailProducts")) Is Nothing) Then
                MyBase.Tables.Add(New DetailProductsDataTable(ds.Tables("DetailProducts")))
            End If
            If (Not (ds.Tables("PeerGroupVendor")) Is Nothing) Then
                MyBase.Tables.Add(New PeerGroupVendorDataTable(ds.Tables("PeerGroupVendor")))
            End If
            If (Not (ds.Tables("ContainerPeerGroupReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New ContainerPeerGroupReadOnlyDataTable(ds.Tables("ContainerPeerGroupReadOnly")))
            End If
            If (Not (ds.Tables("PriceSurvey")) Is Nothing) Then
                MyBase.Tables.Add(New PriceSurveyDataTable(ds.Tables("PriceSurvey")))
            End If
            If (Not (ds.Tables("SurveyResult")) Is Nothing) Then
                MyBase.Tables.Add(New SurveyResultDataTable(ds.Tables("SurveyResult")))
            End If
            If (Not (ds.Tables("SurveyResultsDetail")) Is Nothing) Then
                MyBase.Tables.Add(New SurveyResultsDetailDataTable(ds.Tables("SurveyResultsDetail")))
            End If
            If (Not (ds.Tables("SurveyVendor")) Is Nothing) Then
                MyBase.Tables.Add(New SurveyVendorDataTable(ds.Tables("SurveyVendor")))
            End If
            If (Not (ds.Tables("ContainerPeerGroup")) Is Nothing) Then
                MyBase.Tables.Add(New ContainerPeerGroupDataTable(ds.Tables("ContainerPeerGroup")))
            End If
            If (Not (ds.Tables("DetailProductPGReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New DetailProductPGReadOnlyDataTable(ds.Tables("DetailProductPGReadOnly")))
            End If
            If (Not (ds.Tables("SurveyProduct")) Is Nothing) Then
                MyBase.Tables.Add(New SurveyProductDataTable(ds.Tables("SurveyProduct")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SurveyList() As SurveyListDataTable
        Get
            Return Me.tableSurveyList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SurveyListDetail() As SurveyListDetailDataTable
        Get
            Return Me.tableSurveyListDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DetailProducts() As DetailProductsDataTable
        Get
            Return Me.tableDetailProducts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PeerGroupVendor() As PeerGroupVendorDataTable
        Get
            Return Me.tablePeerGroupVendor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ContainerPeerGroupReadOnly() As ContainerPeerGroupReadOnlyDataTable
        Get
            Return Me.tableContainerPeerGroupReadOnly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PriceSurvey() As PriceSurveyDataTable
        Get
            Return Me.tablePriceSurvey
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SurveyResult() As SurveyResultDataTable
        Get
            Return Me.tableSurveyResult
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SurveyResultsDetail() As SurveyResultsDetailDataTable
        Get
            Return Me.tableSurveyResultsDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SurveyVendor() As SurveyVendorDataTable
        Get
            Return Me.tableSurveyVendor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ContainerPeerGroup() As ContainerPeerGroupDataTable
        Get
            Return Me.tableContainerPeerGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DetailProductPGReadOnly() As DetailProductPGReadOnlyDataTable
        Get
            Return Me.tableDetailProductPGReadOnly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SurveyProduct() As SurveyProductDataTable
        Get
            Return Me.tableSurveyProduct
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(true), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PriceSurveyDataset = CType(MyBase.Clone,PriceSurveyDataset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("SurveyList")) Is Nothing) Then
                MyBase.Tables.Add(New SurveyListDataTable(ds.Tables("SurveyList")))
            End If
            If (Not (ds.Tables("SurveyListDetail")) Is Nothing) Then
                MyBase.Tables.Add(New SurveyListDetailDataTable(ds.Tables("SurveyListDetail")))
            End If
            If (Not (ds.Tables("DetailProducts")) Is Nothing) Then
                MyBase.Tables.Add(New DetailProductsDataTable(ds.Tables("DetailProducts")))
            End If
            If (Not (ds.Tables("PeerGroupVendor")) Is Nothing) Then
                MyBase.Tables.Add(New PeerGroupVendorDataTable(ds.Tables("PeerGroupVendor")))
            End If
            If (Not (ds.Tables("ContainerPeerGroupReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New ContainerPeerGroupReadOnlyDataTable(ds.Tables("ContainerPeerGroupReadOnly")))
            End If
            If (Not (ds.Tables("PriceSurvey")) Is Nothing) Then
                MyBase.Tables.Add(New PriceSurveyDataTable(ds.Tables("PriceSurvey")))
            End If
            If (Not (ds.Tables("SurveyResult")) Is Nothing) Then
                MyBase.Tables.Add(New SurveyResultDataTable(ds.Tables("SurveyResult")))
            End If
            If (Not (ds.Tables("SurveyResultsDetail")) Is Nothing) Then
                MyBase.Tables.Add(New SurveyResultsDetailDataTable(ds.Tables("SurveyResultsDetail")))
            End If
            If (Not (ds.Tables("SurveyVendor")) Is Nothing) Then
                MyBase.Tables.Add(New SurveyVendorDataTable(ds.Tables("SurveyVendor")))
            End If
            If (Not (ds.Tables("ContainerPeerGroup")) Is Nothing) Then
                MyBase.Tables.Add(New ContainerPeerGroupDataTable(ds.Tables("ContainerPeerGroup")))
            End If
            If (Not (ds.Tables("DetailProductPGReadOnly")) Is Nothing) Then
                MyBase.Tables.Add(New DetailProductPGReadOnlyDataTable(ds.Tables("DetailProductPGReadOnly")))
            End If
            If (Not (ds.Tables("SurveyProduct")) Is Nothing) Then
                MyBase.Tables.Add(New SurveyProductDataTable(ds.Tables("SurveyProduct")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSurveyList = CType(MyBase.Tables("SurveyList"),SurveyListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSurveyList) Is Nothing) Then
                Me.tableSurveyList.InitVars
            End If
        End If
        Me.tableSurveyListDetail = CType(MyBase.Tables("SurveyListDetail"),SurveyListDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSurveyListDetail) Is Nothing) Then
                Me.tableSurveyListDetail.InitVars
            End If
        End If
        Me.tableDetailProducts = CType(MyBase.Tables("DetailProducts"),DetailProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetailProducts) Is Nothing) Then
                Me.tableDetailProducts.InitVars
            End If
        End If
        Me.tablePeerGroupVendor = CType(MyBase.Tables("PeerGroupVendor"),PeerGroupVendorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePeerGroupVendor) Is Nothing) Then
                Me.tablePeerGroupVendor.InitVars
            End If
        End If
        Me.tableContainerPeerGroupReadOnly = CType(MyBase.Tables("ContainerPeerGroupReadOnly"),ContainerPeerGroupReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContainerPeerGroupReadOnly) Is Nothing) Then
                Me.tableContainerPeerGroupReadOnly.InitVars
            End If
        End If
        Me.tablePriceSurvey = CType(MyBase.Tables("PriceSurvey"),PriceSurveyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePriceSurvey) Is Nothing) Then
                Me.tablePriceSurvey.InitVars
            End If
        End If
        Me.tableSurveyResult = CType(MyBase.Tables("SurveyResult"),SurveyResultDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSurveyResult) Is Nothing) Then
                Me.tableSurveyResult.InitVars
            End If
        End If
        Me.tableSurveyResultsDetail = CType(MyBase.Tables("SurveyResultsDetail"),SurveyResultsDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSurveyResultsDetail) Is Nothing) Then
                Me.tableSurveyResultsDetail.InitVars
            End If
        End If
        Me.tableSurveyVendor = CType(MyBase.Tables("SurveyVendor"),SurveyVendorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSurveyVendor) Is Nothing) Then
                Me.tableSurveyVendor.InitVars
            End If
        End If
        Me.tableContainerPeerGroup = CType(MyBase.Tables("ContainerPeerGroup"),ContainerPeerGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContainerPeerGroup) Is Nothing) Then
                Me.tableContainerPeerGroup.InitVars
            End If
        End If
        Me.tableDetailProductPGReadOnly = CType(MyBase.Tables("DetailProductPGReadOnly"),DetailProductPGReadOnlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetailProductPGReadOnly) Is Nothing) Then
                Me.tableDetailProductPGReadOnly.InitVars
            End If
        End If
        Me.tableSurveyProduct = CType(MyBase.Tables("SurveyProduct"),SurveyProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSurveyProduct) Is Nothing) Then
                Me.tableSurveyProduct.InitVars
            End If
        End If
        Me.relationFK_SurveyList_SurveyListDetail = Me.Relations("FK_SurveyList_SurveyListDetail")
        Me.relationFK_SurveyResult_SurveyResultsDetail = Me.Relations("FK_SurveyResult_SurveyResultsDetail")
        Me.relationFK_PriceSurvey_SurveyResult = Me.Relations("FK_PriceSurvey_SurveyResult")
        Me.relationFK_PriceSurvey_SurveyVendor = Me.Relations("FK_PriceSurvey_SurveyVendor")
        Me.relationFK_PeerGroup_DetailProductPeerGroup = Me.Relations("FK_PeerGroup_DetailProductPeerGroup")
        Me.relationFK_SurveyList_PriceSurvey = Me.Relations("FK_SurveyList_PriceSurvey")
        Me.relationFK_DetailProduct_SurveyListDetail = Me.Relations("FK_DetailProduct_SurveyListDetail")
        Me.relationFK_DetailProduct_DetailProductPeerGroup = Me.Relations("FK_DetailProduct_DetailProductPeerGroup")
        Me.relationFK_SurveyVendors_SurveyProduct = Me.Relations("FK_SurveyVendors_SurveyProduct")
        Me.relationFK_ContainerPeerGroup_SurveyResultsDetail = Me.Relations("FK_ContainerPeerGroup_SurveyResultsDetail")
    End Sub
    
End Class
