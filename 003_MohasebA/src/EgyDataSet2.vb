'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EgyDataSet2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class EgyDataSet2
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle on the invoice table. It is set when InitClass creates the table and reset by
    ''' InitVars from the Tables collection by name. The PURCHASES property returns it unchanged, so
    ''' it is Nothing whenever InitVars finds no table named PURCHASES, for example after loading a
    ''' stored schema that lacks that table.
    ''' </summary>
    Private tablePURCHASES As PURCHASESDataTable
    
    ''' <summary>
    ''' Typed handle on the line table, kept the same way as tablePURCHASES. InitClass sets it to
    ''' the table it creates, and InitVars later looks it up by the name PURCHASESCATEGORIES and
    ''' casts it, leaving it Nothing when the name is absent.
    ''' </summary>
    Private tablePURCHASESCATEGORIES As PURCHASESCATEGORIESDataTable
    
    ''' <summary>
    ''' This field is refreshed by InitVars. The row accessors do not use it and find the relation
    ''' by name instead.
    ''' </summary>
    Private relationPURCHASESCATEGORIES As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. The initializer runs in
    ''' both constructors, including the serialization constructor where InitClass never runs, so
    ''' there the property reads IncludeSchema until something assigns it.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds a fresh, empty typed DataSet. InitClass creates both tables, their keys, the foreign
    ''' key and the relation, and then SchemaChanged is registered so that later removals keep the
    ''' typed fields current. No rows are added here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the tables, constraints and relation are set
        ' up as a single initialization.
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both collections. SchemaChanged does not look at which collection
        ' raised the event, so a removed table and a removed relation are handled the same way.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' The handlers are attached after InitClass, so the tables and relation it adds do not
        ' trigger them. Later removals rebind the typed fields.
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor, which handles two stored forms. In the binary form the base
    ''' class has already rebuilt everything and only the typed references are restored. In the
    ''' XML-text form a schema string is parsed, typed tables stand in for plain ones, and the row
    ''' data is read afterwards. Both forms end with SchemaChanged attached to the Tables and
    ''' Relations collections.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' False tells the base constructor not to build the schema itself. This constructor picks
        ' between the binary and XML paths below.
        MyBase.New(info, context, false)
        ' For binary-format data the base constructor has already rebuilt the tables and rows.
        ' Only the typed references need restoring. InitVars(False) skips the per-table InitVars
        ' because each typed table already ran it in its own serialization constructor.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            ' The handlers are attached inside this branch because the Return below skips the
            ' registration at the end of the constructor. Without these lines, an instance rebuilt
            ' from binary data would never rebind its typed fields when a table or relation is
            ' removed.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips GetSerializationData. That step is reached only on the
            ' XML-string path below.
            Return
        End If
        ' The schema arrives as a string stored under the key XmlSchema.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema rebuilds the typed tables from the stored schema and copies its settings.
        ' Any other mode reads the stored schema straight into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' The stored schema is parsed into a throwaway plain DataSet first, so table names and
            ' DataSet settings can be inspected before any table is added to this instance.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A typed table is added only when the stored schema names it. If the schema lacks
            ' PURCHASES, no typed table is created, Merge brings nothing under that name, and
            ' InitVars leaves the PURCHASES property Nothing.
            If (Not (ds.Tables("PURCHASES")) Is Nothing) Then
                ' The typed table is added empty, since the copy constructor takes only
                ' table-level settings and no columns. It has to be in place before Merge so that
                ' Merge fills this typed instance with columns and rows. Otherwise Merge would
                ' create a plain DataTable, which InitVars cannot cast.
                MyBase.Tables.Add(New PURCHASESDataTable(ds.Tables("PURCHASES")))
            End If
            ' Same step for the line table. It is added after PURCHASES, in the same order that
            ' InitClass uses.
            If (Not (ds.Tables("PURCHASESCATEGORIES")) Is Nothing) Then
                MyBase.Tables.Add(New PURCHASESCATEGORIESDataTable(ds.Tables("PURCHASESCATEGORIES")))
            End If
            ' InitClass does not run on this path, because the base constructor was told not to
            ' build the schema. These copies are therefore what give the instance its name,
            ' prefix, namespace, locale and case sensitivity.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied before Merge, so the saved setting is the one in force
            ' once the rows are in.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create the columns, constraints and relation from
            ' the stored schema inside the typed tables added above. preserveChanges False means
            ' the incoming values replace current ones.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' This has to run after Merge so the column fields and the relation field point at the
            ' objects Merge created. Until then those fields are Nothing.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, because rows need their columns and
        ' constraints in place.
        Me.GetSerializationData(info, context)
        ' From here on, removing a table or relation rebinds the typed fields through
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' This is the same single delegate registered on both collections, as in the default
        ' constructor. On the XML path it is attached only after the schema and rows are loaded,
        ' so neither the table additions nor Merge above run SchemaChanged.
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Browsable(False) hides this property from the property grid, while Content visibility lets
    ''' the designer reach into the table itself. The value is the cached field, not a fresh lookup
    ''' in Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PURCHASES() As PURCHASESDataTable
        Get
            Return Me.tablePURCHASES
        End Get
    End Property
    
    ''' <summary>
    ''' Same cached-field pattern as PURCHASES, for the line table. On a clone this returns the
    ''' clone's own table, because Clone calls InitVars on it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PURCHASESCATEGORIES() As PURCHASESCATEGORIESDataTable
        Get
            Return Me.tablePURCHASESCATEGORIES
        End Get
    End Property
    
    ''' <summary>
    ''' The base DataSet reads this property when it serializes, to decide whether the schema is
    ''' written along with the data. Browsable(True) exposes it in the property grid, and Visible
    ''' lets the designer persist a changed value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            ' This only affects how the schema is written during serialization. The field starts
            ' as IncludeSchema.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows only to attach Hidden designer visibility. The collection is the base one, so code
    ''' holding this object as a plain DataSet sees the same tables. InitClass rebuilds the tables,
    ''' which is also why ShouldSerializeTables returns False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same as Tables, for relations. The relation PURCHASESCATEGORIES lives in this collection,
    ''' and InitVars reads it back from here by name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' The base class calls this override when it needs the typed schema built on an existing
    ''' instance. It repeats the default constructor's setup but attaches no SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns a new EgyDataSet2 with the same schema and no rows. The copy holds its own table,
    ''' column and relation objects.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema but not these typed references. InitVars rebinds them
        ' to the clone's own tables, columns and relation.
        Dim cln As EgyDataSet2 = CType(MyBase.Clone,EgyDataSet2)
        cln.InitVars
        ' SchemaSerializationMode is held in a private field here, so the base Clone does not
        ' carry it over. It has to be copied by hand.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' The tables and relation are created by InitClass, so the designer must not persist them
        ' separately.
        Return false
    End Function
    
    ''' <summary>
    ''' Returns False for the same reason as ShouldSerializeTables: InitClass recreates the relation
    ''' whenever an instance is built.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Restores the DataSet from XML when the base class reads it through IXmlSerializable. If the
    ''' XML carries its own schema, the current contents are discarded and rebuilt with typed tables
    ''' through a staging DataSet, and the rows come along in one Merge. Otherwise the XML is read
    ''' into the schema already present. Both branches end with InitVars, so the typed properties
    ''' point at the tables in use.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' DetermineSchemaSerializationMode looks at the incoming XML to tell whether it was
        ' written together with its schema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the current tables, relations and rows, so the schema that is read
            ' replaces the old one instead of being merged into it.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The whole XML, schema and data, is first read into a plain DataSet. Its tables are
            ' then replaced by typed ones in the same way as in the serialization constructor.
            ds.ReadXml(reader)
            ' Only tables that appear in the XML are added back as typed tables. A table missing
            ' from the XML stays absent after Reset, and its typed property ends up Nothing.
            If (Not (ds.Tables("PURCHASES")) Is Nothing) Then
                MyBase.Tables.Add(New PURCHASESDataTable(ds.Tables("PURCHASES")))
            End If
            If (Not (ds.Tables("PURCHASESCATEGORIES")) Is Nothing) Then
                MyBase.Tables.Add(New PURCHASESCATEGORIESDataTable(ds.Tables("PURCHASESCATEGORIES")))
            End If
            ' These copies replace the name, prefix, namespace, locale and case sensitivity that
            ' InitClass set, so the instance reports the values found in the XML.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' In the serialization constructor the staging DataSet held only a schema. Here ds
            ' holds rows too, so this single Merge brings in both the schema and the data.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Binds the typed table, column and relation fields to the objects Merge filled.
            ' Before this call they do not refer to the merged tables.
            Me.InitVars
        Else
            ' Without an included schema, the XML is read into the existing typed schema.
            Me.ReadXml(reader)
            ' This keeps the typed fields in step with whatever tables ReadXml left in place.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the schema of this instance as an XmlSchema object by writing it to memory and
    ''' parsing it back. GetTypedDataSetSchema and both GetTypedTableSchema methods call it on a new
    ''' instance. The base class also uses it when the DataSet is asked for its schema through
    ''' IXmlSerializable.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' With Nothing as the encoding, the writer uses UTF-8, which XmlSchema.Read below parses
        ' from the same bytes.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Writing leaves the stream positioned at its end. Without rewinding, XmlSchema.Read would
        ' find no content.
        stream.Position = 0
        ' Passing Nothing as the validation handler means a schema error is thrown as an exception
        ' instead of being reported to a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full rebind. It resets the DataSet's typed fields and, through InitVars(True), every typed
    ''' table's column fields. Clone, ReadXmlSerializable, SchemaChanged and the XML path of the
    ''' serialization constructor all use this form.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Rebinds the typed fields from the live collections by name. With initTable True, each typed
    ''' table that is found also rebinds its own column fields. With False, only the table and
    ''' relation references are refreshed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType throws InvalidCastException if a table named PURCHASES exists but is a plain
        ' DataTable. Any table added under this name must therefore be a PURCHASESDataTable. If no
        ' such table exists, the field is left Nothing.
        Me.tablePURCHASES = CType(MyBase.Tables("PURCHASES"),PURCHASESDataTable)
        If (initTable = true) Then
            ' The Nothing check is needed because a loaded schema may lack this table. In that
            ' case the field is Nothing and there are no column fields to bind.
            If (Not (Me.tablePURCHASES) Is Nothing) Then
                Me.tablePURCHASES.InitVars
            End If
        End If
        Me.tablePURCHASESCATEGORIES = CType(MyBase.Tables("PURCHASESCATEGORIES"),PURCHASESCATEGORIESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePURCHASESCATEGORIES) Is Nothing) Then
                Me.tablePURCHASESCATEGORIES.InitVars
            End If
        End If
        ' This is Nothing when no relation of this name is present, for example after it has been
        ' removed.
        Me.relationPURCHASESCATEGORIES = Me.Relations("PURCHASESCATEGORIES")
    End Sub
    
    ''' <summary>
    ''' Builds the schema from nothing. It sets the DataSet-level settings, adds the invoice table
    ''' and then the line table, and links them with a foreign key and a relation, both on
    ''' PINVOICENUMBER. It runs from the default constructor and from InitializeDerivedDataSet, in
    ''' both cases between BeginInit and EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' These values are written into the XML and schema output. GetTypedDataSetSchema and
        ' GetTypedTableSchema read Namespace back from a new instance.
        Me.DataSetName = "EgyDataSet2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EgyDataSet2.xsd"
        ' With EnforceConstraints True, the keys, the not-null rules and the foreign key are
        ' checked as each row is added or changed, rather than only when EnforceConstraints is
        ' later switched back on.
        Me.EnforceConstraints = true
        ' This goes through the overridden property, so it writes the private field.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Both tables must be in the DataSet before the foreign key is built, because a foreign
        ' key can only join tables that belong to the same DataSet.
        Me.tablePURCHASES = New PURCHASESDataTable()
        MyBase.Tables.Add(Me.tablePURCHASES)
        Me.tablePURCHASESCATEGORIES = New PURCHASESCATEGORIESDataTable()
        MyBase.Tables.Add(Me.tablePURCHASESCATEGORIES)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        ' The parent key is PINVOICENUMBER, which Constraint2 in PURCHASESDataTable.InitClass
        ' makes unique. The constraint belongs to the line table. A line whose invoice number is
        ' DBNull is accepted with no parent. A non-null number must exist in PURCHASES while
        ' EnforceConstraints is True.
        fkc = New Global.System.Data.ForeignKeyConstraint("PURCHASESCATEGORIES", New Global.System.Data.DataColumn() {Me.tablePURCHASES.PINVOICENUMBERColumn}, New Global.System.Data.DataColumn() {Me.tablePURCHASESCATEGORIES.PINVOICENUMBERColumn})
        ' The constraint is added while both tables are empty, so adding it cannot fail on
        ' existing rows. Its rules are set after the add and still apply to every later change.
        Me.tablePURCHASESCATEGORIES.Constraints.Add(fkc)
        ' With AcceptRejectRule None, AcceptChanges or RejectChanges on an invoice row is not
        ' carried to its line rows. Each table's pending changes must be accepted or rejected
        ' separately.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        ' Deleting an invoice row deletes every line row that carries its invoice number in the
        ' same call. The line table's deleting and deleted events fire for each of those rows.
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        ' Changing an invoice's PINVOICENUMBER writes the new value into every line row that held
        ' the old one, so lines follow their invoice through a renumbering.
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' createConstraints is False because the foreign key with the same name and columns was
        ' added just above. The relation and the constraint must name the same columns. InitVars,
        ' GetPURCHASESCATEGORIESRows and the PURCHASESRow property all find the relation by the
        ' name PURCHASESCATEGORIES, so renaming it breaks them.
        Me.relationPURCHASESCATEGORIES = New Global.System.Data.DataRelation("PURCHASESCATEGORIES", New Global.System.Data.DataColumn() {Me.tablePURCHASES.PINVOICENUMBERColumn}, New Global.System.Data.DataColumn() {Me.tablePURCHASESCATEGORIES.PINVOICENUMBERColumn}, false)
        ' Once added, the relation appears in the invoice table's ChildRelations and in the line
        ' table's ParentRelations, which is where the row classes look it up.
        Me.Relations.Add(Me.relationPURCHASESCATEGORIES)
    End Sub
    
    ''' <summary>
    ''' By naming convention the designer checks for a ShouldSerialize method named after a
    ''' property. Returning False keeps it from writing the PURCHASES property, whose table
    ''' InitClass recreates.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePURCHASES() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same designer convention for the PURCHASESCATEGORIES property, whose table InitClass also
    ''' recreates.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePURCHASESCATEGORIES() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles CollectionChanged from both Tables and Relations. e.Element is not inspected, so
    ''' removing any table or relation, even one outside the typed schema, triggers a full rebind.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' Only removals trigger a rebind. Without it, a removed table or relation would still
            ' be returned by the typed properties after leaving this DataSet. Additions are
            ' ignored, so a table added later under a typed name is picked up only by the next
            ' InitVars call.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Named by the XmlSchemaProviderAttribute on this class, so XmlSerializer calls it to learn
    ''' the XML type of an EgyDataSet2. It returns a type that admits an element from the DataSet's
    ''' namespace, and it puts the full schema into the caller's set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance runs InitClass, so the schema added below is the full typed schema
        ' whatever state other instances are in.
        Dim ds As EgyDataSet2 = New EgyDataSet2()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' Each call builds a new EgyDataSet2 and adds its full schema to the caller's set. The
        ' returned type says only that any element of the DataSet's namespace may appear.
        xs.Add(ds.GetSchemaSerializable)
        ' MinOccurs and MaxOccurs keep their default of 1, so the sequence admits exactly one
        ' element from the DataSet namespace.
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    ''' <summary>
    ''' Signature of the four typed row events on PURCHASESDataTable. Handlers get the table as
    ''' sender and a PURCHASESRowChangeEvent that carries the row already typed, so no cast is
    ''' needed.
    ''' </summary>
    Public Delegate Sub PURCHASESRowChangeEventHandler(ByVal sender As Object, ByVal e As PURCHASESRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the four typed row events on PURCHASESCATEGORIESDataTable, with the line row
    ''' already typed in the event arguments.
    ''' </summary>
    Public Delegate Sub PURCHASESCATEGORIESRowChangeEventHandler(ByVal sender As Object, ByVal e As PURCHASESCATEGORIESRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PURCHASESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields are written by InitClass when the table is built and by InitVars,
        ''' which finds each column by name. A field stays Nothing if no column of that name exists
        ''' when InitVars runs.
        ''' </summary>
        Private columnCODE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Parent key of the relation to the line table. EgyDataSet2.InitClass reads it through
        ''' PINVOICENUMBERColumn for both the foreign key and the relation.
        ''' </summary>
        Private columnPINVOICENUMBER As Global.System.Data.DataColumn
        
        Private columnORDERNUMBER As Global.System.Data.DataColumn
        
        Private columnVENDERNAME As Global.System.Data.DataColumn
        
        Private columnINVOICEDATE As Global.System.Data.DataColumn
        
        Private columnSUBTOTAL As Global.System.Data.DataColumn
        
        Private columnPDISCOUNT As Global.System.Data.DataColumn
        
        Private columnVPDISCOUNT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Nothing in this code sets an Expression on this column. Its value is whatever callers
        ''' store, not something derived from the other amounts.
        ''' </summary>
        Private columnNETINVOICE As Global.System.Data.DataColumn
        
        Private columnPSALES As Global.System.Data.DataColumn
        
        Private columnSALESTAX As Global.System.Data.DataColumn
        
        Private columnPADDITION As Global.System.Data.DataColumn
        
        Private columnADDITIONTAX As Global.System.Data.DataColumn
        
        Private columnPDISCOUNTTAX As Global.System.Data.DataColumn
        
        Private columnCOMINDSTAX As Global.System.Data.DataColumn
        
        Private columnPEGCABBOX As Global.System.Data.DataColumn
        
        Private columnEGCABBOX As Global.System.Data.DataColumn
        
        Private columnSUMTOTALS As Global.System.Data.DataColumn
        
        Private columnWORDCHR As Global.System.Data.DataColumn
        
        Private columnSTAMP As Global.System.Data.DataColumn
        
        Private columnPOTHERADDITION As Global.System.Data.DataColumn
        
        Private columnOTHERADDITION As Global.System.Data.DataColumn
        
        Private columnUSERNAME As Global.System.Data.DataColumn
        
        Private columnREVIEWERNAME As Global.System.Data.DataColumn
        
        Private columnREVIEWDATE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty invoice table with its columns and keys. TableName is set before
        ''' InitClass and must stay PURCHASES, because the DataSet finds the table by that name in
        ''' InitVars and in both deserialization paths.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PURCHASES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty typed shell from a plain table read during deserialization, so that
        ''' Merge can fill it later. Only the table name and table-level settings are taken over.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The source table must belong to a DataSet, because table.DataSet is read without a
            ' check. Settings are copied only where they differ from that DataSet's, so the new
            ' table keeps inheriting the rest from whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, not by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix is copied unconditionally, unlike the three settings above, and
            ' MinimumCapacity below is copied the same way.
            Me.Prefix = table.Prefix
            ' Columns, constraints and rows are not copied here. Merge supplies them afterwards.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows. InitVars then points the column
            ' fields at them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns its cached field without a lookup. EgyDataSet2.InitClass
        ''' and the row classes use these to address columns by object rather than by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE
            End Get
        End Property
        
        ''' <summary>
        ''' EgyDataSet2.InitClass uses this as the parent column of the foreign key and the
        ''' relation, and PURCHASESRow uses it to read and write the invoice number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PINVOICENUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPINVOICENUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORDERNUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERNUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VENDERNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDERNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVOICEDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICEDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VPDISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVPDISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NETINVOICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNETINVOICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSALES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SALESTAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALESTAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PADDITIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPADDITION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDITIONTAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDITIONTAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDISCOUNTTAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDISCOUNTTAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMINDSTAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMINDSTAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PEGCABBOXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPEGCABBOX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EGCABBOXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEGCABBOX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUMTOTALSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMTOTALS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WORDCHRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWORDCHR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STAMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTAMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POTHERADDITIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOTHERADDITION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTHERADDITIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHERADDITION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USERNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSERNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REVIEWERNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREVIEWERNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REVIEWDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREVIEWDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' This counts rows in every state, including rows marked Deleted whose deletion
                ' has not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PURCHASESRow
            Get
                ' The index is a position in Rows, which also holds rows marked Deleted. An index
                ' outside the range throws.
                Return CType(Me.Rows(index),PURCHASESRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base RowChanging event, with the same row and
        ''' action. An exception thrown by a handler propagates out of the call that changed the
        ''' row.
        ''' </summary>
        Public Event PURCHASESRowChanging As PURCHASESRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged once a change has been applied, for example after Rows.Add or
        ''' after an edit ends.
        ''' </summary>
        Public Event PURCHASESRowChanged As PURCHASESRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row's state becomes Deleted, so a handler can still
        ''' read its current values.
        ''' </summary>
        Public Event PURCHASESRowDeleting As PURCHASESRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row is marked Deleted. Reading a column of that row
        ''' then needs DataRowVersion.Original, because the current values are no longer accessible.
        ''' </summary>
        Public Event PURCHASESRowDeleted As PURCHASESRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by NewPURCHASESRow. Rows.Add rejects with an exception a row created
        ''' by another table or one already added, and a row missing CODE or PINVOICENUMBER fails
        ''' the not-null check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPURCHASESRow(ByVal row As PURCHASESRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds an invoice row in one call. Every Double and Date parameter is a
        ''' value type, so this overload stores a number or a date in each of those columns and
        ''' cannot leave them DBNull. For a row with empty amounts, use NewPURCHASESRow, set only
        ''' the wanted properties, and add it with the other overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPURCHASESRow(ByVal CODE As Double, ByVal PINVOICENUMBER As String, ByVal ORDERNUMBER As Double, ByVal VENDERNAME As String, ByVal INVOICEDATE As Date, ByVal SUBTOTAL As Double, ByVal PDISCOUNT As Double, ByVal VPDISCOUNT As Double, ByVal NETINVOICE As Double, ByVal PSALES As Double, ByVal SALESTAX As Double, ByVal PADDITION As Double, ByVal ADDITIONTAX As Double, ByVal PDISCOUNTTAX As Double, ByVal COMINDSTAX As Double, ByVal PEGCABBOX As Double, ByVal EGCABBOX As Double, ByVal SUMTOTALS As Double, ByVal WORDCHR As String, ByVal STAMP As Double, ByVal POTHERADDITION As Double, ByVal OTHERADDITION As Double, ByVal USERNAME As String, ByVal REVIEWERNAME As String, ByVal REVIEWDATE As String) As PURCHASESRow
            ' NewRow builds the row through NewRowFromBuilder, so the cast to PURCHASESRow holds.
            ' The row stays detached until the add below.
            Dim rowPURCHASESRow As PURCHASESRow = CType(Me.NewRow,PURCHASESRow)
            ' Values are matched to columns by position, so this array must list them in the order
            ' InitClass adds them. A value that cannot be converted to its column's type makes the
            ' ItemArray assignment throw. A Nothing invoice number leaves that column DBNull, and
            ' the add below then fails.
            Dim columnValuesArray() As Object = New Object() {CODE, PINVOICENUMBER, ORDERNUMBER, VENDERNAME, INVOICEDATE, SUBTOTAL, PDISCOUNT, VPDISCOUNT, NETINVOICE, PSALES, SALESTAX, PADDITION, ADDITIONTAX, PDISCOUNTTAX, COMINDSTAX, PEGCABBOX, EGCABBOX, SUMTOTALS, WORDCHR, STAMP, POTHERADDITION, OTHERADDITION, USERNAME, REVIEWERNAME, REVIEWDATE}
            rowPURCHASESRow.ItemArray = columnValuesArray
            ' Adding the row checks the constraints. A duplicate invoice number or an empty key
            ' part throws, and the row is not added.
            Me.Rows.Add(rowPURCHASESRow)
            ' The returned row is the one now in Rows, and its RowState is Added until
            ' AcceptChanges is called.
            Return rowPURCHASESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCODEPINVOICENUMBER(ByVal CODE As Double, ByVal PINVOICENUMBER As String) As PURCHASESRow
            ' Both key parts are needed, in primary-key order. The result is Nothing when no row
            ' matches, including when the invoice number exists under a different CODE.
            Return CType(Me.Rows.Find(New Object() {CODE, PINVOICENUMBER}),PURCHASESRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly, so it yields every row in order, including rows marked Deleted
        ''' whose current values cannot be read. Items come out as Object and can be cast to
        ''' PURCHASESRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Returns a copy of the table's structure with no rows. InitVars then binds the copy's
        ''' column fields to the columns the copy holds after the base Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PURCHASESDataTable = CType(MyBase.Clone,PURCHASESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a fresh instance, for example in Clone,
            ' so copies stay PURCHASESDataTable.
            Return New PURCHASESDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name. The collection returns Nothing for an unknown name, so a
        ''' missing column leaves its field Nothing instead of throwing. This runs after Clone,
        ''' after deserialization and from EgyDataSet2.InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnPINVOICENUMBER = MyBase.Columns("PINVOICENUMBER")
            Me.columnORDERNUMBER = MyBase.Columns("ORDERNUMBER")
            Me.columnVENDERNAME = MyBase.Columns("VENDERNAME")
            Me.columnINVOICEDATE = MyBase.Columns("INVOICEDATE")
            Me.columnSUBTOTAL = MyBase.Columns("SUBTOTAL")
            Me.columnPDISCOUNT = MyBase.Columns("PDISCOUNT")
            Me.columnVPDISCOUNT = MyBase.Columns("VPDISCOUNT")
            Me.columnNETINVOICE = MyBase.Columns("NETINVOICE")
            Me.columnPSALES = MyBase.Columns("PSALES")
            Me.columnSALESTAX = MyBase.Columns("SALESTAX")
            Me.columnPADDITION = MyBase.Columns("PADDITION")
            Me.columnADDITIONTAX = MyBase.Columns("ADDITIONTAX")
            Me.columnPDISCOUNTTAX = MyBase.Columns("PDISCOUNTTAX")
            Me.columnCOMINDSTAX = MyBase.Columns("COMINDSTAX")
            Me.columnPEGCABBOX = MyBase.Columns("PEGCABBOX")
            Me.columnEGCABBOX = MyBase.Columns("EGCABBOX")
            Me.columnSUMTOTALS = MyBase.Columns("SUMTOTALS")
            Me.columnWORDCHR = MyBase.Columns("WORDCHR")
            Me.columnSTAMP = MyBase.Columns("STAMP")
            Me.columnPOTHERADDITION = MyBase.Columns("POTHERADDITION")
            Me.columnOTHERADDITION = MyBase.Columns("OTHERADDITION")
            Me.columnUSERNAME = MyBase.Columns("USERNAME")
            Me.columnREVIEWERNAME = MyBase.Columns("REVIEWERNAME")
            Me.columnREVIEWDATE = MyBase.Columns("REVIEWDATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes their ItemArray positions.
            ' AddPURCHASESRow and the ordinal parent lookup in AddPURCHASESCATEGORIESRow both
            ' depend on it.
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnPINVOICENUMBER = New Global.System.Data.DataColumn("PINVOICENUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPINVOICENUMBER)
            Me.columnORDERNUMBER = New Global.System.Data.DataColumn("ORDERNUMBER", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORDERNUMBER)
            Me.columnVENDERNAME = New Global.System.Data.DataColumn("VENDERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDERNAME)
            Me.columnINVOICEDATE = New Global.System.Data.DataColumn("INVOICEDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICEDATE)
            Me.columnSUBTOTAL = New Global.System.Data.DataColumn("SUBTOTAL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBTOTAL)
            Me.columnPDISCOUNT = New Global.System.Data.DataColumn("PDISCOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDISCOUNT)
            Me.columnVPDISCOUNT = New Global.System.Data.DataColumn("VPDISCOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPDISCOUNT)
            Me.columnNETINVOICE = New Global.System.Data.DataColumn("NETINVOICE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETINVOICE)
            Me.columnPSALES = New Global.System.Data.DataColumn("PSALES", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSALES)
            Me.columnSALESTAX = New Global.System.Data.DataColumn("SALESTAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALESTAX)
            Me.columnPADDITION = New Global.System.Data.DataColumn("PADDITION", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPADDITION)
            Me.columnADDITIONTAX = New Global.System.Data.DataColumn("ADDITIONTAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDITIONTAX)
            Me.columnPDISCOUNTTAX = New Global.System.Data.DataColumn("PDISCOUNTTAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDISCOUNTTAX)
            Me.columnCOMINDSTAX = New Global.System.Data.DataColumn("COMINDSTAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMINDSTAX)
            Me.columnPEGCABBOX = New Global.System.Data.DataColumn("PEGCABBOX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEGCABBOX)
            Me.columnEGCABBOX = New Global.System.Data.DataColumn("EGCABBOX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEGCABBOX)
            ' Like every amount column here, SUMTOTALS is a plain stored value with no Expression.
            ' It does not change when SUBTOTAL, the taxes or the discounts change, so callers must
            ' keep it consistent.
            Me.columnSUMTOTALS = New Global.System.Data.DataColumn("SUMTOTALS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMTOTALS)
            Me.columnWORDCHR = New Global.System.Data.DataColumn("WORDCHR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWORDCHR)
            Me.columnSTAMP = New Global.System.Data.DataColumn("STAMP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAMP)
            Me.columnPOTHERADDITION = New Global.System.Data.DataColumn("POTHERADDITION", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOTHERADDITION)
            Me.columnOTHERADDITION = New Global.System.Data.DataColumn("OTHERADDITION", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHERADDITION)
            Me.columnUSERNAME = New Global.System.Data.DataColumn("USERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERNAME)
            Me.columnREVIEWERNAME = New Global.System.Data.DataColumn("REVIEWERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREVIEWERNAME)
            ' REVIEWDATE is stored as text, unlike INVOICEDATE, which is a Date. No date parsing
            ' or range check applies to it.
            Me.columnREVIEWDATE = New Global.System.Data.DataColumn("REVIEWDATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREVIEWDATE)
            ' The primary key is the pair CODE and PINVOICENUMBER, in that order, so Rows.Find and
            ' FindByCODEPINVOICENUMBER need both values. Constraint2 also makes the invoice number
            ' unique on its own, so two invoices can never share a number, even with different
            ' CODE values.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCODE, Me.columnPINVOICENUMBER}, true))
            ' A unique constraint on PINVOICENUMBER alone, not marked primary. The foreign key to
            ' the line table uses this column as its parent key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnPINVOICENUMBER}, false))
            ' Both key columns must hold a value before a row can be added to the table.
            Me.columnCODE.AllowDBNull = false
            Me.columnPINVOICENUMBER.AllowDBNull = false
            ' Adding a second invoice with an existing number, or a row without one, throws when
            ' the row is added, as long as EnforceConstraints is True.
            Me.columnPINVOICENUMBER.Unique = true
            ' A longer string is rejected when assigned; it is not truncated. The other MaxLength
            ' settings below work the same way.
            Me.columnPINVOICENUMBER.MaxLength = 255
            ' Every String column in this table gets the same 255 limit. The numeric and date
            ' columns have no length setting.
            Me.columnVENDERNAME.MaxLength = 255
            Me.columnWORDCHR.MaxLength = 255
            Me.columnUSERNAME.MaxLength = 255
            Me.columnREVIEWERNAME.MaxLength = 255
            Me.columnREVIEWDATE.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Returns a detached row. Until its properties are set every column holds DBNull,
        ''' including CODE and PINVOICENUMBER, so those two must be assigned before AddPURCHASESRow
        ''' accepts the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPURCHASESRow() As PURCHASESRow
            Return CType(Me.NewRow,PURCHASESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a PURCHASESRow. The typed casts in Item, in the
            ' events and in the Add methods rely on this.
            Return New PURCHASESRow(builder)
        End Function
        
        ''' <summary>
        ''' The base class uses this type when it builds row arrays. This is what lets arrays of
        ''' rows from this table, such as Select results, be cast to PURCHASESRow().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PURCHASESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers see the change before
            ' PURCHASESRowChanged fires. The other three overrides use the same order.
            MyBase.OnRowChanged(e)
            RaiseEvent PURCHASESRowChanged(Me, New PURCHASESRowChangeEvent(CType(e.Row,PURCHASESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PURCHASESRowChanging(Me, New PURCHASESRowChangeEvent(CType(e.Row,PURCHASESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PURCHASESRowDeleted(Me, New PURCHASESRowChangeEvent(CType(e.Row,PURCHASESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PURCHASESRowDeleting(Me, New PURCHASESRowChangeEvent(CType(e.Row,PURCHASESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePURCHASESRow(ByVal row As PURCHASESRow)
            ' Rows.Remove takes the row out of the table instead of marking it Deleted, so no
            ' deleted row remains for a later save to act on.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProviderAttribute on this class, so XmlSerializer calls it for a
        ''' PURCHASESDataTable on its own. The returned type accepts a schema part followed by a
        ''' diffgram part, and the whole DataSet schema is added to the caller's set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new EgyDataSet2 is built on every call only to obtain its schema and namespace.
            ' Its tables are not otherwise used.
            Dim ds As EgyDataSet2 = New EgyDataSet2()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Any number of elements from the XML Schema namespace, including none, may appear.
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' MinOccurs 1 with the default maximum makes exactly one diffgram element required
            ' after the schema part.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' These fixed attributes carry the DataSet namespace and the typed table name. The
            ' namespace is read from a new instance, so it always matches the value set in
            ' InitClass.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PURCHASESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PURCHASESCATEGORIESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields of the line table. InitClass sets them, and InitVars refreshes them by
        ''' name in the same way as in PURCHASESDataTable.
        ''' </summary>
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnCODESERIAL As Global.System.Data.DataColumn
        
        Private columnCATEGORYCODE As Global.System.Data.DataColumn
        
        Private columnCATEGORYNAME As Global.System.Data.DataColumn
        
        Private columnUNITPRICE As Global.System.Data.DataColumn
        
        Private columnQUANTITY As Global.System.Data.DataColumn
        
        Private columnDISCOUNT As Global.System.Data.DataColumn
        
        Private columnSUBTOTALS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Child side of the relation to PURCHASES. It allows DBNull, because InitClass does not
        ''' clear AllowDBNull for it.
        ''' </summary>
        Private columnPINVOICENUMBER As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty line table. EgyDataSet2 finds it by the name PURCHASESCATEGORIES, so
        ''' that name must not change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PURCHASESCATEGORIES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same shell-building constructor as the one in PURCHASESDataTable. Only the name and
        ''' table-level settings are taken over, table.DataSet must not be Nothing, and Merge
        ''' supplies the columns and rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The base constructor restores the line table's columns and rows. InitVars then
            ' rebinds the column fields, which the DataSet's binary path depends on.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached field for the auto-increment key column. It is Nothing only if
        ''' InitVars found no CODE column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODESERIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODESERIAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CATEGORYCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORYCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CATEGORYNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORYNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNITPRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNITPRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QUANTITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBTOTALSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBTOTALS
            End Get
        End Property
        
        ''' <summary>
        ''' EgyDataSet2.InitClass uses this as the child column of the foreign key and the relation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PINVOICENUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPINVOICENUMBER
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, so lines marked Deleted but not yet accepted are included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position, with deleted lines included. An index equal to Count or
        ''' greater throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PURCHASESCATEGORIESRow
            Get
                Return CType(Me.Rows(index),PURCHASESCATEGORIESRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events for lines. The four On overrides below raise
        ''' them after the base events.
        ''' </summary>
        Public Event PURCHASESCATEGORIESRowChanging As PURCHASESCATEGORIESRowChangeEventHandler
        
        Public Event PURCHASESCATEGORIESRowChanged As PURCHASESCATEGORIESRowChangeEventHandler
        
        Public Event PURCHASESCATEGORIESRowDeleting As PURCHASESCATEGORIESRowChangeEventHandler
        
        Public Event PURCHASESCATEGORIESRowDeleted As PURCHASESCATEGORIESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPURCHASESCATEGORIESRow(ByVal row As PURCHASESCATEGORIESRow)
            ' Rows.Add enforces the CODE key and the foreign key. A line whose invoice number
            ' matches no invoice throws while EnforceConstraints is True.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Worked case: given an invoice row whose PINVOICENUMBER is A-7, this creates a line,
        ''' copies A-7 from that row into the line's PINVOICENUMBER, and adds the line. CODE keeps
        ''' the auto-increment number that NewRow gave it, so the first line created in a fresh
        ''' table gets 0. The parent argument is required, so this overload cannot create a line
        ''' without an invoice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPURCHASESCATEGORIESRow(ByVal CODESERIAL As String, ByVal CATEGORYCODE As Double, ByVal CATEGORYNAME As String, ByVal UNITPRICE As Double, ByVal QUANTITY As Double, ByVal DISCOUNT As Double, ByVal SUBTOTALS As Double, ByVal parentPURCHASESRowByPURCHASESCATEGORIES As PURCHASESRow) As PURCHASESCATEGORIESRow
            Dim rowPURCHASESCATEGORIESRow As PURCHASESCATEGORIESRow = CType(Me.NewRow,PURCHASESCATEGORIESRow)
            ' CODE is passed as Nothing so the row keeps the value auto-increment gave it. The
            ' invoice number is read from the parent by ordinal 1. That is PINVOICENUMBER only
            ' while it stays the second column added in PURCHASESDataTable.InitClass, and
            ' reordering those columns would silently copy a different value. A Nothing parent
            ' fails here, before any row is added.
            Dim columnValuesArray() As Object = New Object() {Nothing, CODESERIAL, CATEGORYCODE, CATEGORYNAME, UNITPRICE, QUANTITY, DISCOUNT, SUBTOTALS, parentPURCHASESRowByPURCHASESCATEGORIES(1)}
            rowPURCHASESCATEGORIESRow.ItemArray = columnValuesArray
            ' If the parent passed in is not in PURCHASES and no invoice there has the same
            ' number, the copied number matches no invoice and the add fails while
            ' EnforceConstraints is True.
            Me.Rows.Add(rowPURCHASESCATEGORIESRow)
            Return rowPURCHASESCATEGORIESRow
        End Function
        
        ''' <summary>
        ''' CODE is typed Integer here to match the Integer key column, unlike the Double CODE of
        ''' PURCHASESDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCODE(ByVal CODE As Integer) As PURCHASESCATEGORIESRow
            ' The key is the auto-increment CODE alone. The result is Nothing when no line row has
            ' that value.
            Return CType(Me.Rows.Find(New Object() {CODE}),PURCHASESCATEGORIESRow)
        End Function
        
        ''' <summary>
        ''' Behaves like the invoice table's enumerator: every row in Rows, deleted ones included,
        ''' returned as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the structure only, with no rows. InitVars then binds the copy's fields to its
        ''' own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PURCHASESCATEGORIESDataTable = CType(MyBase.Clone,PURCHASESCATEGORIESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Ensures that copies the base class makes of this table are PURCHASESCATEGORIESDataTable
        ''' instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PURCHASESCATEGORIESDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field by name. An absent name leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnCODESERIAL = MyBase.Columns("CODESERIAL")
            Me.columnCATEGORYCODE = MyBase.Columns("CATEGORYCODE")
            Me.columnCATEGORYNAME = MyBase.Columns("CATEGORYNAME")
            Me.columnUNITPRICE = MyBase.Columns("UNITPRICE")
            Me.columnQUANTITY = MyBase.Columns("QUANTITY")
            Me.columnDISCOUNT = MyBase.Columns("DISCOUNT")
            Me.columnSUBTOTALS = MyBase.Columns("SUBTOTALS")
            Me.columnPINVOICENUMBER = MyBase.Columns("PINVOICENUMBER")
        End Sub
        
        ''' <summary>
        ''' Builds the nine columns in the order that AddPURCHASESCATEGORIESRow relies on for its
        ''' ItemArray, then the primary key on CODE.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' CODE is Integer here but Double in PURCHASES. The two CODE columns are not linked.
            ' The tables are joined only through PINVOICENUMBER.
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnCODESERIAL = New Global.System.Data.DataColumn("CODESERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODESERIAL)
            Me.columnCATEGORYCODE = New Global.System.Data.DataColumn("CATEGORYCODE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORYCODE)
            Me.columnCATEGORYNAME = New Global.System.Data.DataColumn("CATEGORYNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORYNAME)
            Me.columnUNITPRICE = New Global.System.Data.DataColumn("UNITPRICE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNITPRICE)
            Me.columnQUANTITY = New Global.System.Data.DataColumn("QUANTITY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITY)
            Me.columnDISCOUNT = New Global.System.Data.DataColumn("DISCOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT)
            ' SUBTOTALS is a stored value, and nothing in this code computes it from UNITPRICE,
            ' QUANTITY or DISCOUNT. With UNITPRICE 2.5 and QUANTITY 4, SUBTOTALS keeps whatever
            ' was assigned and does not become 10.
            Me.columnSUBTOTALS = New Global.System.Data.DataColumn("SUBTOTALS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBTOTALS)
            ' Added last, so its ItemArray position is 8, which matches the last entry in
            ' AddPURCHASESCATEGORIESRow.
            Me.columnPINVOICENUMBER = New Global.System.Data.DataColumn("PINVOICENUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPINVOICENUMBER)
            ' CODE is the primary key. Together with the settings below, every line row added to
            ' the table has a distinct non-null CODE.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCODE}, true))
            ' New line rows get CODE from auto-increment with the default seed and step, since
            ' neither is set here. Values are assigned within this table only.
            Me.columnCODE.AutoIncrement = true
            ' AllowDBNull False and Unique True repeat on the column itself the rules the primary
            ' key already imposes.
            Me.columnCODE.AllowDBNull = false
            Me.columnCODE.Unique = true
            Me.columnCODESERIAL.MaxLength = 255
            Me.columnCATEGORYNAME.MaxLength = 255
            ' Same 255 limit as the parent's PINVOICENUMBER, so any invoice number the parent
            ' accepts also fits here.
            Me.columnPINVOICENUMBER.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Returns a detached line that already holds an auto-increment CODE, because NewRow
        ''' assigns it at creation. A row that is created and then discarded still uses up its
        ''' number. If two rows are created and only the second is added, the table holds CODE 1 and
        ''' 0 is unused.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPURCHASESCATEGORIESRow() As PURCHASESCATEGORIESRow
            Return CType(Me.NewRow,PURCHASESCATEGORIESRow)
        End Function
        
        ''' <summary>
        ''' Every row this table creates is a PURCHASESCATEGORIESRow, so the typed casts in Item, in
        ''' the events and in both Add methods hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PURCHASESCATEGORIESRow(builder)
        End Function
        
        ''' <summary>
        ''' Row arrays built for this table are created with this type. That includes the child-row
        ''' array behind PURCHASESRow.GetPURCHASESCATEGORIESRows, which is why that array cast
        ''' succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PURCHASESCATEGORIESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PURCHASESCATEGORIESRowChanged(Me, New PURCHASESCATEGORIESRowChangeEvent(CType(e.Row,PURCHASESCATEGORIESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PURCHASESCATEGORIESRowChanging(Me, New PURCHASESCATEGORIESRowChangeEvent(CType(e.Row,PURCHASESCATEGORIESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PURCHASESCATEGORIESRowDeleted(Me, New PURCHASESCATEGORIESRowChangeEvent(CType(e.Row,PURCHASESCATEGORIESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PURCHASESCATEGORIESRowDeleting(Me, New PURCHASESCATEGORIESRowChangeEvent(CType(e.Row,PURCHASESCATEGORIESRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removing a line has no effect on its invoice row. The foreign key's rules act only when
        ''' the invoice is deleted or renumbered.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePURCHASESCATEGORIESRow(ByVal row As PURCHASESCATEGORIESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' This has the same layout as PURCHASESDataTable.GetTypedTableSchema. Only the
            ' tableTypeName value differs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' As in the invoice table's version, a new EgyDataSet2 supplies both the full schema
            ' and the namespace value.
            Dim ds As EgyDataSet2 = New EgyDataSet2()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "PURCHASESCATEGORIESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PURCHASESRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed table this row was created by, cached once in the constructor. Every property
        ''' below reads its column objects through it.
        ''' </summary>
        Private tablePURCHASES As PURCHASESDataTable
        
        ''' <summary>
        ''' Friend, and reached from NewRowFromBuilder, so rows come into being through the table's
        ''' NewRow methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The table is cached so each property accessor can reach its column without casting
            ' Me.Table again.
            Me.tablePURCHASES = CType(Me.Table,PURCHASESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As Double
            Get
                ' There is no DBNull guard because the table rejects DBNull in CODE once the row
                ' is added. On a new row that has not been given a value yet, the cast fails with
                ' InvalidCastException instead of StrongTypingException.
                Return CType(Me(Me.tablePURCHASES.CODEColumn),Double)
            End Get
            Set
                Me(Me.tablePURCHASES.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PINVOICENUMBER() As String
            Get
                Return CType(Me(Me.tablePURCHASES.PINVOICENUMBERColumn),String)
            End Get
            Set
                ' On a row already in the table, a number used by another invoice throws
                ' ConstraintException while EnforceConstraints is True.
                Me(Me.tablePURCHASES.PINVOICENUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORDERNUMBER() As Double
            Get
                ' DBNull cannot be cast to Double, so the InvalidCastException is rethrown as
                ' StrongTypingException naming the column. Call IsORDERNUMBERNull first to avoid
                ' it. Every nullable property below follows the same pattern.
                Try 
                    Return CType(Me(Me.tablePURCHASES.ORDERNUMBERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERNUMBER' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.ORDERNUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.VENDERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDERNAME' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.VENDERNAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property type is Date, so assigning Nothing stores the earliest Date value, not
        ''' DBNull. SetINVOICEDATENull is the way to clear it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVOICEDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.INVOICEDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICEDATE' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.INVOICEDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBTOTAL() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.SUBTOTALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBTOTAL' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.SUBTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.PDISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDISCOUNT' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.PDISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VPDISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.VPDISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPDISCOUNT' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.VPDISCOUNTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored net amount. The getter does not recompute it from SUBTOTAL or from
        ''' the discount and tax properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NETINVOICE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.NETINVOICEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NETINVOICE' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.NETINVOICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSALES() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.PSALESColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSALES' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.PSALESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SALESTAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.SALESTAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALESTAX' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.SALESTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PADDITION() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.PADDITIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PADDITION' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.PADDITIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDITIONTAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.ADDITIONTAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDITIONTAX' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.ADDITIONTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDISCOUNTTAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.PDISCOUNTTAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDISCOUNTTAX' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.PDISCOUNTTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMINDSTAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.COMINDSTAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMINDSTAX' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.COMINDSTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PEGCABBOX() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.PEGCABBOXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEGCABBOX' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.PEGCABBOXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EGCABBOX() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.EGCABBOXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EGCABBOX' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.EGCABBOXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUMTOTALS() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.SUMTOTALSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMTOTALS' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.SUMTOTALSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WORDCHR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.WORDCHRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WORDCHR' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.WORDCHRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STAMP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.STAMPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STAMP' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.STAMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POTHERADDITION() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.POTHERADDITIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POTHERADDITION' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.POTHERADDITIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTHERADDITION() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.OTHERADDITIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHERADDITION' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.OTHERADDITIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.USERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USERNAME' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.USERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.REVIEWERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWERNAME' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.REVIEWERNAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text in, text out: any string of up to 255 characters is kept as given. Comparing or
        ''' sorting by this column uses string order, not date order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASES.REVIEWDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWDATE' in table 'PURCHASES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASES.REVIEWDATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null method pairs with the property of the same column, and each Set...Null
        ''' method stores DBNull in it. These pairs exist only for columns that allow DBNull, which
        ''' is why CODE and PINVOICENUMBER have none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsORDERNUMBERNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.ORDERNUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetORDERNUMBERNull()
            ' This stores DBNull. Assigning Nothing through the Double property would instead
            ' store a real zero.
            Me(Me.tablePURCHASES.ORDERNUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVENDERNAMENull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.VENDERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVENDERNAMENull()
            Me(Me.tablePURCHASES.VENDERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINVOICEDATENull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.INVOICEDATEColumn)
        End Function
        
        ''' <summary>
        ''' Clears the date to DBNull. Afterwards IsINVOICEDATENull returns True and reading
        ''' INVOICEDATE throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINVOICEDATENull()
            Me(Me.tablePURCHASES.INVOICEDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBTOTALNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.SUBTOTALColumn)
        End Function
        
        ''' <summary>
        ''' Storing DBNull differs from storing 0. After this call IsSUBTOTALNull is True and
        ''' reading SUBTOTAL throws, whereas after SUBTOTAL = 0 it reads back 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBTOTALNull()
            Me(Me.tablePURCHASES.SUBTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.PDISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPDISCOUNTNull()
            Me(Me.tablePURCHASES.PDISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVPDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.VPDISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVPDISCOUNTNull()
            Me(Me.tablePURCHASES.VPDISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNETINVOICENull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.NETINVOICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNETINVOICENull()
            Me(Me.tablePURCHASES.NETINVOICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSALESNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.PSALESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSALESNull()
            Me(Me.tablePURCHASES.PSALESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSALESTAXNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.SALESTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSALESTAXNull()
            Me(Me.tablePURCHASES.SALESTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPADDITIONNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.PADDITIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPADDITIONNull()
            Me(Me.tablePURCHASES.PADDITIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDITIONTAXNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.ADDITIONTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDITIONTAXNull()
            Me(Me.tablePURCHASES.ADDITIONTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPDISCOUNTTAXNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.PDISCOUNTTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPDISCOUNTTAXNull()
            Me(Me.tablePURCHASES.PDISCOUNTTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOMINDSTAXNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.COMINDSTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOMINDSTAXNull()
            Me(Me.tablePURCHASES.COMINDSTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPEGCABBOXNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.PEGCABBOXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPEGCABBOXNull()
            Me(Me.tablePURCHASES.PEGCABBOXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEGCABBOXNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.EGCABBOXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEGCABBOXNull()
            Me(Me.tablePURCHASES.EGCABBOXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUMTOTALSNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.SUMTOTALSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUMTOTALSNull()
            Me(Me.tablePURCHASES.SUMTOTALSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWORDCHRNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.WORDCHRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWORDCHRNull()
            Me(Me.tablePURCHASES.WORDCHRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTAMPNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.STAMPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTAMPNull()
            Me(Me.tablePURCHASES.STAMPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOTHERADDITIONNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.POTHERADDITIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOTHERADDITIONNull()
            Me(Me.tablePURCHASES.POTHERADDITIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTHERADDITIONNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.OTHERADDITIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTHERADDITIONNull()
            Me(Me.tablePURCHASES.OTHERADDITIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For string columns, DBNull and an empty string are different values. A row holding an
        ''' empty USERNAME gives False here and reads back an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSERNAMENull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.USERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSERNAMENull()
            Me(Me.tablePURCHASES.USERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWERNAMENull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.REVIEWERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWERNAMENull()
            Me(Me.tablePURCHASES.REVIEWERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWDATENull() As Boolean
            Return Me.IsNull(Me.tablePURCHASES.REVIEWDATEColumn)
        End Function
        
        ''' <summary>
        ''' Clears the review date text to DBNull. Reading REVIEWDATE then throws until a new string
        ''' is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWDATENull()
            Me(Me.tablePURCHASES.REVIEWDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Asks the invoice table's child relation of that name for this invoice's line rows. The
        ''' cast to PURCHASESCATEGORIESRow() holds because the line table's GetRowType makes the
        ''' array with that element type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPURCHASESCATEGORIESRows() As PURCHASESCATEGORIESRow()
            ' The result is an empty array, not Nothing, when the invoice has no lines. It depends
            ' on the relation still being present under this name.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("PURCHASESCATEGORIES")),PURCHASESCATEGORIESRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PURCHASESCATEGORIESRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed line table, cached at construction as in PURCHASESRow.
        ''' </summary>
        Private tablePURCHASESCATEGORIES As PURCHASESCATEGORIESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The table is cached for the same reason as in PURCHASESRow. All column access below
            ' goes through it.
            Me.tablePURCHASESCATEGORIES = CType(Me.Table,PURCHASESCATEGORIESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As Integer
            Get
                ' CODE gets its auto-increment value when the row is created, so this getter needs
                ' no DBNull guard.
                Return CType(Me(Me.tablePURCHASESCATEGORIES.CODEColumn),Integer)
            End Get
            Set
                ' Assigning CODE by hand replaces the auto-increment value. A value already used
                ' by another line in the table throws ConstraintException while EnforceConstraints
                ' is True.
                Me(Me.tablePURCHASESCATEGORIES.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODESERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASESCATEGORIES.CODESERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODESERIAL' in table 'PURCHASESCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASESCATEGORIES.CODESERIALColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Double with no key or relation behind it in this code, so it is not checked against
        ''' any other table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORYCODE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASESCATEGORIES.CATEGORYCODEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORYCODE' in table 'PURCHASESCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASESCATEGORIES.CATEGORYCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORYNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASESCATEGORIES.CATEGORYNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORYNAME' in table 'PURCHASESCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASESCATEGORIES.CATEGORYNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNITPRICE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASESCATEGORIES.UNITPRICEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNITPRICE' in table 'PURCHASESCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASESCATEGORIES.UNITPRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITY() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASESCATEGORIES.QUANTITYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUANTITY' in table 'PURCHASESCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASESCATEGORIES.QUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASESCATEGORIES.DISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT' in table 'PURCHASESCATEGORIES' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASESCATEGORIES.DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBTOTALS() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePURCHASESCATEGORIES.SUBTOTALSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBTOTALS' in table 'PURCHASESCATEGORIES' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePURCHASESCATEGORIES.SUBTOTALSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PINVOICENUMBER() As String
            Get
                Try 
                    ' A line row may have a DBNull invoice number, meaning it belongs to no
                    ' invoice. The foreign key allows that.
                    Return CType(Me(Me.tablePURCHASESCATEGORIES.PINVOICENUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PINVOICENUMBER' in table 'PURCHASESCATEGORIES' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                ' On a line already in the table, a number that matches no invoice throws
                ' InvalidConstraintException while EnforceConstraints is True. Assigning a
                ' matching number links the line to that invoice, the same as setting PURCHASESRow
                ' to it.
                Me(Me.tablePURCHASESCATEGORIES.PINVOICENUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PURCHASESRow() As PURCHASESRow
            Get
                ' The relation is looked up by name on every call. The result is Nothing when this
                ' line's PINVOICENUMBER is DBNull or matches no invoice.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PURCHASESCATEGORIES")),PURCHASESRow)
            End Get
            Set
                ' Setting a parent copies its PINVOICENUMBER into this row. Setting Nothing clears
                ' the link by making the column DBNull.
                Me.SetParentRow(value, Me.Table.ParentRelations("PURCHASESCATEGORIES"))
            End Set
        End Property
        
        ''' <summary>
        ''' Is...Null and Set...Null exist for every line column except CODE, the only line column
        ''' that forbids DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODESERIALNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASESCATEGORIES.CODESERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODESERIALNull()
            Me(Me.tablePURCHASESCATEGORIES.CODESERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCATEGORYCODENull() As Boolean
            Return Me.IsNull(Me.tablePURCHASESCATEGORIES.CATEGORYCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCATEGORYCODENull()
            Me(Me.tablePURCHASESCATEGORIES.CATEGORYCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCATEGORYNAMENull() As Boolean
            Return Me.IsNull(Me.tablePURCHASESCATEGORIES.CATEGORYNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCATEGORYNAMENull()
            Me(Me.tablePURCHASESCATEGORIES.CATEGORYNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUNITPRICENull() As Boolean
            Return Me.IsNull(Me.tablePURCHASESCATEGORIES.UNITPRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUNITPRICENull()
            Me(Me.tablePURCHASESCATEGORIES.UNITPRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means no quantity was stored, which is different from a quantity of 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQUANTITYNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASESCATEGORIES.QUANTITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQUANTITYNull()
            Me(Me.tablePURCHASESCATEGORIES.QUANTITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASESCATEGORIES.DISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCOUNTNull()
            Me(Me.tablePURCHASESCATEGORIES.DISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBTOTALSNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASESCATEGORIES.SUBTOTALSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBTOTALSNull()
            Me(Me.tablePURCHASESCATEGORIES.SUBTOTALSColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means the line belongs to no invoice: PURCHASESRow returns Nothing, and no
        ''' invoice's GetPURCHASESCATEGORIESRows includes the line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPINVOICENUMBERNull() As Boolean
            Return Me.IsNull(Me.tablePURCHASESCATEGORIES.PINVOICENUMBERColumn)
        End Function
        
        ''' <summary>
        ''' Detaching a line this way also takes it out of reach of the cascade rules. Deleting or
        ''' renumbering its former invoice no longer touches it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPINVOICENUMBERNull()
            Me(Me.tablePURCHASESCATEGORIES.PINVOICENUMBERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PURCHASESRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event is about, as the table raised it. It is set only in the constructor.
        ''' </summary>
        Private eventRow As PURCHASESRow
        
        ''' <summary>
        ''' What happened to the row, copied from the base event arguments. For example, it is Add
        ''' when a row joins the table and Delete in the deleting and deleted events.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PURCHASESRow, ByVal action As Global.System.Data.DataRowAction)
            ' The row and action are stored exactly as passed. The row is not copied, so handlers
            ' see its live values.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Needs no cast, because the table passes the row already typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PURCHASESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets one handler serve several kinds of change by comparing with DataRowAction values
        ''' such as Add, Change, Delete, Commit or Rollback.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PURCHASESCATEGORIESRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row of a line event. It is set once in the constructor and exposed through Row.
        ''' </summary>
        Private eventRow As PURCHASESCATEGORIESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action as passed, mirroring PURCHASESRowChangeEvent. Nothing is
        ''' validated, so a Nothing row is kept as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PURCHASESCATEGORIESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The line row the event concerns, typed so that a handler can read fields such as
        ''' PINVOICENUMBER without a cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PURCHASESCATEGORIESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The base DataRowAction, passed through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
