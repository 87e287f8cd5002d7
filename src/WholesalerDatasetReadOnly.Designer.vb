Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(true), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("WholesalerDatasetReadOnly"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class WholesalerDatasetReadOnly
	Inherits Global.System.Data.DataSet

    Private tableWholesalerReadOnly As WholesalerReadOnlyDataTable

    Private tableWholesalerAddressReadOnly As WholesalerAddressReadOnlyDataTable

    Private relationFK_WholesalerAddress_Wholesaler As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
		MyBase.New()
		Me.BeginInit()
		Me.InitClass()
		Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
		AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
		Me.EndInit()
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
		MyBase.New(info, context, False)
		If (Me.IsBinarySerialized(info, context) = True) Then
			Me.InitVars(False)
			Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
			AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
			AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
			Return
		End If
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
		If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
			Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
			ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
			If (Not (ds.Tables("WholesalerReadOnly")) Is Nothing) Then
				MyBase.Tables.Add(New WholesalerReadOnlyDataTable(ds.Tables("WholesalerReadOnly")))
			End If
			If (Not (ds.Tables("WholesalerAddressReadOnly")) Is Nothing) Then
				MyBase.Tables.Add(New WholesalerAddressReadOnlyDataTable(ds.Tables("WholesalerAddressReadOnly")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.Prefix = ds.Prefix
			Me.Namespace = ds.Namespace
			Me.Locale = ds.Locale
			Me.CaseSensitive = ds.CaseSensitive
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
			Me.InitVars()
		Else
			Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
		End If
		Me.GetSerializationData(info, context)
		Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
		AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
	Public ReadOnly Property WholesalerReadOnly() As WholesalerReadOnlyDataTable
		Get
			Return Me.tableWholesalerReadOnly
		End Get
	End Property

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
	Public ReadOnly Property WholesalerAddressReadOnly() As WholesalerAddressReadOnlyDataTable
		Get
			Return Me.tableWholesalerAddressReadOnly
		End Get
	End Property

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(True), Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
	Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
		Get
			Return Me._schemaSerializationMode
		End Get
		Set(ByVal value As Global.System.Data.SchemaSerializationMode)
			Me._schemaSerializationMode = value
		End Set
	End Property
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
		Get
			Return MyBase.Tables
		End Get
	End Property

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
	Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
		Get
			Return MyBase.Relations
		End Get
	End Property

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Protected Overrides Sub InitializeDerivedDataSet()
		Me.BeginInit()
		Me.InitClass()
		Me.EndInit()
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Public Overrides Function Clone() As Global.System.Data.DataSet
		Dim cln As WholesalerDatasetReadOnly = CType(MyBase.Clone, WholesalerDatasetReadOnly)
		cln.InitVars()
		cln.SchemaSerializationMode = Me.SchemaSerializationMode
		Return cln
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
		If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
			Me.Reset()
			Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
			ds.ReadXml(reader)
			If (Not (ds.Tables("WholesalerReadOnly")) Is Nothing) Then
				MyBase.Tables.Add(New WholesalerReadOnlyDataTable(ds.Tables("WholesalerReadOnly")))
			End If
			If (Not (ds.Tables("WholesalerAddressReadOnly")) Is Nothing) Then
				MyBase.Tables.Add(New WholesalerAddressReadOnlyDataTable(ds.Tables("WholesalerAddressReadOnly")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.Prefix = ds.Prefix
			Me.Namespace = ds.Namespace
			Me.Locale = ds.Locale
			Me.CaseSensitive = ds.CaseSensitive
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
			Me.InitVars()
		Else
			Me.ReadXml(reader)
			Me.InitVars()
		End If
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
		Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
		Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
		stream.Position = 0
		Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Friend Overloads Sub InitVars()
		Me.InitVars(True)
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Friend Overloads Sub InitVars(ByVal initTable As Boolean)
		Me.tableWholesalerReadOnly = CType(MyBase.Tables("WholesalerReadOnly"), WholesalerReadOnlyDataTable)
		If (initTable = True) Then
			If (Not (Me.tableWholesalerReadOnly) Is Nothing) Then
				Me.tableWholesalerReadOnly.InitVars()
			End If
		End If
		Me.tableWholesalerAddressReadOnly = CType(MyBase.Tables("WholesalerAddressReadOnly"), WholesalerAddressReadOnlyDataTable)
		If (initTable = True) Then
			If (Not (Me.tableWholesalerAddressReadOnly) Is Nothing) Then
				Me.tableWholesalerAddressReadOnly.InitVars()
			End If
		End If
		Me.relationFK_WholesalerAddress_Wholesaler = Me.Relations("FK_WholesalerAddress_Wholesaler")
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Private Sub InitClass()
		Me.DataSetName = "WholesalerDatasetReadOnly"
		Me.Prefix = ""
		Me.Namespace = "http://tempuri.org/WholesalerDatasetReadOnly.xsd"
		Me.EnforceConstraints = True
		Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
		Me.tableWholesalerReadOnly = New WholesalerReadOnlyDataTable()
		MyBase.Tables.Add(Me.tableWholesalerReadOnly)
		Me.tableWholesalerAddressReadOnly = New WholesalerAddressReadOnlyDataTable()
		MyBase.Tables.Add(Me.tableWholesalerAddressReadOnly)
		Me.relationFK_WholesalerAddress_Wholesaler = New Global.System.Data.DataRelation("FK_WholesalerAddress_Wholesaler", New Global.System.Data.DataColumn() {Me.tableWholesalerReadOnly.IDColumn}, New Global.System.Data.DataColumn() {Me.tableWholesalerAddressReadOnly.Wholesaler_IDColumn}, False)
		Me.relationFK_WholesalerAddress_Wholesaler.Nested = True
		Me.Relations.Add(Me.relationFK_WholesalerAddress_Wholesaler)
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Private Function ShouldSerializeWholesalerReadOnly() As Boolean
		Return False
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Private Function ShouldSerializeWholesalerAddressReadOnly() As Boolean
		Return False
	End Function

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
		If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
			Me.InitVars()
		End If
	End Sub

	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
		Dim ds As WholesalerDatasetReadOnly = New WholesalerDatasetReadOnly()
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
					schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
					s2.SetLength(0)
					schema.Write(s2)
					If (s1.Length = s2.Length) Then
						s1.Position = 0
						s2.Position = 0

						Do While ((s1.Position <> s1.Length) _
									AndAlso (s1.ReadByte = s2.ReadByte))


						Loop
						If (s1.Position = s1.Length) Then
							Return type
						End If
					End If

				Loop
			Finally
				If (Not (s1) Is Nothing) Then
					s1.Close()
				End If
				If (Not (s2) Is Nothing) Then
					s2.Close()
				End If
			End Try
		End If
		xs.Add(dsSchema)
		Return type
	End Function

	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Public Delegate Sub WholesalerReadOnlyRowChangeEventHandler(ByVal sender As Object, ByVal e As WholesalerReadOnlyRowChangeEvent)

	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Public Delegate Sub WholesalerAddressReadOnlyRowChangeEventHandler(ByVal sender As Object, ByVal e As WholesalerAddressReadOnlyRowChangeEvent)

    ' given some of the current restrictions in VS2012 requiring code closer with the datasets, a method is added to move the calls
    ' to populate the datasets closer

    Public Sub FillWholesalersDataset()
        Dim wholesalerTableAdapter As TALMEBEX.Services.VendorManagement.Datasets.WholesalerDatasetReadOnlyTableAdapters.WholesalerReadOnlyTableAdapter
        wholesalerTableAdapter = New TALMEBEX.Services.VendorManagement.Datasets.WholesalerDatasetReadOnlyTableAdapters.WholesalerReadOnlyTableAdapter
        wholesalerTableAdapter.GetWholesalers(Me.WholesalerReadOnly)
        Dim wholesalerAddressTableAdapter As TALMEBEX.Services.VendorManagement.Datasets.WholesalerDatasetReadOnlyTableAdapters.WholesalerAddressReadOnlyTableAdapter
        wholesalerAddressTableAdapter = New TALMEBEX.Services.VendorManagement.Datasets.WholesalerDatasetReadOnlyTableAdapters.WholesalerAddressReadOnlyTableAdapter
        wholesalerAddressTableAdapter.GetWholesalerAddresses(Me.WholesalerAddressReadOnly)
    End Sub

	''' <summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	<Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
	Public Class WholesalerReadOnlyDataTable
		Inherits Global.System.Data.TypedTableBase(Of WholesalerReadOnlyRow)

		Private columnID As Global.System.Data.DataColumn

		Private columnName As Global.System.Data.DataColumn

		Private columnGroceryIn As Global.System.Data.DataColumn

		Private columnPharmacyIn As Global.System.Data.DataColumn

		Private columnFormulaIn As Global.System.Data.DataColumn

		Private columnStatus As Global.System.Data.DataColumn

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub New()
			MyBase.New()
			Me.TableName = "WholesalerReadOnly"
			Me.BeginInit()
			Me.InitClass()
			Me.EndInit()
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Friend Sub New(ByVal table As Global.System.Data.DataTable)
			MyBase.New()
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

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
			MyBase.New(info, context)
			Me.InitVars()
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnID
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnName
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property GroceryInColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnGroceryIn
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property PharmacyInColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnPharmacyIn
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property FormulaInColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnFormulaIn
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnStatus
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.ComponentModel.Browsable(False)> _
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Default ReadOnly Property Item(ByVal index As Integer) As WholesalerReadOnlyRow
			Get
				Return CType(Me.Rows(index), WholesalerReadOnlyRow)
			End Get
		End Property

		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Event WholesalerReadOnlyRowChanging As WholesalerReadOnlyRowChangeEventHandler


		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Event WholesalerReadOnlyRowChanged As WholesalerReadOnlyRowChangeEventHandler


		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Event WholesalerReadOnlyRowDeleting As WholesalerReadOnlyRowChangeEventHandler


		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Event WholesalerReadOnlyRowDeleted As WholesalerReadOnlyRowChangeEventHandler


		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overloads Sub AddWholesalerReadOnlyRow(ByVal row As WholesalerReadOnlyRow)
			Me.Rows.Add(row)
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overloads Function AddWholesalerReadOnlyRow(ByVal ID As System.Guid, ByVal Name As String, ByVal GroceryIn As Boolean, ByVal PharmacyIn As Boolean, ByVal FormulaIn As Boolean, ByVal Status As String) As WholesalerReadOnlyRow
			Dim rowWholesalerReadOnlyRow As WholesalerReadOnlyRow = CType(Me.NewRow, WholesalerReadOnlyRow)
			Dim columnValuesArray() As Object = New Object() {ID, Name, GroceryIn, PharmacyIn, FormulaIn, Status}
			rowWholesalerReadOnlyRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowWholesalerReadOnlyRow)
			Return rowWholesalerReadOnlyRow
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function FindByID(ByVal ID As System.Guid) As WholesalerReadOnlyRow
			Return CType(Me.Rows.Find(New Object() {ID}), WholesalerReadOnlyRow)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As WholesalerReadOnlyDataTable = CType(MyBase.Clone, WholesalerReadOnlyDataTable)
			cln.InitVars()
			Return cln
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New WholesalerReadOnlyDataTable()
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Friend Sub InitVars()
			Me.columnID = MyBase.Columns("ID")
			Me.columnName = MyBase.Columns("Name")
			Me.columnGroceryIn = MyBase.Columns("GroceryIn")
			Me.columnPharmacyIn = MyBase.Columns("PharmacyIn")
			Me.columnFormulaIn = MyBase.Columns("FormulaIn")
			Me.columnStatus = MyBase.Columns("Status")
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Private Sub InitClass()
			Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnID)
			Me.columnName = New Global.System.Data.DataColumn("Name", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnName)
			Me.columnGroceryIn = New Global.System.Data.DataColumn("GroceryIn", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnGroceryIn)
			Me.columnPharmacyIn = New Global.System.Data.DataColumn("PharmacyIn", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnPharmacyIn)
			Me.columnFormulaIn = New Global.System.Data.DataColumn("FormulaIn", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnFormulaIn)
			Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnStatus)
			Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, True))
			Me.columnID.AllowDBNull = False
			Me.columnID.Unique = True
			Me.columnName.AllowDBNull = False
			Me.columnName.MaxLength = 50
			Me.columnGroceryIn.AllowDBNull = False
			Me.columnPharmacyIn.AllowDBNull = False
			Me.columnFormulaIn.AllowDBNull = False
			Me.columnStatus.AllowDBNull = False
			Me.columnStatus.MaxLength = 1
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function NewWholesalerReadOnlyRow() As WholesalerReadOnlyRow
			Return CType(Me.NewRow, WholesalerReadOnlyRow)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New WholesalerReadOnlyRow(builder)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(WholesalerReadOnlyRow)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.WholesalerReadOnlyRowChangedEvent) Is Nothing) Then
				RaiseEvent WholesalerReadOnlyRowChanged(Me, New WholesalerReadOnlyRowChangeEvent(CType(e.Row, WholesalerReadOnlyRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.WholesalerReadOnlyRowChangingEvent) Is Nothing) Then
				RaiseEvent WholesalerReadOnlyRowChanging(Me, New WholesalerReadOnlyRowChangeEvent(CType(e.Row, WholesalerReadOnlyRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.WholesalerReadOnlyRowDeletedEvent) Is Nothing) Then
				RaiseEvent WholesalerReadOnlyRowDeleted(Me, New WholesalerReadOnlyRowChangeEvent(CType(e.Row, WholesalerReadOnlyRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.WholesalerReadOnlyRowDeletingEvent) Is Nothing) Then
				RaiseEvent WholesalerReadOnlyRowDeleting(Me, New WholesalerReadOnlyRowChangeEvent(CType(e.Row, WholesalerReadOnlyRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub RemoveWholesalerReadOnlyRow(ByVal row As WholesalerReadOnlyRow)
			Me.Rows.Remove(row)
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
			Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
			Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
			Dim ds As WholesalerDatasetReadOnly = New WholesalerDatasetReadOnly()
			Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
			any1.Namespace = "http://www.w3.org/2001/XMLSchema"
			any1.MinOccurs = New Decimal(0)
			any1.MaxOccurs = Decimal.MaxValue
			any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
			sequence.Items.Add(any1)
			Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
			any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
			any2.MinOccurs = New Decimal(1)
			any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
			sequence.Items.Add(any2)
			Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
			attribute1.Name = "namespace"
			attribute1.FixedValue = ds.Namespace
			type.Attributes.Add(attribute1)
			Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
			attribute2.Name = "tableTypeName"
			attribute2.FixedValue = "WholesalerReadOnlyDataTable"
			type.Attributes.Add(attribute2)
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
						schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
						s2.SetLength(0)
						schema.Write(s2)
						If (s1.Length = s2.Length) Then
							s1.Position = 0
							s2.Position = 0

							Do While ((s1.Position <> s1.Length) _
										AndAlso (s1.ReadByte = s2.ReadByte))


							Loop
							If (s1.Position = s1.Length) Then
								Return type
							End If
						End If

					Loop
				Finally
					If (Not (s1) Is Nothing) Then
						s1.Close()
					End If
					If (Not (s2) Is Nothing) Then
						s2.Close()
					End If
				End Try
			End If
			xs.Add(dsSchema)
			Return type
		End Function
	End Class

	''' <summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	<Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
	Public Class WholesalerAddressReadOnlyDataTable
		Inherits Global.System.Data.TypedTableBase(Of WholesalerAddressReadOnlyRow)

		Private columnID As Global.System.Data.DataColumn

		Private columnWholesaler_ID As Global.System.Data.DataColumn

		Private columnAddressTypeCd As Global.System.Data.DataColumn

		Private columnStreetAddrLine1 As Global.System.Data.DataColumn

		Private columnStreetAddrLine2 As Global.System.Data.DataColumn

		Private columnLocation As Global.System.Data.DataColumn

		Private columnSuite As Global.System.Data.DataColumn

		Private columnPOBox As Global.System.Data.DataColumn

		Private columnCity As Global.System.Data.DataColumn

		Private columnState As Global.System.Data.DataColumn

		Private columnZipCode As Global.System.Data.DataColumn

		Private columnZipPlus4 As Global.System.Data.DataColumn

		Private columnCountyNm As Global.System.Data.DataColumn

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub New()
			MyBase.New()
			Me.TableName = "WholesalerAddressReadOnly"
			Me.BeginInit()
			Me.InitClass()
			Me.EndInit()
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Friend Sub New(ByVal table As Global.System.Data.DataTable)
			MyBase.New()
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

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
			MyBase.New(info, context)
			Me.InitVars()
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnID
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property Wholesaler_IDColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnWholesaler_ID
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property AddressTypeCdColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnAddressTypeCd
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property StreetAddrLine1Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnStreetAddrLine1
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property StreetAddrLine2Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnStreetAddrLine2
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnLocation
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property SuiteColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnSuite
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property POBoxColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnPOBox
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnCity
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnState
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property ZipCodeColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnZipCode
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property ZipPlus4Column() As Global.System.Data.DataColumn
			Get
				Return Me.columnZipPlus4
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property CountyNmColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnCountyNm
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.ComponentModel.Browsable(False)> _
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Default ReadOnly Property Item(ByVal index As Integer) As WholesalerAddressReadOnlyRow
			Get
				Return CType(Me.Rows(index), WholesalerAddressReadOnlyRow)
			End Get
		End Property

		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Event WholesalerAddressReadOnlyRowChanging As WholesalerAddressReadOnlyRowChangeEventHandler

		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Event WholesalerAddressReadOnlyRowChanged As WholesalerAddressReadOnlyRowChangeEventHandler

		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Event WholesalerAddressReadOnlyRowDeleting As WholesalerAddressReadOnlyRowChangeEventHandler

		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Event WholesalerAddressReadOnlyRowDeleted As WholesalerAddressReadOnlyRowChangeEventHandler

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overloads Sub AddWholesalerAddressReadOnlyRow(ByVal row As WholesalerAddressReadOnlyRow)
			Me.Rows.Add(row)
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overloads Function AddWholesalerAddressReadOnlyRow(ByVal ID As System.Guid, ByVal parentWholesalerReadOnlyRowByFK_WholesalerAddress_Wholesaler As WholesalerReadOnlyRow, ByVal AddressTypeCd As String, ByVal StreetAddrLine1 As String, ByVal StreetAddrLine2 As String, ByVal Location As String, ByVal Suite As String, ByVal POBox As String, ByVal City As String, ByVal State As String, ByVal ZipCode As String, ByVal ZipPlus4 As String, ByVal CountyNm As String) As WholesalerAddressReadOnlyRow
			Dim rowWholesalerAddressReadOnlyRow As WholesalerAddressReadOnlyRow = CType(Me.NewRow, WholesalerAddressReadOnlyRow)
			Dim columnValuesArray() As Object = New Object() {ID, Nothing, AddressTypeCd, StreetAddrLine1, StreetAddrLine2, Location, Suite, POBox, City, State, ZipCode, ZipPlus4, CountyNm}
			If (Not (parentWholesalerReadOnlyRowByFK_WholesalerAddress_Wholesaler) Is Nothing) Then
				columnValuesArray(1) = parentWholesalerReadOnlyRowByFK_WholesalerAddress_Wholesaler(0)
			End If
			rowWholesalerAddressReadOnlyRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowWholesalerAddressReadOnlyRow)
			Return rowWholesalerAddressReadOnlyRow
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function FindByID(ByVal ID As System.Guid) As WholesalerAddressReadOnlyRow
			Return CType(Me.Rows.Find(New Object() {ID}), WholesalerAddressReadOnlyRow)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As WholesalerAddressReadOnlyDataTable = CType(MyBase.Clone, WholesalerAddressReadOnlyDataTable)
			cln.InitVars()
			Return cln
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New WholesalerAddressReadOnlyDataTable()
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Friend Sub InitVars()
			Me.columnID = MyBase.Columns("ID")
			Me.columnWholesaler_ID = MyBase.Columns("Wholesaler_ID")
			Me.columnAddressTypeCd = MyBase.Columns("AddressTypeCd")
			Me.columnStreetAddrLine1 = MyBase.Columns("StreetAddrLine1")
			Me.columnStreetAddrLine2 = MyBase.Columns("StreetAddrLine2")
			Me.columnLocation = MyBase.Columns("Location")
			Me.columnSuite = MyBase.Columns("Suite")
			Me.columnPOBox = MyBase.Columns("POBox")
			Me.columnCity = MyBase.Columns("City")
			Me.columnState = MyBase.Columns("State")
			Me.columnZipCode = MyBase.Columns("ZipCode")
			Me.columnZipPlus4 = MyBase.Columns("ZipPlus4")
			Me.columnCountyNm = MyBase.Columns("CountyNm")
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Private Sub InitClass()
			Me.columnID = New Global.System.Data.DataColumn("ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnID)
			Me.columnWholesaler_ID = New Global.System.Data.DataColumn("Wholesaler_ID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnWholesaler_ID)
			Me.columnAddressTypeCd = New Global.System.Data.DataColumn("AddressTypeCd", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnAddressTypeCd)
			Me.columnStreetAddrLine1 = New Global.System.Data.DataColumn("StreetAddrLine1", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnStreetAddrLine1)
			Me.columnStreetAddrLine2 = New Global.System.Data.DataColumn("StreetAddrLine2", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnStreetAddrLine2)
			Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnLocation)
			Me.columnSuite = New Global.System.Data.DataColumn("Suite", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnSuite)
			Me.columnPOBox = New Global.System.Data.DataColumn("POBox", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnPOBox)
			Me.columnCity = New Global.System.Data.DataColumn("City", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnCity)
			Me.columnState = New Global.System.Data.DataColumn("State", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnState)
			Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnZipCode)
			Me.columnZipPlus4 = New Global.System.Data.DataColumn("ZipPlus4", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnZipPlus4)
			Me.columnCountyNm = New Global.System.Data.DataColumn("CountyNm", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnCountyNm)
			Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, True))
			Me.columnID.AllowDBNull = False
			Me.columnID.Unique = True
			Me.columnWholesaler_ID.AllowDBNull = False
			Me.columnAddressTypeCd.MaxLength = 4
			Me.columnStreetAddrLine1.MaxLength = 30
			Me.columnStreetAddrLine2.MaxLength = 30
			Me.columnLocation.MaxLength = 50
			Me.columnSuite.MaxLength = 5
			Me.columnPOBox.MaxLength = 10
			Me.columnCity.AllowDBNull = False
			Me.columnCity.MaxLength = 30
			Me.columnState.AllowDBNull = False
			Me.columnState.MaxLength = 2
			Me.columnZipCode.AllowDBNull = False
			Me.columnZipCode.MaxLength = 5
			Me.columnZipPlus4.MaxLength = 4
			Me.columnCountyNm.MaxLength = 13
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function NewWholesalerAddressReadOnlyRow() As WholesalerAddressReadOnlyRow
			Return CType(Me.NewRow, WholesalerAddressReadOnlyRow)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New WholesalerAddressReadOnlyRow(builder)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(WholesalerAddressReadOnlyRow)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.WholesalerAddressReadOnlyRowChangedEvent) Is Nothing) Then
				RaiseEvent WholesalerAddressReadOnlyRowChanged(Me, New WholesalerAddressReadOnlyRowChangeEvent(CType(e.Row, WholesalerAddressReadOnlyRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.WholesalerAddressReadOnlyRowChangingEvent) Is Nothing) Then
				RaiseEvent WholesalerAddressReadOnlyRowChanging(Me, New WholesalerAddressReadOnlyRowChangeEvent(CType(e.Row, WholesalerAddressReadOnlyRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.WholesalerAddressReadOnlyRowDeletedEvent) Is Nothing) Then
				RaiseEvent WholesalerAddressReadOnlyRowDeleted(Me, New WholesalerAddressReadOnlyRowChangeEvent(CType(e.Row, WholesalerAddressReadOnlyRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.WholesalerAddressReadOnlyRowDeletingEvent) Is Nothing) Then
				RaiseEvent WholesalerAddressReadOnlyRowDeleting(Me, New WholesalerAddressReadOnlyRowChangeEvent(CType(e.Row, WholesalerAddressReadOnlyRow), e.Action))
			End If
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub RemoveWholesalerAddressReadOnlyRow(ByVal row As WholesalerAddressReadOnlyRow)
			Me.Rows.Remove(row)
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
			Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
			Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
			Dim ds As WholesalerDatasetReadOnly = New WholesalerDatasetReadOnly()
			Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
			any1.Namespace = "http://www.w3.org/2001/XMLSchema"
			any1.MinOccurs = New Decimal(0)
			any1.MaxOccurs = Decimal.MaxValue
			any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
			sequence.Items.Add(any1)
			Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
			any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
			any2.MinOccurs = New Decimal(1)
			any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
			sequence.Items.Add(any2)
			Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
			attribute1.Name = "namespace"
			attribute1.FixedValue = ds.Namespace
			type.Attributes.Add(attribute1)
			Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
			attribute2.Name = "tableTypeName"
			attribute2.FixedValue = "WholesalerAddressReadOnlyDataTable"
			type.Attributes.Add(attribute2)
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
						schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
						s2.SetLength(0)
						schema.Write(s2)
						If (s1.Length = s2.Length) Then
							s1.Position = 0
							s2.Position = 0

							Do While ((s1.Position <> s1.Length) _
										AndAlso (s1.ReadByte = s2.ReadByte))


							Loop
							If (s1.Position = s1.Length) Then
								Return type
							End If
						End If

					Loop
				Finally
					If (Not (s1) Is Nothing) Then
						s1.Close()
					End If
					If (Not (s2) Is Nothing) Then
						s2.Close()
					End If
				End Try
			End If
			xs.Add(dsSchema)
			Return type
		End Function
	End Class

	''' <summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	Public Class WholesalerReadOnlyRow
		Inherits Global.System.Data.DataRow

		Private tableWholesalerReadOnly As WholesalerReadOnlyDataTable

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableWholesalerReadOnly = CType(Me.Table, WholesalerReadOnlyDataTable)
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property ID() As System.Guid
			Get
				Return CType(Me(Me.tableWholesalerReadOnly.IDColumn), System.Guid)
			End Get
			Set(ByVal value As System.Guid)
				Me(Me.tableWholesalerReadOnly.IDColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property Name() As String
			Get
				Return CType(Me(Me.tableWholesalerReadOnly.NameColumn), String)
			End Get
			Set(ByVal value As String)
				Me(Me.tableWholesalerReadOnly.NameColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property GroceryIn() As Boolean
			Get
				Return CType(Me(Me.tableWholesalerReadOnly.GroceryInColumn), Boolean)
			End Get
			Set(ByVal value As Boolean)
				Me(Me.tableWholesalerReadOnly.GroceryInColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property PharmacyIn() As Boolean
			Get
				Return CType(Me(Me.tableWholesalerReadOnly.PharmacyInColumn), Boolean)
			End Get
			Set(ByVal value As Boolean)
				Me(Me.tableWholesalerReadOnly.PharmacyInColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property FormulaIn() As Boolean
			Get
				Return CType(Me(Me.tableWholesalerReadOnly.FormulaInColumn), Boolean)
			End Get
			Set(ByVal value As Boolean)
				Me(Me.tableWholesalerReadOnly.FormulaInColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property Status() As String
			Get
				Return CType(Me(Me.tableWholesalerReadOnly.StatusColumn), String)
			End Get
			Set(ByVal value As String)
				Me(Me.tableWholesalerReadOnly.StatusColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function GetWholesalerAddressReadOnlyRows() As WholesalerAddressReadOnlyRow()
			If (Me.Table.ChildRelations("FK_WholesalerAddress_Wholesaler") Is Nothing) Then
				Return New WholesalerAddressReadOnlyRow(-1) {}
			Else
				Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_WholesalerAddress_Wholesaler")), WholesalerAddressReadOnlyRow())
			End If
		End Function
	End Class

	''' <summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	Public Class WholesalerAddressReadOnlyRow
		Inherits Global.System.Data.DataRow

		Private tableWholesalerAddressReadOnly As WholesalerAddressReadOnlyDataTable

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableWholesalerAddressReadOnly = CType(Me.Table, WholesalerAddressReadOnlyDataTable)
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property ID() As System.Guid
			Get
				Return CType(Me(Me.tableWholesalerAddressReadOnly.IDColumn), System.Guid)
			End Get
			Set(ByVal value As System.Guid)
				Me(Me.tableWholesalerAddressReadOnly.IDColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property Wholesaler_ID() As System.Guid
			Get
				Return CType(Me(Me.tableWholesalerAddressReadOnly.Wholesaler_IDColumn), System.Guid)
			End Get
			Set(ByVal value As System.Guid)
				Me(Me.tableWholesalerAddressReadOnly.Wholesaler_IDColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property AddressTypeCd() As String
			Get
				Try
					Return CType(Me(Me.tableWholesalerAddressReadOnly.AddressTypeCdColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'AddressTypeCd' in table 'WholesalerAddressReadOnly' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableWholesalerAddressReadOnly.AddressTypeCdColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property StreetAddrLine1() As String
			Get
				Try
					Return CType(Me(Me.tableWholesalerAddressReadOnly.StreetAddrLine1Column), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'StreetAddrLine1' in table 'WholesalerAddressReadOnly' is D" & _
						"BNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableWholesalerAddressReadOnly.StreetAddrLine1Column) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property StreetAddrLine2() As String
			Get
				Try
					Return CType(Me(Me.tableWholesalerAddressReadOnly.StreetAddrLine2Column), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'StreetAddrLine2' in table 'WholesalerAddressReadOnly' is D" & _
						"BNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableWholesalerAddressReadOnly.StreetAddrLine2Column) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property Location() As String
			Get
				Try
					Return CType(Me(Me.tableWholesalerAddressReadOnly.LocationColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'WholesalerAddressReadOnly' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableWholesalerAddressReadOnly.LocationColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property Suite() As String
			Get
				Try
					Return CType(Me(Me.tableWholesalerAddressReadOnly.SuiteColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'Suite' in table 'WholesalerAddressReadOnly' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableWholesalerAddressReadOnly.SuiteColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property POBox() As String
			Get
				Try
					Return CType(Me(Me.tableWholesalerAddressReadOnly.POBoxColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'POBox' in table 'WholesalerAddressReadOnly' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableWholesalerAddressReadOnly.POBoxColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property City() As String
			Get
				Return CType(Me(Me.tableWholesalerAddressReadOnly.CityColumn), String)
			End Get
			Set(ByVal value As String)
				Me(Me.tableWholesalerAddressReadOnly.CityColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property State() As String
			Get
				Return CType(Me(Me.tableWholesalerAddressReadOnly.StateColumn), String)
			End Get
			Set(ByVal value As String)
				Me(Me.tableWholesalerAddressReadOnly.StateColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property ZipCode() As String
			Get
				Return CType(Me(Me.tableWholesalerAddressReadOnly.ZipCodeColumn), String)
			End Get
			Set(ByVal value As String)
				Me(Me.tableWholesalerAddressReadOnly.ZipCodeColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property ZipPlus4() As String
			Get
				Try
					Return CType(Me(Me.tableWholesalerAddressReadOnly.ZipPlus4Column), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'ZipPlus4' in table 'WholesalerAddressReadOnly' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableWholesalerAddressReadOnly.ZipPlus4Column) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property CountyNm() As String
			Get
				Try
					Return CType(Me(Me.tableWholesalerAddressReadOnly.CountyNmColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'CountyNm' in table 'WholesalerAddressReadOnly' is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableWholesalerAddressReadOnly.CountyNmColumn) = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property WholesalerReadOnlyRow() As WholesalerReadOnlyRow
			Get
				Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_WholesalerAddress_Wholesaler")), WholesalerReadOnlyRow)
			End Get
			Set(ByVal value As WholesalerReadOnlyRow)
				Me.SetParentRow(value, Me.Table.ParentRelations("FK_WholesalerAddress_Wholesaler"))
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsAddressTypeCdNull() As Boolean
			Return Me.IsNull(Me.tableWholesalerAddressReadOnly.AddressTypeCdColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetAddressTypeCdNull()
			Me(Me.tableWholesalerAddressReadOnly.AddressTypeCdColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsStreetAddrLine1Null() As Boolean
			Return Me.IsNull(Me.tableWholesalerAddressReadOnly.StreetAddrLine1Column)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetStreetAddrLine1Null()
			Me(Me.tableWholesalerAddressReadOnly.StreetAddrLine1Column) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsStreetAddrLine2Null() As Boolean
			Return Me.IsNull(Me.tableWholesalerAddressReadOnly.StreetAddrLine2Column)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetStreetAddrLine2Null()
			Me(Me.tableWholesalerAddressReadOnly.StreetAddrLine2Column) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsLocationNull() As Boolean
			Return Me.IsNull(Me.tableWholesalerAddressReadOnly.LocationColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetLocationNull()
			Me(Me.tableWholesalerAddressReadOnly.LocationColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsSuiteNull() As Boolean
			Return Me.IsNull(Me.tableWholesalerAddressReadOnly.SuiteColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetSuiteNull()
			Me(Me.tableWholesalerAddressReadOnly.SuiteColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsPOBoxNull() As Boolean
			Return Me.IsNull(Me.tableWholesalerAddressReadOnly.POBoxColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetPOBoxNull()
			Me(Me.tableWholesalerAddressReadOnly.POBoxColumn) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsZipPlus4Null() As Boolean
			Return Me.IsNull(Me.tableWholesalerAddressReadOnly.ZipPlus4Column)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetZipPlus4Null()
			Me(Me.tableWholesalerAddressReadOnly.ZipPlus4Column) = Global.System.Convert.DBNull
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Function IsCountyNmNull() As Boolean
			Return Me.IsNull(Me.tableWholesalerAddressReadOnly.CountyNmColumn)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub SetCountyNmNull()
			Me(Me.tableWholesalerAddressReadOnly.CountyNmColumn) = Global.System.Convert.DBNull
		End Sub
	End Class

	''' <summary>
	'''Row event argument class
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Public Class WholesalerReadOnlyRowChangeEvent
		Inherits Global.System.EventArgs

		Private eventRow As WholesalerReadOnlyRow

		Private eventAction As Global.System.Data.DataRowAction

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub New(ByVal row As WholesalerReadOnlyRow, ByVal action As Global.System.Data.DataRowAction)
			MyBase.New()
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property Row() As WholesalerReadOnlyRow
			Get
				Return Me.eventRow
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property Action() As Global.System.Data.DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class

	''' <summary>
	'''Row event argument class
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
	Public Class WholesalerAddressReadOnlyRowChangeEvent
		Inherits Global.System.EventArgs

		Private eventRow As WholesalerAddressReadOnlyRow

		Private eventAction As Global.System.Data.DataRowAction

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Sub New(ByVal row As WholesalerAddressReadOnlyRow, ByVal action As Global.System.Data.DataRowAction)
			MyBase.New()
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property Row() As WholesalerAddressReadOnlyRow
			Get
				Return Me.eventRow
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public ReadOnly Property Action() As Global.System.Data.DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class
End Class
