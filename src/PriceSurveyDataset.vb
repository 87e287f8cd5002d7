' Holds survey-list detail records and their detail products as two typed in-memory tables inside
' one DataSet. Each table builds its columns once in InitClass and keeps direct references to them
' in private fields. InitVars rebinds those fields by column name whenever a copy is made by Clone
' or restored from serialized data. Rows come from NewRow, which routes through NewRowFromBuilder
' so each row is the table's own row type, and the OnRow overrides pass the base row events on as
' typed events only when something subscribes. GetTypedTableSchema supplies the XML schema for
' serialization and adds the dataset schema to the caller's set only when the set holds no copy
' that its byte comparison accepts.
Partial Public Class PriceSurveyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SurveyListDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of SurveyListDetailRow)
        
        ''' <summary>
        ''' Returns a schema copy whose cached column fields point at the copy's own columns.
        ''' Without the InitVars call, the copy's typed fields would not be tied to the columns of
        ''' the table the base class returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the new table through the CreateInstance override, which is why
            ' the cast to the typed table succeeds.
            Dim cln As SurveyListDetailDataTable = CType(MyBase.Clone,SurveyListDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the DataTable base create instances of this typed table rather than a plain
        ''' DataTable when it copies or clones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SurveyListDetailDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name and caches it in the matching field, so the typed accessors
        ''' keep working when the columns were built by something other than InitClass. A name
        ''' missing from the collection leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnSL_ID = MyBase.Columns("SL_ID")
            Me.columnDP_ID = MyBase.Columns("DP_ID")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
        End Sub
        
        ''' <summary>
        ''' Creates the seven columns and their rules for a fresh table. The add order fixes the
        ''' column positions that any ItemArray for this table must follow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnSL_ID = New Global.System.Data.DataColumn("SL_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL_ID)
            Me.columnDP_ID = New Global.System.Data.DataColumn("DP_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDP_ID)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            ' Passing true makes this constraint the table's primary key on ID, so Rows.Find works
            ' by ID and a second row with an ID already present is rejected when added. For
            ' example, adding two rows that both carry the same Guid throws on the second add.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' Every column here refuses DBNull, and none has a default value. A row therefore
            ' needs all seven values set before it can be added, or the add throws.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnSL_ID.AllowDBNull = false
            Me.columnDP_ID.AllowDBNull = false
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It stays outside Rows until added, so
        ''' its values can be filled first without tripping the non-null rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSurveyListDetailRow() As SurveyListDetailRow
            ' NewRow builds the row through NewRowFromBuilder, which is why this cast cannot fail.
            Return CType(Me.NewRow,SurveyListDetailRow)
        End Function
        
        ''' <summary>
        ''' Called by the base whenever it creates a row, so rows built by this table, including
        ''' those made while loading data, are SurveyListDetailRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SurveyListDetailRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SurveyListDetailRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handler first, so the untyped RowChanged event fires before the typed one.
        ''' The typed event carries the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event's backing field is Nothing while no handler is attached, so the wrapper
            ' object is only built when someone listens.
            If (Not (Me.SurveyListDetailRowChangedEvent) Is Nothing) Then
                ' The cast relies on rows of this table being created through NewRowFromBuilder.
                RaiseEvent SurveyListDetailRowChanged(Me, New SurveyListDetailRowChangeEvent(CType(e.Row,SurveyListDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is applied. An exception thrown by a handler propagates back to
        ''' the code that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SurveyListDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent SurveyListDetailRowChanging(Me, New SurveyListDetailRowChangeEvent(CType(e.Row,SurveyListDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs, the row is already in the Deleted state, so handlers can read
        ''' only its original values, not its current ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SurveyListDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent SurveyListDetailRowDeleted(Me, New SurveyListDetailRowChangeEvent(CType(e.Row,SurveyListDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted, so handlers can still read its current values
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SurveyListDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent SurveyListDetailRowDeleting(Me, New SurveyListDetailRowChangeEvent(CType(e.Row,SurveyListDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted, so a
        ''' later save through a data adapter has no record of the deletion. Call Delete on the row
        ''' when the deletion must be saved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSurveyListDetailRow(ByVal row As SurveyListDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type used when this table is serialized on its own. Its content is
        ''' any XML Schema element followed by exactly one diffgram element, with fixed attributes
        ''' naming the dataset namespace and the table type. It also makes sure the dataset's schema
        ''' is in the caller's set, adding it only when no schema under the same target namespace
        ''' passes the byte comparison below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance supplies the namespace and the full schema that the
            ' returned type refers to.
            Dim ds As PriceSurveyDataset = New PriceSurveyDataset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so together
            ' with MinOccurs 0 the schema part may appear zero or more times.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default maxOccurs of 1 means exactly one diffgram element must
            ' follow the schema part.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed attribute value means a conforming document may carry only this exact
            ' namespace, and likewise only this table type name below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SurveyListDetailDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate is only possible when the set already holds schemas for this target
            ' namespace. Otherwise control skips straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds this dataset's serialized schema; s2 is reused for each candidate
                ' schema in turn.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 also moves its position back to zero. Without it, a
                        ' 900-byte candidate followed by an 850-byte one would leave s2 at 1750
                        ' bytes, and the length check would never match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Differing lengths rule out a match cheaply, so bytes are compared only
                        ' for serializations of equal length.
                        If (s1.Length = s2.Length) Then
                            ' Both writes left their streams positioned at the end, so both must
                            ' be rewound before reading.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams in step and stops at the first pair of
                            ' differing bytes or when s1 runs out. The body is empty; all the work
                            ' happens in the condition.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 at its end is taken as a match, so the type is returned without
                            ' adding a second copy. For example, two 40-byte schemas that differ
                            ' at byte 12 leave s1 at position 12, and the next candidate is tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return inside the loop, so both
                    ' buffers are closed either way.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent from the set or no candidate matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DetailProductsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailProductsRow)
        
        ''' <summary>
        ''' Cached column references, set by InitClass for a new table and by InitVars after Clone
        ''' or deserialization. The public column properties return them unchanged.
        ''' </summary>
        Private columnUPC As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnContainerSizeCd As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPCon_ID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table and builds its columns between BeginInit and EndInit, so the column
        ''' setup is applied as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DetailProducts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without building any columns or
        ''' setting the column fields. It requires table.DataSet to be set, since each check reads
        ''' the DataSet's values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Otherwise they stay unset here and follow the dataset this
            ' table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string, for example "en-US" against
            ' "de-DE", so two culture objects with the same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, with no comparison against the
            ' dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores the table, columns included, from serialized data through the base constructor.
        ''' InitVars then rebinds the cached fields to the restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the field cached by InitClass or InitVars. It is Nothing if InitVars found no
        ''' column with this name, and the same holds for the other column properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContainerSizeCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContainerSizeCd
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCon_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCon_ID
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designer property grids by Browsable(false). It reports Rows.Count, which
        ''' still includes rows marked Deleted until their changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes by position in Rows. An index outside 0 to Count - 1 throws, and a row marked
        ''' Deleted is still returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DetailProductsRow
            Get
                Return CType(Me.Rows(index),DetailProductsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events are raised only by the OnRow overrides below, each after the
        ''' base event for the same change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DetailProductsRowChanging As DetailProductsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DetailProductsRowChanged As DetailProductsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DetailProductsRowDeleting As DetailProductsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DetailProductsRowDeleted As DetailProductsRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewDetailProductsRow or NewRow on this table. Rows.Add rejects
        ''' a row that already belongs to another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDetailProductsRow(ByVal row As DetailProductsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call and returns it already attached to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDetailProductsRow(ByVal UPC As String, ByVal Description As String, ByVal Quantity As Decimal, ByVal ContainerSizeCd As String, ByVal Name As String, ByVal ID As System.Guid, ByVal PCon_ID As System.Guid) As DetailProductsRow
            Dim rowDetailProductsRow As DetailProductsRow = CType(Me.NewRow,DetailProductsRow)
            ' The value order must match the column order set in InitClass: UPC, Description,
            ' Quantity, ContainerSizeCd, Name, ID, PCon_ID.
            Dim columnValuesArray() As Object = New Object() {UPC, Description, Quantity, ContainerSizeCd, Name, ID, PCon_ID}
            ' Values are checked against each column's rules, so a UPC longer than 17 characters
            ' or a ContainerSizeCd longer than 4 is rejected.
            rowDetailProductsRow.ItemArray = columnValuesArray
            ' Adding enforces the non-null rules, so Description, Name, ID and PCon_ID must carry
            ' values at this point. Unlike the survey-list detail table, InitClass adds no unique
            ' constraint on ID here, so duplicate IDs are accepted.
            Me.Rows.Add(rowDetailProductsRow)
            Return rowDetailProductsRow
        End Function
        
        ''' <summary>
        ''' Works like the other table's Clone: the copy's cached fields are pointed at the copy's
        ''' own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetailProductsDataTable = CType(MyBase.Clone,DetailProductsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetailProductsDataTable()
        End Function
        
        ''' <summary>
        ''' A column name missing from the collection leaves its field as Nothing, and the matching
        ''' column property then returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnContainerSizeCd = MyBase.Columns("ContainerSizeCd")
            Me.columnName = MyBase.Columns("Name")
            Me.columnID = MyBase.Columns("ID")
            Me.columnPCon_ID = MyBase.Columns("PCon_ID")
        End Sub
        
        ''' <summary>
        ''' Builds the seven columns in the order that the value-list overload of
        ''' AddDetailProductsRow relies on, then applies the length and null rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnContainerSizeCd = New Global.System.Data.DataColumn("ContainerSizeCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerSizeCd)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPCon_ID = New Global.System.Data.DataColumn("PCon_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCon_ID)
            ' UPC and ContainerSizeCd may be DBNull but are capped at 17 and 4 characters.
            ' Quantity has neither a length cap nor a null rule, so it may be left DBNull.
            Me.columnUPC.MaxLength = 17
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 50
            Me.columnContainerSizeCd.MaxLength = 4
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 50
            ' Both Guid columns refuse DBNull and have no default value, so a row needs both set
            ' before it is added.
            Me.columnID.AllowDBNull = false
            Me.columnPCon_ID.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row; fill it, then pass it to AddDetailProductsRow to attach
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDetailProductsRow() As DetailProductsRow
            Return CType(Me.NewRow,DetailProductsRow)
        End Function
        
        ''' <summary>
        ''' Every row this table creates, including those made while loading data, comes through
        ''' here as a DetailProductsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetailProductsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetailProductsRow)
        End Function
        
        ''' <summary>
        ''' Base handler first, then the typed event, whose wrapper is built only when a handler is
        ''' attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DetailProductsRowChangedEvent) Is Nothing) Then
                RaiseEvent DetailProductsRowChanged(Me, New DetailProductsRowChangeEvent(CType(e.Row,DetailProductsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is applied. An exception thrown by a handler propagates back to
        ''' the code that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DetailProductsRowChangingEvent) Is Nothing) Then
                RaiseEvent DetailProductsRowChanging(Me, New DetailProductsRowChangeEvent(CType(e.Row,DetailProductsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after the row is marked Deleted, so handlers can read only its original values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DetailProductsRowDeletedEvent) Is Nothing) Then
                RaiseEvent DetailProductsRowDeleted(Me, New DetailProductsRowChangeEvent(CType(e.Row,DetailProductsRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
