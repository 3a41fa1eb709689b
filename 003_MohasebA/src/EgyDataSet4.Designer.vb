'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EgyDataSet4"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class EgyDataSet4
    Inherits Global.System.Data.DataSet
    
    Private tableSALES As SALESDataTable
    
    Private tableSALESCATEGORIES As SALESCATEGORIESDataTable
    
    Private relationSALESSALESCATEGORIES As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("SALES")) Is Nothing) Then
                MyBase.Tables.Add(New SALESDataTable(ds.Tables("SALES")))
            End If
            If (Not (ds.Tables("SALESCATEGORIES")) Is Nothing) Then
                MyBase.Tables.Add(New SALESCATEGORIESDataTable(ds.Tables("SALESCATEGORIES")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SALES() As SALESDataTable
        Get
            Return Me.tableSALES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SALESCATEGORIES() As SALESCATEGORIESDataTable
        Get
            Return Me.tableSALESCATEGORIES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As EgyDataSet4 = CType(MyBase.Clone,EgyDataSet4)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("SALES")) Is Nothing) Then
                MyBase.Tables.Add(New SALESDataTable(ds.Tables("SALES")))
            End If
            If (Not (ds.Tables("SALESCATEGORIES")) Is Nothing) Then
                MyBase.Tables.Add(New SALESCATEGORIESDataTable(ds.Tables("SALESCATEGORIES")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSALES = CType(MyBase.Tables("SALES"),SALESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSALES) Is Nothing) Then
                Me.tableSALES.InitVars
            End If
        End If
        Me.tableSALESCATEGORIES = CType(MyBase.Tables("SALESCATEGORIES"),SALESCATEGORIESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSALESCATEGORIES) Is Nothing) Then
                Me.tableSALESCATEGORIES.InitVars
            End If
        End If
        Me.relationSALESSALESCATEGORIES = Me.Relations("SALESSALESCATEGORIES")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "EgyDataSet4"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EgyDataSet4.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSALES = New SALESDataTable()
        MyBase.Tables.Add(Me.tableSALES)
        Me.tableSALESCATEGORIES = New SALESCATEGORIESDataTable()
        MyBase.Tables.Add(Me.tableSALESCATEGORIES)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("SALESSALESCATEGORIES", New Global.System.Data.DataColumn() {Me.tableSALES.SINVOICENUMBERColumn}, New Global.System.Data.DataColumn() {Me.tableSALESCATEGORIES.SINVOICENUMBERColumn})
        Me.tableSALESCATEGORIES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationSALESSALESCATEGORIES = New Global.System.Data.DataRelation("SALESSALESCATEGORIES", New Global.System.Data.DataColumn() {Me.tableSALES.SINVOICENUMBERColumn}, New Global.System.Data.DataColumn() {Me.tableSALESCATEGORIES.SINVOICENUMBERColumn}, false)
        Me.Relations.Add(Me.relationSALESSALESCATEGORIES)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSALES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSALESCATEGORIES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As EgyDataSet4 = New EgyDataSet4()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub SALESRowChangeEventHandler(ByVal sender As Object, ByVal e As SALESRowChangeEvent)
    
    Public Delegate Sub SALESCATEGORIESRowChangeEventHandler(ByVal sender As Object, ByVal e As SALESCATEGORIESRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SALESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnSINVOICENUMBER As Global.System.Data.DataColumn
        
        Private columnORDERNUMBER As Global.System.Data.DataColumn
        
        Private columnCUSTOMERNAME As Global.System.Data.DataColumn
        
        Private columnINVOICEDATE As Global.System.Data.DataColumn
        
        Private columnSUBTOTAL As Global.System.Data.DataColumn
        
        Private columnPDISCOUNT As Global.System.Data.DataColumn
        
        Private columnVPDISCOUNT As Global.System.Data.DataColumn
        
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
        
        Private columnSALESEMPLOYEES As Global.System.Data.DataColumn
        
        Private columnUSERNAME As Global.System.Data.DataColumn
        
        Private columnREVIEWERNAME As Global.System.Data.DataColumn
        
        Private columnREVIEWDATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SALES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SINVOICENUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSINVOICENUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORDERNUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERNUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMERNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMERNAME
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
        Public ReadOnly Property SALESEMPLOYEESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALESEMPLOYEES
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
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SALESRow
            Get
                Return CType(Me.Rows(index),SALESRow)
            End Get
        End Property
        
        Public Event SALESRowChanging As SALESRowChangeEventHandler
        
        Public Event SALESRowChanged As SALESRowChangeEventHandler
        
        Public Event SALESRowDeleting As SALESRowChangeEventHandler
        
        Public Event SALESRowDeleted As SALESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSALESRow(ByVal row As SALESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSALESRow( _
                    ByVal CODE As Double,  _
                    ByVal SINVOICENUMBER As String,  _
                    ByVal ORDERNUMBER As Double,  _
                    ByVal CUSTOMERNAME As String,  _
                    ByVal INVOICEDATE As Date,  _
                    ByVal SUBTOTAL As Double,  _
                    ByVal PDISCOUNT As Double,  _
                    ByVal VPDISCOUNT As Double,  _
                    ByVal NETINVOICE As Double,  _
                    ByVal PSALES As Double,  _
                    ByVal SALESTAX As Double,  _
                    ByVal PADDITION As Double,  _
                    ByVal ADDITIONTAX As Double,  _
                    ByVal PDISCOUNTTAX As Double,  _
                    ByVal COMINDSTAX As Double,  _
                    ByVal PEGCABBOX As Double,  _
                    ByVal EGCABBOX As Double,  _
                    ByVal SUMTOTALS As Double,  _
                    ByVal WORDCHR As String,  _
                    ByVal STAMP As Double,  _
                    ByVal POTHERADDITION As Double,  _
                    ByVal OTHERADDITION As Double,  _
                    ByVal SALESEMPLOYEES As String,  _
                    ByVal USERNAME As String,  _
                    ByVal REVIEWERNAME As String,  _
                    ByVal REVIEWDATE As String) As SALESRow
            Dim rowSALESRow As SALESRow = CType(Me.NewRow,SALESRow)
            Dim columnValuesArray() As Object = New Object() {CODE, SINVOICENUMBER, ORDERNUMBER, CUSTOMERNAME, INVOICEDATE, SUBTOTAL, PDISCOUNT, VPDISCOUNT, NETINVOICE, PSALES, SALESTAX, PADDITION, ADDITIONTAX, PDISCOUNTTAX, COMINDSTAX, PEGCABBOX, EGCABBOX, SUMTOTALS, WORDCHR, STAMP, POTHERADDITION, OTHERADDITION, SALESEMPLOYEES, USERNAME, REVIEWERNAME, REVIEWDATE}
            rowSALESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSALESRow)
            Return rowSALESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCODESINVOICENUMBER(ByVal CODE As Double, ByVal SINVOICENUMBER As String) As SALESRow
            Return CType(Me.Rows.Find(New Object() {CODE, SINVOICENUMBER}),SALESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SALESDataTable = CType(MyBase.Clone,SALESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SALESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnSINVOICENUMBER = MyBase.Columns("SINVOICENUMBER")
            Me.columnORDERNUMBER = MyBase.Columns("ORDERNUMBER")
            Me.columnCUSTOMERNAME = MyBase.Columns("CUSTOMERNAME")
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
            Me.columnSALESEMPLOYEES = MyBase.Columns("SALESEMPLOYEES")
            Me.columnUSERNAME = MyBase.Columns("USERNAME")
            Me.columnREVIEWERNAME = MyBase.Columns("REVIEWERNAME")
            Me.columnREVIEWDATE = MyBase.Columns("REVIEWDATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnSINVOICENUMBER = New Global.System.Data.DataColumn("SINVOICENUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSINVOICENUMBER)
            Me.columnORDERNUMBER = New Global.System.Data.DataColumn("ORDERNUMBER", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORDERNUMBER)
            Me.columnCUSTOMERNAME = New Global.System.Data.DataColumn("CUSTOMERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMERNAME)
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
            Me.columnSALESEMPLOYEES = New Global.System.Data.DataColumn("SALESEMPLOYEES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALESEMPLOYEES)
            Me.columnUSERNAME = New Global.System.Data.DataColumn("USERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERNAME)
            Me.columnREVIEWERNAME = New Global.System.Data.DataColumn("REVIEWERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREVIEWERNAME)
            Me.columnREVIEWDATE = New Global.System.Data.DataColumn("REVIEWDATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREVIEWDATE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCODE, Me.columnSINVOICENUMBER}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnSINVOICENUMBER}, false))
            Me.columnCODE.AllowDBNull = false
            Me.columnSINVOICENUMBER.AllowDBNull = false
            Me.columnSINVOICENUMBER.Unique = true
            Me.columnSINVOICENUMBER.MaxLength = 255
            Me.columnCUSTOMERNAME.MaxLength = 255
            Me.columnWORDCHR.MaxLength = 255
            Me.columnSALESEMPLOYEES.MaxLength = 255
            Me.columnUSERNAME.MaxLength = 255
            Me.columnREVIEWERNAME.MaxLength = 255
            Me.columnREVIEWDATE.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSALESRow() As SALESRow
            Return CType(Me.NewRow,SALESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SALESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SALESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SALESRowChanged(Me, New SALESRowChangeEvent(CType(e.Row,SALESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SALESRowChanging(Me, New SALESRowChangeEvent(CType(e.Row,SALESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SALESRowDeleted(Me, New SALESRowChangeEvent(CType(e.Row,SALESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SALESRowDeleting(Me, New SALESRowChangeEvent(CType(e.Row,SALESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSALESRow(ByVal row As SALESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EgyDataSet4 = New EgyDataSet4()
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
            attribute2.FixedValue = "SALESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SALESCATEGORIESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnCODESERIAL As Global.System.Data.DataColumn
        
        Private columnCATEGORYCODE As Global.System.Data.DataColumn
        
        Private columnCATEGORYNAME As Global.System.Data.DataColumn
        
        Private columnUNITPRICE As Global.System.Data.DataColumn
        
        Private columnQUANTITY As Global.System.Data.DataColumn
        
        Private columnDISCOUNT As Global.System.Data.DataColumn
        
        Private columnSUBTOTALS As Global.System.Data.DataColumn
        
        Private columnSINVOICENUMBER As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SALESCATEGORIES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
            Me.InitVars
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SINVOICENUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSINVOICENUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SALESCATEGORIESRow
            Get
                Return CType(Me.Rows(index),SALESCATEGORIESRow)
            End Get
        End Property
        
        Public Event SALESCATEGORIESRowChanging As SALESCATEGORIESRowChangeEventHandler
        
        Public Event SALESCATEGORIESRowChanged As SALESCATEGORIESRowChangeEventHandler
        
        Public Event SALESCATEGORIESRowDeleting As SALESCATEGORIESRowChangeEventHandler
        
        Public Event SALESCATEGORIESRowDeleted As SALESCATEGORIESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSALESCATEGORIESRow(ByVal row As SALESCATEGORIESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSALESCATEGORIESRow( _
                    ByVal CODESERIAL As String,  _
                    ByVal CATEGORYCODE As Double,  _
                    ByVal CATEGORYNAME As String,  _
                    ByVal UNITPRICE As Double,  _
                    ByVal QUANTITY As Double,  _
                    ByVal DISCOUNT As Double,  _
                    ByVal SUBTOTALS As Double,  _
                    ByVal parentSALESRowBySALESSALESCATEGORIES As SALESRow) As SALESCATEGORIESRow
            Dim rowSALESCATEGORIESRow As SALESCATEGORIESRow = CType(Me.NewRow,SALESCATEGORIESRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CODESERIAL, CATEGORYCODE, CATEGORYNAME, UNITPRICE, QUANTITY, DISCOUNT, SUBTOTALS, parentSALESRowBySALESSALESCATEGORIES(1)}
            rowSALESCATEGORIESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSALESCATEGORIESRow)
            Return rowSALESCATEGORIESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCODE(ByVal CODE As Integer) As SALESCATEGORIESRow
            Return CType(Me.Rows.Find(New Object() {CODE}),SALESCATEGORIESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SALESCATEGORIESDataTable = CType(MyBase.Clone,SALESCATEGORIESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SALESCATEGORIESDataTable()
        End Function
        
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
            Me.columnSINVOICENUMBER = MyBase.Columns("SINVOICENUMBER")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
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
            Me.columnSUBTOTALS = New Global.System.Data.DataColumn("SUBTOTALS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBTOTALS)
            Me.columnSINVOICENUMBER = New Global.System.Data.DataColumn("SINVOICENUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSINVOICENUMBER)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCODE}, true))
            Me.columnCODE.AutoIncrement = true
            Me.columnCODE.AllowDBNull = false
            Me.columnCODE.Unique = true
            Me.columnCODESERIAL.MaxLength = 255
            Me.columnCATEGORYNAME.MaxLength = 255
            Me.columnSINVOICENUMBER.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSALESCATEGORIESRow() As SALESCATEGORIESRow
            Return CType(Me.NewRow,SALESCATEGORIESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SALESCATEGORIESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SALESCATEGORIESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SALESCATEGORIESRowChanged(Me, New SALESCATEGORIESRowChangeEvent(CType(e.Row,SALESCATEGORIESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SALESCATEGORIESRowChanging(Me, New SALESCATEGORIESRowChangeEvent(CType(e.Row,SALESCATEGORIESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SALESCATEGORIESRowDeleted(Me, New SALESCATEGORIESRowChangeEvent(CType(e.Row,SALESCATEGORIESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SALESCATEGORIESRowDeleting(Me, New SALESCATEGORIESRowChangeEvent(CType(e.Row,SALESCATEGORIESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSALESCATEGORIESRow(ByVal row As SALESCATEGORIESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EgyDataSet4 = New EgyDataSet4()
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
            attribute2.FixedValue = "SALESCATEGORIESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SALESRow
        Inherits Global.System.Data.DataRow
        
        Private tableSALES As SALESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSALES = CType(Me.Table,SALESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As Double
            Get
                Return CType(Me(Me.tableSALES.CODEColumn),Double)
            End Get
            Set
                Me(Me.tableSALES.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SINVOICENUMBER() As String
            Get
                Return CType(Me(Me.tableSALES.SINVOICENUMBERColumn),String)
            End Get
            Set
                Me(Me.tableSALES.SINVOICENUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORDERNUMBER() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.ORDERNUMBERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERNUMBER' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.ORDERNUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALES.CUSTOMERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMERNAME' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.CUSTOMERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVOICEDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSALES.INVOICEDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICEDATE' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.INVOICEDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBTOTAL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.SUBTOTALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBTOTAL' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.SUBTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.PDISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDISCOUNT' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.PDISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VPDISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.VPDISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPDISCOUNT' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.VPDISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NETINVOICE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.NETINVOICEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NETINVOICE' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.NETINVOICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSALES() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.PSALESColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSALES' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.PSALESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SALESTAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.SALESTAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALESTAX' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.SALESTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PADDITION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.PADDITIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PADDITION' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.PADDITIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDITIONTAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.ADDITIONTAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDITIONTAX' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.ADDITIONTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDISCOUNTTAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.PDISCOUNTTAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDISCOUNTTAX' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.PDISCOUNTTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMINDSTAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.COMINDSTAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMINDSTAX' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.COMINDSTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PEGCABBOX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.PEGCABBOXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PEGCABBOX' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.PEGCABBOXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EGCABBOX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.EGCABBOXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EGCABBOX' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.EGCABBOXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUMTOTALS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.SUMTOTALSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMTOTALS' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.SUMTOTALSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WORDCHR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALES.WORDCHRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WORDCHR' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.WORDCHRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STAMP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.STAMPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STAMP' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.STAMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POTHERADDITION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.POTHERADDITIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POTHERADDITION' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.POTHERADDITIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTHERADDITION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALES.OTHERADDITIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHERADDITION' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.OTHERADDITIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SALESEMPLOYEES() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALES.SALESEMPLOYEESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALESEMPLOYEES' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.SALESEMPLOYEESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALES.USERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USERNAME' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.USERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALES.REVIEWERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWERNAME' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.REVIEWERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALES.REVIEWDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWDATE' in table 'SALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALES.REVIEWDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsORDERNUMBERNull() As Boolean
            Return Me.IsNull(Me.tableSALES.ORDERNUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetORDERNUMBERNull()
            Me(Me.tableSALES.ORDERNUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTOMERNAMENull() As Boolean
            Return Me.IsNull(Me.tableSALES.CUSTOMERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMERNAMENull()
            Me(Me.tableSALES.CUSTOMERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINVOICEDATENull() As Boolean
            Return Me.IsNull(Me.tableSALES.INVOICEDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINVOICEDATENull()
            Me(Me.tableSALES.INVOICEDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBTOTALNull() As Boolean
            Return Me.IsNull(Me.tableSALES.SUBTOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBTOTALNull()
            Me(Me.tableSALES.SUBTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSALES.PDISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPDISCOUNTNull()
            Me(Me.tableSALES.PDISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVPDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSALES.VPDISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVPDISCOUNTNull()
            Me(Me.tableSALES.VPDISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNETINVOICENull() As Boolean
            Return Me.IsNull(Me.tableSALES.NETINVOICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNETINVOICENull()
            Me(Me.tableSALES.NETINVOICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSALESNull() As Boolean
            Return Me.IsNull(Me.tableSALES.PSALESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSALESNull()
            Me(Me.tableSALES.PSALESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSALESTAXNull() As Boolean
            Return Me.IsNull(Me.tableSALES.SALESTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSALESTAXNull()
            Me(Me.tableSALES.SALESTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPADDITIONNull() As Boolean
            Return Me.IsNull(Me.tableSALES.PADDITIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPADDITIONNull()
            Me(Me.tableSALES.PADDITIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDITIONTAXNull() As Boolean
            Return Me.IsNull(Me.tableSALES.ADDITIONTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDITIONTAXNull()
            Me(Me.tableSALES.ADDITIONTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPDISCOUNTTAXNull() As Boolean
            Return Me.IsNull(Me.tableSALES.PDISCOUNTTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPDISCOUNTTAXNull()
            Me(Me.tableSALES.PDISCOUNTTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOMINDSTAXNull() As Boolean
            Return Me.IsNull(Me.tableSALES.COMINDSTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOMINDSTAXNull()
            Me(Me.tableSALES.COMINDSTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPEGCABBOXNull() As Boolean
            Return Me.IsNull(Me.tableSALES.PEGCABBOXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPEGCABBOXNull()
            Me(Me.tableSALES.PEGCABBOXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEGCABBOXNull() As Boolean
            Return Me.IsNull(Me.tableSALES.EGCABBOXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEGCABBOXNull()
            Me(Me.tableSALES.EGCABBOXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUMTOTALSNull() As Boolean
            Return Me.IsNull(Me.tableSALES.SUMTOTALSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUMTOTALSNull()
            Me(Me.tableSALES.SUMTOTALSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWORDCHRNull() As Boolean
            Return Me.IsNull(Me.tableSALES.WORDCHRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWORDCHRNull()
            Me(Me.tableSALES.WORDCHRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTAMPNull() As Boolean
            Return Me.IsNull(Me.tableSALES.STAMPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTAMPNull()
            Me(Me.tableSALES.STAMPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOTHERADDITIONNull() As Boolean
            Return Me.IsNull(Me.tableSALES.POTHERADDITIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOTHERADDITIONNull()
            Me(Me.tableSALES.POTHERADDITIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTHERADDITIONNull() As Boolean
            Return Me.IsNull(Me.tableSALES.OTHERADDITIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTHERADDITIONNull()
            Me(Me.tableSALES.OTHERADDITIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSALESEMPLOYEESNull() As Boolean
            Return Me.IsNull(Me.tableSALES.SALESEMPLOYEESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSALESEMPLOYEESNull()
            Me(Me.tableSALES.SALESEMPLOYEESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSERNAMENull() As Boolean
            Return Me.IsNull(Me.tableSALES.USERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSERNAMENull()
            Me(Me.tableSALES.USERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWERNAMENull() As Boolean
            Return Me.IsNull(Me.tableSALES.REVIEWERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWERNAMENull()
            Me(Me.tableSALES.REVIEWERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWDATENull() As Boolean
            Return Me.IsNull(Me.tableSALES.REVIEWDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWDATENull()
            Me(Me.tableSALES.REVIEWDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSALESCATEGORIESRows() As SALESCATEGORIESRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("SALESSALESCATEGORIES")),SALESCATEGORIESRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SALESCATEGORIESRow
        Inherits Global.System.Data.DataRow
        
        Private tableSALESCATEGORIES As SALESCATEGORIESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSALESCATEGORIES = CType(Me.Table,SALESCATEGORIESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As Integer
            Get
                Return CType(Me(Me.tableSALESCATEGORIES.CODEColumn),Integer)
            End Get
            Set
                Me(Me.tableSALESCATEGORIES.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODESERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESCATEGORIES.CODESERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODESERIAL' in table 'SALESCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESCATEGORIES.CODESERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORYCODE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALESCATEGORIES.CATEGORYCODEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORYCODE' in table 'SALESCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESCATEGORIES.CATEGORYCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORYNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESCATEGORIES.CATEGORYNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORYNAME' in table 'SALESCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESCATEGORIES.CATEGORYNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNITPRICE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALESCATEGORIES.UNITPRICEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNITPRICE' in table 'SALESCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESCATEGORIES.UNITPRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALESCATEGORIES.QUANTITYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUANTITY' in table 'SALESCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESCATEGORIES.QUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALESCATEGORIES.DISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT' in table 'SALESCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESCATEGORIES.DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBTOTALS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSALESCATEGORIES.SUBTOTALSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBTOTALS' in table 'SALESCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESCATEGORIES.SUBTOTALSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SINVOICENUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESCATEGORIES.SINVOICENUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SINVOICENUMBER' in table 'SALESCATEGORIES' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESCATEGORIES.SINVOICENUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SALESRow() As SALESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SALESSALESCATEGORIES")),SALESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("SALESSALESCATEGORIES"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODESERIALNull() As Boolean
            Return Me.IsNull(Me.tableSALESCATEGORIES.CODESERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODESERIALNull()
            Me(Me.tableSALESCATEGORIES.CODESERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCATEGORYCODENull() As Boolean
            Return Me.IsNull(Me.tableSALESCATEGORIES.CATEGORYCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCATEGORYCODENull()
            Me(Me.tableSALESCATEGORIES.CATEGORYCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCATEGORYNAMENull() As Boolean
            Return Me.IsNull(Me.tableSALESCATEGORIES.CATEGORYNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCATEGORYNAMENull()
            Me(Me.tableSALESCATEGORIES.CATEGORYNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUNITPRICENull() As Boolean
            Return Me.IsNull(Me.tableSALESCATEGORIES.UNITPRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUNITPRICENull()
            Me(Me.tableSALESCATEGORIES.UNITPRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQUANTITYNull() As Boolean
            Return Me.IsNull(Me.tableSALESCATEGORIES.QUANTITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQUANTITYNull()
            Me(Me.tableSALESCATEGORIES.QUANTITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSALESCATEGORIES.DISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCOUNTNull()
            Me(Me.tableSALESCATEGORIES.DISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBTOTALSNull() As Boolean
            Return Me.IsNull(Me.tableSALESCATEGORIES.SUBTOTALSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBTOTALSNull()
            Me(Me.tableSALESCATEGORIES.SUBTOTALSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSINVOICENUMBERNull() As Boolean
            Return Me.IsNull(Me.tableSALESCATEGORIES.SINVOICENUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSINVOICENUMBERNull()
            Me(Me.tableSALESCATEGORIES.SINVOICENUMBERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SALESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SALESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SALESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SALESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Public Class SALESCATEGORIESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SALESCATEGORIESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SALESCATEGORIESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SALESCATEGORIESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
