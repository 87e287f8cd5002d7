' Holds one vendor's records in a typed DataSet of ten tables, loads them through one table
' adapter per table, and writes changes back in a fixed order. GetRSRVendorDataset fills the
' vendor row and its related tables for a vendor Id and date range. SaveRSRVendorDataset sends
' deleted rows first, then new and changed rows, walking the tables in opposite orders. The
' constructors, Clone and the XML read path all rebuild the table collection and then call
' InitVars, which rebinds the private table and relation fields by name. Those fields are what the
' typed properties return, so they must be rebound after any change to Tables.
Imports TALMEBEX.Services.VendorManagement.Datasets.VendorRSRDatasetTableAdapters

<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(true), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("VendorRSRDataset"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class VendorRSRDataset
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed table fields. InitVars reassigns each one from MyBase.Tables by name, so a field holds
    ''' Nothing when no table of that name is present, and the matching read-only property then
    ''' returns Nothing too.
    ''' </summary>
    Private tableVendorAdjustment As VendorAdjustmentDataTable
    
    Private tableClaimErrorFile As ClaimErrorFileDataTable
    
    Private tableARFD5Adjustment As ARFD5AdjustmentDataTable
    
    Private tableVendorNoticeofChange As VendorNoticeofChangeDataTable
    
    Private tableARF As ARFDataTable
    
    Private tableARFD5 As ARFD5DataTable
    
    Private tableARFD4 As ARFD4DataTable
    
    Private tableARFE2 As ARFE2DataTable
    
    Private tableRSRVendor As RSRVendorDataTable
    
    Private tableScannedDocument As ScannedDocumentDataTable
    
    ''' <summary>
    ''' Relation fields, looked up by name in InitVars. The DataRelationCollection indexer gives
    ''' Nothing for a name that is not in Relations, so a field stays Nothing rather than throwing
    ''' when the schema lacks that relation.
    ''' </summary>
    Private relationFK_ARFD5_VendorAdjustment As Global.System.Data.DataRelation
    
    Private relationFK_VendorAdjustment_Vendor As Global.System.Data.DataRelation
    
    Private relationFK_ARFD5_ARF As Global.System.Data.DataRelation
    
    Private relationFK_ARFE2_ARFD4 As Global.System.Data.DataRelation
    
    Private relationFK_ARFD4_ARF As Global.System.Data.DataRelation
    
    Private relationFK_ARF_Vendor As Global.System.Data.DataRelation
    
    Private relationFK_ClaimErrorFile_Vendor As Global.System.Data.DataRelation
    
    Private relationFK_VendorNoticeofChange_Vendor As Global.System.Data.DataRelation
    
    Private relationFK_ScannedDocument_Vendor As Global.System.Data.DataRelation
    
    Private relationFK_ARF_VendorAdjustment As Global.System.Data.DataRelation
    
    Private relationFK_ARFD5_VendorAdjustment1 As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Defaults to IncludeSchema, so unless a caller changes it the schema is written along with
    ''' the data. Clone copies this value onto the copy, because the copy otherwise starts again
    ''' from this default.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Fills this instance in place and returns Me, so the caller receives the same object, not a
    ''' copy. The vendor row is filled first. RSRVendor, ClaimErrorFile, VendorNoticeofChange and
    ''' ScannedDocument are filtered by Id alone, so all their rows for the vendor load whatever the
    ''' dates. The ARF tables, VendorAdjustment and ARFD5Adjustment also take StartDate and EndDate.
    ''' Each adapter is created for this call and used once.
    ''' </summary>
    Public Function GetRSRVendorDataset(ByVal Id As Guid, ByVal StartDate As Date, ByVal EndDate As Date) As DataSet
        Dim rsrVendTa As New RSRVendorTableAdapter
        Dim arfTa As New ARFTableAdapter
        Dim arfD4Ta As New ARFD4TableAdapter
        Dim arfD5Ta As New ARFD5TableAdapter
        Dim arfE2Ta As New ARFE2TableAdapter
        Dim ceTa As New ClaimErrorFileTableAdapter
        Dim noticeChangeTa As New VendorNoticeofChangeTableAdapter
        Dim vendAdjTa As New VendorAdjustmentTableAdapter

        rsrVendTa.GetVendor(Me.RSRVendor, Id)
        arfTa.GetARFs(Me.ARF, Id, StartDate, EndDate)
        arfD4Ta.GetARFD4s(Me.ARFD4, Id, StartDate, EndDate)
        arfD5Ta.GetARFD5s(Me.ARFD5, Id, StartDate, EndDate)
        arfE2Ta.GetARFE2s(Me.ARFE2, Id, StartDate, EndDate)
        ceTa.GetClaimErrorFiles(Me.ClaimErrorFile, Id)
        noticeChangeTa.GetNoticeOfChanges(Me.VendorNoticeofChange, Id)
        vendAdjTa.GetVendAdj(Me.VendorAdjustment, Id, StartDate, EndDate)
        Dim ta As New ARFD5AdjustmentTableAdapter
        ta.GetARFD5Adjustment(Me.ARFD5Adjustment, Id, StartDate, EndDate)
        Dim docTa As New ScannedDocumentTableAdapter
        docTa.GetScannedDocuments(Me.ScannedDocument, Id)

        Return Me
    End Function

    ''' <summary>
    ''' Writes pending changes in two passes over nine tables. Deletes go first, from
    ''' ScannedDocument through RSRVendor, and inserts and updates then go in exactly the reverse
    ''' order, RSRVendor through ScannedDocument. A table written early in the insert pass is
    ''' therefore deleted late. Rows in later tables are thus removed before, and added after, the
    ''' rows in earlier tables they may refer to. Keep the two lists mirrored when adding a table.
    ''' </summary>
    Public Overridable Sub SaveRSRVendorDataset()
        Dim rsrVendTa As New RSRVendorTableAdapter
        Dim vendAdjTa As New VendorAdjustmentTableAdapter
        Dim ceTa As New ClaimErrorFileTableAdapter
        Dim noticeChangeTa As New VendorNoticeofChangeTableAdapter
        Dim arfTa As New ARFTableAdapter
        Dim arfD5Ta As New ARFD5TableAdapter
        Dim arfD4Ta As New ARFD4TableAdapter
        Dim arfE2Ta As New ARFE2TableAdapter
        Dim docTa As New ScannedDocumentTableAdapter

        Dim rowAry() As DataRow
        ' Select with no filter and no sort returns just the rows in the given state; for Deleted
        ' that means rows marked by Delete and not yet accepted. Passing this array to Update
        ' sends only those rows, and an empty array sends nothing.
        rowAry = Me.ScannedDocument.Select(Nothing, Nothing, DataViewRowState.Deleted)
        docTa.Update(rowAry)

        rowAry = Me.ARFE2.Select(Nothing, Nothing, DataViewRowState.Deleted)
        arfE2Ta.Update(rowAry)

        rowAry = Me.ARFD4.Select(Nothing, Nothing, DataViewRowState.Deleted)
        arfD4Ta.Update(rowAry)

        rowAry = Me.ARFD5.Select(Nothing, Nothing, DataViewRowState.Deleted)
        arfD5Ta.Update(rowAry)

        rowAry = Me.ARF.Select(Nothing, Nothing, DataViewRowState.Deleted)
        arfTa.Update(rowAry)

        rowAry = Me.VendorNoticeofChange.Select(Nothing, Nothing, DataViewRowState.Deleted)
        noticeChangeTa.Update(rowAry)

        rowAry = Me.ClaimErrorFile.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ceTa.Update(rowAry)

        rowAry = Me.VendorAdjustment.Select(Nothing, Nothing, DataViewRowState.Deleted)
        vendAdjTa.Update(rowAry)

        rowAry = Me.RSRVendor.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' RSRVendor is deleted last, after every other table has sent its deletions, and it is the
        ' first table written in the next pass.
        rsrVendTa.Update(rowAry)

        '--- now update new and updated records
        rowAry = Me.RSRVendor.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' Added Or ModifiedCurrent never includes a Deleted row, so nothing from the first pass is
        ' sent again, and Unchanged rows are skipped entirely.
        rsrVendTa.Update(rowAry)

        rowAry = Me.VendorAdjustment.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        vendAdjTa.Update(rowAry)

        rowAry = Me.ClaimErrorFile.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ceTa.Update(rowAry)

        rowAry = Me.VendorNoticeofChange.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        noticeChangeTa.Update(rowAry)

        rowAry = Me.ARF.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        arfTa.Update(rowAry)

        rowAry = Me.ARFD5.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        arfD5Ta.Update(rowAry)

        rowAry = Me.ARFD4.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        arfD4Ta.Update(rowAry)

        rowAry = Me.ARFE2.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        arfE2Ta.Update(rowAry)

        rowAry = Me.ScannedDocument.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' ScannedDocument closes the insert pass just as it opened the delete pass, matching its
        ' place at the far end of both lists.
        docTa.Update(rowAry)
    End Sub
    
    ''' <summary>
    ''' BeginInit and EndInit bracket the schema build in InitClass. The SchemaChanged handler is
    ''' attached only after InitClass, so the tables and relations that InitClass adds raise no call
    ''' to it. Later additions or removals on Tables or Relations do raise calls.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the DataSet from serialized data. Passing False to the base constructor stops it
    ''' from constructing the schema itself, leaving that to the branches below. Row data is applied
    ''' by GetSerializationData only once the schema is in place.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' For binary data the base has already restored the tables. InitVars(False) therefore only
        ' rebinds the fields without asking each table to refresh, and the method returns before
        ' any XML schema work.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the stored schema goes into a scratch DataSet first. Each table whose
        ' name matches a known table is wrapped in its typed class before being added, so the
        ' typed properties find typed tables. Merge with MissingSchemaAction.Add then copies
        ' anything still absent here, such as relations or unknown tables, from the scratch set.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("VendorAdjustment")) Is Nothing) Then
                MyBase.Tables.Add(New VendorAdjustmentDataTable(ds.Tables("VendorAdjustment")))
            End If
            If (Not (ds.Tables("ClaimErrorFile")) Is Nothing) Then
                MyBase.Tables.Add(New ClaimErrorFileDataTable(ds.Tables("ClaimErrorFile")))
            End If
            If (Not (ds.Tables("ARFD5Adjustment")) Is Nothing) Then
                MyBase.Tables.Add(New ARFD5AdjustmentDataTable(ds.Tables("ARFD5Adjustment")))
            End If
            If (Not (ds.Tables("VendorNoticeofChange")) Is Nothing) Then
                MyBase.Tables.Add(New VendorNoticeofChangeDataTable(ds.Tables("VendorNoticeofChange")))
            End If
            If (Not (ds.Tables("ARF")) Is Nothing) Then
                MyBase.Tables.Add(New ARFDataTable(ds.Tables("ARF")))
            End If
            If (Not (ds.Tables("ARFD5")) Is Nothing) Then
                MyBase.Tables.Add(New ARFD5DataTable(ds.Tables("ARFD5")))
            End If
            If (Not (ds.Tables("ARFD4")) Is Nothing) Then
                MyBase.Tables.Add(New ARFD4DataTable(ds.Tables("ARFD4")))
            End If
            If (Not (ds.Tables("ARFE2")) Is Nothing) Then
                MyBase.Tables.Add(New ARFE2DataTable(ds.Tables("ARFE2")))
            End If
            If (Not (ds.Tables("RSRVendor")) Is Nothing) Then
                MyBase.Tables.Add(New RSRVendorDataTable(ds.Tables("RSRVendor")))
            End If
            If (Not (ds.Tables("ScannedDocument")) Is Nothing) Then
                MyBase.Tables.Add(New ScannedDocumentDataTable(ds.Tables("ScannedDocument")))
            End If
            ' These set-level settings are copied before Merge, so they already hold while the
            ' merge runs.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs after Merge so the fields can see relations the merge added. With the
            ' default True argument, each typed table also refreshes its own fields.
            Me.InitVars
        Else
            ' ReadXmlSchema applies the stored schema straight to this instance, with no scratch
            ' set or typed wrapping.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data comes last because GetSerializationData fills the tables that either branch
        ' above has just set up.
        Me.GetSerializationData(info, context)
        ' Handlers attach last, so none of the table and relation additions above reach
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the field set by InitVars rather than looking in Tables, so it reflects Tables as of
    ''' the last InitVars call. Every table property below works the same way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property VendorAdjustment() As VendorAdjustmentDataTable
        Get
            Return Me.tableVendorAdjustment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ClaimErrorFile() As ClaimErrorFileDataTable
        Get
            Return Me.tableClaimErrorFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ARFD5Adjustment() As ARFD5AdjustmentDataTable
        Get
            Return Me.tableARFD5Adjustment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property VendorNoticeofChange() As VendorNoticeofChangeDataTable
        Get
            Return Me.tableVendorNoticeofChange
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ARF() As ARFDataTable
        Get
            Return Me.tableARF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ARFD5() As ARFD5DataTable
        Get
            Return Me.tableARFD5
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ARFD4() As ARFD4DataTable
        Get
            Return Me.tableARFD4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ARFE2() As ARFE2DataTable
        Get
            Return Me.tableARFE2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property RSRVendor() As RSRVendorDataTable
        Get
            Return Me.tableRSRVendor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ScannedDocument() As ScannedDocumentDataTable
        Get
            Return Me.tableScannedDocument
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base property with a plain field so the value can be read and set freely. The
    ''' serialization constructor and ReadXmlSerializable take the mode from the incoming data
    ''' through DetermineSchemaSerializationMode, not from this property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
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
    
    ''' <summary>
    ''' Shadows the base property only to mark it Hidden for designer serialization. It returns the
    ''' same collection, and Relations below does the same for its collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Runs the same BeginInit, InitClass and EndInit sequence as the public constructor, but
    ''' attaches no SchemaChanged handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone copies the schema into a new instance of this class. InitVars then points that
    ''' copy's fields at its own tables and relations, and the serialization mode is copied across
    ''' explicitly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As VendorRSRDataset = CType(MyBase.Clone,VendorRSRDataset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False tells designer serialization to skip Tables, and ShouldSerializeRelations
    ''' below does the same for Relations.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this DataSet from XML. In the IncludeSchema branch, Reset first empties tables and
    ''' relations, so the read replaces current content. The XML, schema and rows together, then
    ''' goes into a scratch set and is wrapped and merged as in the serialization constructor, with
    ''' the rows carried along this time. Otherwise ReadXml loads directly into this instance. Both
    ''' branches end in InitVars so the typed fields point at the tables now present.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("VendorAdjustment")) Is Nothing) Then
                MyBase.Tables.Add(New VendorAdjustmentDataTable(ds.Tables("VendorAdjustment")))
            End If
            If (Not (ds.Tables("ClaimErrorFile")) Is Nothing) Then
                MyBase.Tables.Add(New ClaimErrorFileDataTable(ds.Tables("ClaimErrorFile")))
            End If
            If (Not (ds.Tables("ARFD5Adjustment")) Is Nothing) Then
                MyBase.Tables.Add(New ARFD5AdjustmentDataTable(ds.Tables("ARFD5Adjustment")))
            End If
            If (Not (ds.Tables("VendorNoticeofChange")) Is Nothing) Then
                MyBase.Tables.Add(New VendorNoticeofChangeDataTable(ds.Tables("VendorNoticeofChange")))
            End If
            If (Not (ds.Tables("ARF")) Is Nothing) Then
                MyBase.Tables.Add(New ARFDataTable(ds.Tables("ARF")))
            End If
            If (Not (ds.Tables("ARFD5")) Is Nothing) Then
                MyBase.Tables.Add(New ARFD5DataTable(ds.Tables("ARFD5")))
            End If
            If (Not (ds.Tables("ARFD4")) Is Nothing) Then
                MyBase.Tables.Add(New ARFD4DataTable(ds.Tables("ARFD4")))
            End If
            If (Not (ds.Tables("ARFE2")) Is Nothing) Then
                MyBase.Tables.Add(New ARFE2DataTable(ds.Tables("ARFE2")))
            End If
            If (Not (ds.Tables("RSRVendor")) Is Nothing) Then
                MyBase.Tables.Add(New RSRVendorDataTable(ds.Tables("RSRVendor")))
            End If
            If (Not (ds.Tables("ScannedDocument")) Is Nothing) Then
                MyBase.Tables.Add(New ScannedDocumentDataTable(ds.Tables("ScannedDocument")))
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
    
    ''' <summary>
    ''' Writes the schema into a memory stream and parses it back as an XmlSchema. Position is reset
    ''' to 0 so the reader starts at the first byte; left at the end, it would find no content.
    ''' Passing Nothing as the encoding lets the writer use its default.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand that rebinds every field and also has each typed table refresh its own fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Each field is set with CType on the table found by name. A missing table yields Nothing,
    ''' while a table of that name that is not the typed class throws InvalidCastException. Passing
    ''' False for initTable skips the per-table InitVars, as the binary path of the serialization
    ''' constructor does.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableVendorAdjustment = CType(MyBase.Tables("VendorAdjustment"),VendorAdjustmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVendorAdjustment) Is Nothing) Then
                Me.tableVendorAdjustment.InitVars
            End If
        End If
        Me.tableClaimErrorFile = CType(MyBase.Tables("ClaimErrorFile"),ClaimErrorFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClaimErrorFile) Is Nothing) Then
                Me.tableClaimErrorFile.InitVars
            End If
        End If
        Me.tableARFD5Adjustment = CType(MyBase.Tables("ARFD5Adjustment"),ARFD5AdjustmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARFD5Adjustment) Is Nothing) Then
                Me.tableARFD5Adjustment.InitVars
            End If
        End If
        Me.tableVendorNoticeofChange = CType(MyBase.Tables("VendorNoticeofChange"),VendorNoticeofChangeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVendorNoticeofChange) Is Nothing) Then
                Me.tableVendorNoticeofChange.InitVars
            End If
        End If
        Me.tableARF = CType(MyBase.Tables("ARF"),ARFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARF) Is Nothing) Then
                Me.tableARF.InitVars
            End If
        End If
        Me.tableARFD5 = CType(MyBase.Tables("ARFD5"),ARFD5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableARFD5) Is Nothing) Then
                Me.tableARFD5.InitVars
            End If
        End If
        Me.tableARFD4 = CType(MyBase.Tables("ARFD4"),ARFD4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableARFD4) Is Nothing) Then
                Me.tableARFD4.InitVars
            End If
        End If
        Me.tableARFE2 = CType(MyBase.Tables("ARFE2"),ARFE2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableARFE2) Is Nothing) Then
                Me.tableARFE2.InitVars
            End If
        End If
        Me.tableRSRVendor = CType(MyBase.Tables("RSRVendor"),RSRVendorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRSRVendor) Is Nothing) Then
                Me.tableRSRVendor.InitVars
            End If
        End If
        Me.tableScannedDocument = CType(MyBase.Tables("ScannedDocument"),ScannedDocumentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScannedDocument) Is Nothing) Then
                Me.tableScannedDocument.InitVars
            End If
        End If
        ' Relations are bound only after all tables and with no initTable check, so these eleven
        ' fields are refreshed on every call.
        Me.relationFK_ARFD5_VendorAdjustment = Me.Relations("FK_ARFD5_VendorAdjustment")
        Me.relationFK_VendorAdjustment_Vendor = Me.Relations("FK_VendorAdjustment_Vendor")
        Me.relationFK_ARFD5_ARF = Me.Relations("FK_ARFD5_ARF")
        Me.relationFK_ARFE2_ARFD4 = Me.Relations("FK_ARFE2_ARFD4")
        Me.relationFK_ARFD4_ARF = Me.Relations("FK_ARFD4_ARF")
        Me.relationFK_ARF_Vendor = Me.Relations("FK_ARF_Vendor")
        Me.relationFK_ClaimErrorFile_Vendor = Me.Relations("FK_ClaimErrorFile_Vendor")
        Me.relationFK_VendorNoticeofChange_Vendor = Me.Relations("FK_VendorNoticeofChange_Vendor")
        Me.relationFK_ScannedDocument_Vendor = Me.Relations("FK_ScannedDocument_Vendor")
        Me.relationFK_ARF_VendorAdjustment = Me.Relations("FK_ARF_VendorAdjustment")
        Me.relationFK_ARFD5_VendorAdjustment1 = Me.Relations("FK_ARFD5_VendorAdjustment1")
    End Sub
    
End Class
