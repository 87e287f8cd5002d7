'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("OwnerDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class OwnerDataset
    Inherits Global.System.Data.DataSet
    
    Private tableOwnerVendorList As OwnerVendorListDataTable
    
    Private tableOwnerChainList As OwnerChainListDataTable
    
    Private tableOwnerContact As OwnerContactDataTable
    
    Private tableOwnerAddress As OwnerAddressDataTable
    
    Private tableVendorAddress As VendorAddressDataTable
    
    Private tableVendorOwner As VendorOwnerDataTable
    
    Private relationFK_OwnerAddress_Owner As Global.System.Data.DataRelation
    
    Private relationFK_OwnerContact_VendorOwner As Global.System.Data.DataRelation
    
    Private relationOwnerVendorList_VendorAddress As Global.System.Data.DataRelation
    
    Private relationVendorOwner_OwnerVendorList As Global.System.Data.DataRelation
    
    Private relationVendorOwner_OwnerChainList As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("OwnerVendorList")) Is Nothing) Then
                MyBase.Tables.Add(New OwnerVendorListDataTable(ds.Tables("OwnerVendorList")))
            End If
            If (Not (ds.Tables("OwnerChainList")) Is Nothing) Then
                MyBase.Tables.Add(New OwnerChainListDataTable(ds.Tables("OwnerChainList")))
            End If
            If (Not (ds.Tables("OwnerContact")) Is Nothing) Then
                MyBase.Tables.Add(New OwnerContactDataTable(ds.Tables("OwnerContact")))
            End If
            If (Not (ds.Tables("OwnerAddress")) Is Nothing) Then
                MyBase.Tables.Add(New OwnerAddressDataTable(ds.Tables("OwnerAddress")))
            End If
            If (Not (ds.Tables("VendorAddress")) Is Nothing) Then
                MyBase.Tables.Add(New VendorAddressDataTable(ds.Tables("VendorAddress")))
            End If
            If (Not (ds.Tables("VendorOwner")) Is Nothing) Then
                MyBase.Tables.Add(New VendorOwnerDataTable(ds.Tables("VendorOwner")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OwnerVendorList() As OwnerVendorListDataTable
        Get
            Return Me.tableOwnerVendorList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OwnerChainList() As OwnerChainListDataTable
        Get
            Return Me.tableOwnerChainList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OwnerContact() As OwnerContactDataTable
        Get
            Return Me.tableOwnerContact
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OwnerAddress() As OwnerAddressDataTable
        Get
            Return Me.tableOwnerAddress
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorAddress() As VendorAddressDataTable
        Get
            Return Me.tableVendorAddress
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VendorOwner() As VendorOwnerDataTable
        Get
            Return Me.tableVendorOwner
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As OwnerDataset = CType(MyBase.Clone,OwnerDataset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("OwnerVendorList")) Is Nothing) Then
                MyBase.Tables.Add(New OwnerVendorListDataTable(ds.Tables("OwnerVendorList")))
            End If
            If (Not (ds.Tables("OwnerChainList")) Is Nothing) Then
                MyBase.Tables.Add(New OwnerChainListDataTable(ds.Tables("OwnerChainList")))
            End If
            If (Not (ds.Tables("OwnerContact")) Is Nothing) Then
                MyBase.Tables.Add(New OwnerContactDataTable(ds.Tables("OwnerContact")))
            End If
            If (Not (ds.Tables("OwnerAddress")) Is Nothing) Then
                MyBase.Tables.Add(New OwnerAddressDataTable(ds.Tables("OwnerAddress")))
            End If
            If (Not (ds.Tables("VendorAddress")) Is Nothing) Then
                MyBase.Tables.Add(New VendorAddressDataTable(ds.Tables("VendorAddress")))
            End If
            If (Not (ds.Tables("VendorOwner")) Is Nothing) Then
                MyBase.Tables.Add(New VendorOwnerDataTable(ds.Tables("VendorOwner")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableOwnerVendorList = CType(MyBase.Tables("OwnerVendorList"),OwnerVendorListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOwnerVendorList) Is Nothing) Then
                Me.tableOwnerVendorList.InitVars
            End If
        End If
        Me.tableOwnerChainList = CType(MyBase.Tables("OwnerChainList"),OwnerChainListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOwnerChainList) Is Nothing) Then
                Me.tableOwnerChainList.InitVars
            End If
        End If
        Me.tableOwnerContact = CType(MyBase.Tables("OwnerContact"),OwnerContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOwnerContact) Is Nothing) Then
                Me.tableOwnerContact.InitVars
            End If
        End If
        Me.tableOwnerAddress = CType(MyBase.Tables("OwnerAddress"),OwnerAddressDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOwnerAddress) Is Nothing) Then
                Me.tableOwnerAddress.InitVars
            End If
        End If
        Me.tableVendorAddress = CType(MyBase.Tables("VendorAddress"),VendorAddressDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVendorAddress) Is Nothing) Then
                Me.tableVendorAddress.InitVars
            End If
        End If
        Me.tableVendorOwner = CType(MyBase.Tables("VendorOwner"),VendorOwnerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVendorOwner) Is Nothing) Then
                Me.tableVendorOwner.InitVars
            End If
        End If
        Me.relationFK_OwnerAddress_Owner = Me.Relations("FK_OwnerAddress_Owner")
        Me.relationFK_OwnerContact_VendorOwner = Me.Relations("FK_OwnerContact_VendorOwner")
        Me.relationOwnerVendorList_VendorAddress = Me.Relations("OwnerVendorList_VendorAddress")
        Me.relationVendorOwner_OwnerVendorList = Me.Relations("VendorOwner_OwnerVendorList")
        Me.relationVendorOwner_OwnerChainList = Me.Relations("VendorOwner_OwnerChainList")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "OwnerDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/OwnerDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableOwnerVendorList = New OwnerVendorListDataTable()
        MyBase.Tables.Add(Me.tableOwnerVendorList)
        Me.tableOwnerChainList = New OwnerChainListDataTable()
        MyBase.Tables.Add(Me.tableOwnerChainList)
        Me.tableOwnerContact = New OwnerContactDataTable()
        MyBase.Tables.Add(Me.tableOwnerContact)
        Me.tableOwnerAddress = New OwnerAddressDataTable()
        MyBase.Tables.Add(Me.tableOwnerAddress)
        Me.tableVendorAddress = New VendorAddressDataTable()
        MyBase.Tables.Add(Me.tableVendorAddress)
        Me.tableVendorOwner = New VendorOwnerDataTable()
        MyBase.Tables.Add(Me.tableVendorOwner)
        Me.relationFK_OwnerAddress_Owner = New Global.System.Data.DataRelation("FK_OwnerAddress_Owner", New Global.System.Data.DataColumn() {Me.tableVendorOwner.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOwnerAddress.VOwn_IDColumn}, false)
        Me.relationFK_OwnerAddress_Owner.Nested = true
        Me.Relations.Add(Me.relationFK_OwnerAddress_Owner)
        Me.relationFK_OwnerContact_VendorOwner = New Global.System.Data.DataRelation("FK_OwnerContact_VendorOwner", New Global.System.Data.DataColumn() {Me.tableVendorOwner.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOwnerContact.VOwn_idColumn}, false)
        Me.relationFK_OwnerContact_VendorOwner.Nested = true
        Me.Relations.Add(Me.relationFK_OwnerContact_VendorOwner)
        Me.relationOwnerVendorList_VendorAddress = New Global.System.Data.DataRelation("OwnerVendorList_VendorAddress", New Global.System.Data.DataColumn() {Me.tableOwnerVendorList.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVendorAddress.Vend_IDColumn}, false)
        Me.relationOwnerVendorList_VendorAddress.Nested = true
        Me.Relations.Add(Me.relationOwnerVendorList_VendorAddress)
        Me.relationVendorOwner_OwnerVendorList = New Global.System.Data.DataRelation("VendorOwner_OwnerVendorList", New Global.System.Data.DataColumn() {Me.tableVendorOwner.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOwnerVendorList.VOwn_IDColumn}, false)
        Me.relationVendorOwner_OwnerVendorList.Nested = true
        Me.Relations.Add(Me.relationVendorOwner_OwnerVendorList)
        Me.relationVendorOwner_OwnerChainList = New Global.System.Data.DataRelation("VendorOwner_OwnerChainList", New Global.System.Data.DataColumn() {Me.tableVendorOwner.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOwnerChainList.IDColumn}, false)
        Me.relationVendorOwner_OwnerChainList.Nested = true
        Me.Relations.Add(Me.relationVendorOwner_OwnerChainList)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOwnerVendorList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOwnerChainList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOwnerContact() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOwnerAddress() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVendorAddress() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVendorOwner() As Boolean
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
        Dim ds As OwnerDataset = New OwnerDataset()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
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
        Return type
    End Function
    
    Public Function GetOwnerDataset(ByVal shortDc As String) As OwnerDataset
        Call New OwnerDatasetTableAdapters.VendorOwnerTableAdapter().GetOwners(Me.VendorOwner)
        Call New OwnerDatasetTableAdapters.OwnerAddressTableAdapter().GetOwnerAddressByShortDc(Me.OwnerAddress, shortDc)
        Call New OwnerDatasetTableAdapters.OwnerContactTableAdapter().GetContactByOwner(Me.OwnerContact)
        Call New OwnerDatasetTableAdapters.OwnerChainListTableAdapter().GetChainListbyOwner(Me.OwnerChainList)
        Call New OwnerDatasetTableAdapters.OwnerVendorListTableAdapter().GetVendorByOwnerNotAssociaedWithChain(Me.OwnerVendorList)
        Call New OwnerDatasetTableAdapters.VendorAddressTableAdapter().GetAllVendorAddress(Me.VendorAddress)
        Return Me
    End Function
    
    Public Overridable Sub SaveOwnerDataset()
        Dim contactAdapter As OwnerDatasetTableAdapters.OwnerContactTableAdapter = New OwnerDatasetTableAdapters.OwnerContactTableAdapter()
        Dim ownerAdapter As OwnerDatasetTableAdapters.VendorOwnerTableAdapter = New OwnerDatasetTableAdapters.VendorOwnerTableAdapter()
        Dim ownerAddressAdapter As OwnerDatasetTableAdapters.OwnerAddressTableAdapter = New OwnerDatasetTableAdapters.OwnerAddressTableAdapter()
        Dim vendorAddressAdapter As OwnerDatasetTableAdapters.VendorAddressTableAdapter = New OwnerDatasetTableAdapters.VendorAddressTableAdapter()
        Dim rows As Global.System.Data.DataRow() = Me.OwnerContact.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        contactAdapter.Update(rows)
        rows = Me.VendorAddress.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        vendorAddressAdapter.Update(rows)
        rows = Me.OwnerAddress.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        ownerAddressAdapter.Update(rows)
        rows = Me.VendorOwner.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        ownerAdapter.Update(rows)
        rows = Me.VendorOwner.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        ownerAdapter.Update(rows)
        rows = Me.VendorAddress.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        vendorAddressAdapter.Update(rows)
        rows = Me.OwnerContact.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        contactAdapter.Update(rows)
        rows = Me.OwnerAddress.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        ownerAddressAdapter.Update(rows)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OwnerVendorListDataTable
        Inherits Global.System.Data.TypedTableBase(Of OwnerVendorListRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnVOwn_ID As Global.System.Data.DataColumn
        
        Private columnFFVendorID As Global.System.Data.DataColumn
        
        Private columnStoreName As Global.System.Data.DataColumn
        
        Private columnStreetAddrLine1 As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnLA_ID As Global.System.Data.DataColumn
        
        Private columnVendorStatusCd As Global.System.Data.DataColumn
        
        Private columnChain_ID As Global.System.Data.DataColumn
        
        Private columnACHDataCd As Global.System.Data.DataColumn
        
        Private columnFFLocalAgencyID As Global.System.Data.DataColumn
        
        Private columnStatusCodeDc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OwnerVendorList"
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
        Public ReadOnly Property VOwn_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOwn_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FFVendorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFFVendorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StoreNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StreetAddrLine1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreetAddrLine1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LA_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLA_ID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OwnerVendorListRowChanging As OwnerVendorListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OwnerVendorListRowChanged As OwnerVendorListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OwnerVendorListRowDeleting As OwnerVendorListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OwnerVendorListRowDeleted As OwnerVendorListRowChangeEventHandler
        
    End Class
    
End Class
