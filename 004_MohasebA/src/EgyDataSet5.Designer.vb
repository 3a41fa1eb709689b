'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EgyDataSet5"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class EgyDataSet5
    Inherits Global.System.Data.DataSet
    
    Private tableLETTEROFCREDITS As LETTEROFCREDITSDataTable
    
    Private tableLETTEROFCREDITSCATEGORIES As LETTEROFCREDITSCATEGORIESDataTable
    
    Private relationLETTEROFCREDITSLOCCATEGORIES As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("LETTEROFCREDITS")) Is Nothing) Then
                MyBase.Tables.Add(New LETTEROFCREDITSDataTable(ds.Tables("LETTEROFCREDITS")))
            End If
            If (Not (ds.Tables("LETTEROFCREDITSCATEGORIES")) Is Nothing) Then
                MyBase.Tables.Add(New LETTEROFCREDITSCATEGORIESDataTable(ds.Tables("LETTEROFCREDITSCATEGORIES")))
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
    Public ReadOnly Property LETTEROFCREDITS() As LETTEROFCREDITSDataTable
        Get
            Return Me.tableLETTEROFCREDITS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LETTEROFCREDITSCATEGORIES() As LETTEROFCREDITSCATEGORIESDataTable
        Get
            Return Me.tableLETTEROFCREDITSCATEGORIES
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
        Dim cln As EgyDataSet5 = CType(MyBase.Clone,EgyDataSet5)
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
            If (Not (ds.Tables("LETTEROFCREDITS")) Is Nothing) Then
                MyBase.Tables.Add(New LETTEROFCREDITSDataTable(ds.Tables("LETTEROFCREDITS")))
            End If
            If (Not (ds.Tables("LETTEROFCREDITSCATEGORIES")) Is Nothing) Then
                MyBase.Tables.Add(New LETTEROFCREDITSCATEGORIESDataTable(ds.Tables("LETTEROFCREDITSCATEGORIES")))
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
        Me.tableLETTEROFCREDITS = CType(MyBase.Tables("LETTEROFCREDITS"),LETTEROFCREDITSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLETTEROFCREDITS) Is Nothing) Then
                Me.tableLETTEROFCREDITS.InitVars
            End If
        End If
        Me.tableLETTEROFCREDITSCATEGORIES = CType(MyBase.Tables("LETTEROFCREDITSCATEGORIES"),LETTEROFCREDITSCATEGORIESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLETTEROFCREDITSCATEGORIES) Is Nothing) Then
                Me.tableLETTEROFCREDITSCATEGORIES.InitVars
            End If
        End If
        Me.relationLETTEROFCREDITSLOCCATEGORIES = Me.Relations("LETTEROFCREDITSLOCCATEGORIES")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "EgyDataSet5"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EgyDataSet5.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableLETTEROFCREDITS = New LETTEROFCREDITSDataTable()
        MyBase.Tables.Add(Me.tableLETTEROFCREDITS)
        Me.tableLETTEROFCREDITSCATEGORIES = New LETTEROFCREDITSCATEGORIESDataTable()
        MyBase.Tables.Add(Me.tableLETTEROFCREDITSCATEGORIES)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("LETTEROFCREDITSLOCCATEGORIES", New Global.System.Data.DataColumn() {Me.tableLETTEROFCREDITS.LOCNUMBERColumn}, New Global.System.Data.DataColumn() {Me.tableLETTEROFCREDITSCATEGORIES.LOCNUMBERColumn})
        Me.tableLETTEROFCREDITSCATEGORIES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationLETTEROFCREDITSLOCCATEGORIES = New Global.System.Data.DataRelation("LETTEROFCREDITSLOCCATEGORIES", New Global.System.Data.DataColumn() {Me.tableLETTEROFCREDITS.LOCNUMBERColumn}, New Global.System.Data.DataColumn() {Me.tableLETTEROFCREDITSCATEGORIES.LOCNUMBERColumn}, false)
        Me.Relations.Add(Me.relationLETTEROFCREDITSLOCCATEGORIES)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLETTEROFCREDITS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLETTEROFCREDITSCATEGORIES() As Boolean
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
        Dim ds As EgyDataSet5 = New EgyDataSet5()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub LETTEROFCREDITSRowChangeEventHandler(ByVal sender As Object, ByVal e As LETTEROFCREDITSRowChangeEvent)
    
    Public Delegate Sub LETTEROFCREDITSCATEGORIESRowChangeEventHandler(ByVal sender As Object, ByVal e As LETTEROFCREDITSCATEGORIESRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class LETTEROFCREDITSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnLOCNUMBER As Global.System.Data.DataColumn
        
        Private columnLOCDATE As Global.System.Data.DataColumn
        
        Private columnSUBTOTAL As Global.System.Data.DataColumn
        
        Private columnLOCBANKNAME As Global.System.Data.DataColumn
        
        Private columnLOCBANKADDRESS As Global.System.Data.DataColumn
        
        Private columnLOCCURRENCY As Global.System.Data.DataColumn
        
        Private columnLOCCURRENCYRATE As Global.System.Data.DataColumn
        
        Private columnLOCVALUEEGYPTION As Global.System.Data.DataColumn
        
        Private columnLOCCHARGEBANK As Global.System.Data.DataColumn
        
        Private columnLOCCHARGECUSTOMS As Global.System.Data.DataColumn
        
        Private columnLOCCHARGETRANSPORT As Global.System.Data.DataColumn
        
        Private columnLOCCHARGESENDDOCUMENTS As Global.System.Data.DataColumn
        
        Private columnLOCENVIRONMENT As Global.System.Data.DataColumn
        
        Private columnLOCOTHERCHARGE As Global.System.Data.DataColumn
        
        Private columnLOCPCOMINDS As Global.System.Data.DataColumn
        
        Private columnLOCCOMINDSTAX As Global.System.Data.DataColumn
        
        Private columnLOCTOTAL As Global.System.Data.DataColumn
        
        Private columnLOCPSALES As Global.System.Data.DataColumn
        
        Private columnLOCSALESTAX As Global.System.Data.DataColumn
        
        Private columnLOCSUMTOTAL As Global.System.Data.DataColumn
        
        Private columnLOCPURCHASESINVOICENUMBER As Global.System.Data.DataColumn
        
        Private columnLOCBILLOFLADING As Global.System.Data.DataColumn
        
        Private columnVENDERNAME As Global.System.Data.DataColumn
        
        Private columnUSERNAME As Global.System.Data.DataColumn
        
        Private columnREVIEWERNAME As Global.System.Data.DataColumn
        
        Private columnREVIEWDATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LETTEROFCREDITS"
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
        Public ReadOnly Property LOCNUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCNUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCBANKNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCBANKNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCBANKADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCBANKADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCCURRENCYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCCURRENCY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCCURRENCYRATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCCURRENCYRATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCVALUEEGYPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCVALUEEGYPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCCHARGEBANKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCCHARGEBANK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCCHARGECUSTOMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCCHARGECUSTOMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCCHARGETRANSPORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCCHARGETRANSPORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCCHARGESENDDOCUMENTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCCHARGESENDDOCUMENTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCENVIRONMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCENVIRONMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCOTHERCHARGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCOTHERCHARGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCPCOMINDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCPCOMINDS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCCOMINDSTAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCCOMINDSTAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCPSALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCPSALES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCSALESTAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCSALESTAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCSUMTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCSUMTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCPURCHASESINVOICENUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCPURCHASESINVOICENUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCBILLOFLADINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCBILLOFLADING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VENDERNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDERNAME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LETTEROFCREDITSRow
            Get
                Return CType(Me.Rows(index),LETTEROFCREDITSRow)
            End Get
        End Property
        
        Public Event LETTEROFCREDITSRowChanging As LETTEROFCREDITSRowChangeEventHandler
        
        Public Event LETTEROFCREDITSRowChanged As LETTEROFCREDITSRowChangeEventHandler
        
        Public Event LETTEROFCREDITSRowDeleting As LETTEROFCREDITSRowChangeEventHandler
        
        Public Event LETTEROFCREDITSRowDeleted As LETTEROFCREDITSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLETTEROFCREDITSRow(ByVal row As LETTEROFCREDITSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLETTEROFCREDITSRow( _
                    ByVal CODE As Double,  _
                    ByVal LOCNUMBER As String,  _
                    ByVal LOCDATE As Date,  _
                    ByVal SUBTOTAL As Double,  _
                    ByVal LOCBANKNAME As String,  _
                    ByVal LOCBANKADDRESS As String,  _
                    ByVal LOCCURRENCY As String,  _
                    ByVal LOCCURRENCYRATE As Double,  _
                    ByVal LOCVALUEEGYPTION As Double,  _
                    ByVal LOCCHARGEBANK As Double,  _
                    ByVal LOCCHARGECUSTOMS As Double,  _
                    ByVal LOCCHARGETRANSPORT As Double,  _
                    ByVal LOCCHARGESENDDOCUMENTS As Double,  _
                    ByVal LOCENVIRONMENT As Double,  _
                    ByVal LOCOTHERCHARGE As Double,  _
                    ByVal LOCPCOMINDS As Double,  _
                    ByVal LOCCOMINDSTAX As Double,  _
                    ByVal LOCTOTAL As Double,  _
                    ByVal LOCPSALES As Double,  _
                    ByVal LOCSALESTAX As Double,  _
                    ByVal LOCSUMTOTAL As Double,  _
                    ByVal LOCPURCHASESINVOICENUMBER As String,  _
                    ByVal LOCBILLOFLADING As String,  _
                    ByVal VENDERNAME As String,  _
                    ByVal USERNAME As String,  _
                    ByVal REVIEWERNAME As String,  _
                    ByVal REVIEWDATE As String) As LETTEROFCREDITSRow
            Dim rowLETTEROFCREDITSRow As LETTEROFCREDITSRow = CType(Me.NewRow,LETTEROFCREDITSRow)
            Dim columnValuesArray() As Object = New Object() {CODE, LOCNUMBER, LOCDATE, SUBTOTAL, LOCBANKNAME, LOCBANKADDRESS, LOCCURRENCY, LOCCURRENCYRATE, LOCVALUEEGYPTION, LOCCHARGEBANK, LOCCHARGECUSTOMS, LOCCHARGETRANSPORT, LOCCHARGESENDDOCUMENTS, LOCENVIRONMENT, LOCOTHERCHARGE, LOCPCOMINDS, LOCCOMINDSTAX, LOCTOTAL, LOCPSALES, LOCSALESTAX, LOCSUMTOTAL, LOCPURCHASESINVOICENUMBER, LOCBILLOFLADING, VENDERNAME, USERNAME, REVIEWERNAME, REVIEWDATE}
            rowLETTEROFCREDITSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLETTEROFCREDITSRow)
            Return rowLETTEROFCREDITSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCODELOCNUMBER(ByVal CODE As Double, ByVal LOCNUMBER As String) As LETTEROFCREDITSRow
            Return CType(Me.Rows.Find(New Object() {CODE, LOCNUMBER}),LETTEROFCREDITSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LETTEROFCREDITSDataTable = CType(MyBase.Clone,LETTEROFCREDITSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LETTEROFCREDITSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnLOCNUMBER = MyBase.Columns("LOCNUMBER")
            Me.columnLOCDATE = MyBase.Columns("LOCDATE")
            Me.columnSUBTOTAL = MyBase.Columns("SUBTOTAL")
            Me.columnLOCBANKNAME = MyBase.Columns("LOCBANKNAME")
            Me.columnLOCBANKADDRESS = MyBase.Columns("LOCBANKADDRESS")
            Me.columnLOCCURRENCY = MyBase.Columns("LOCCURRENCY")
            Me.columnLOCCURRENCYRATE = MyBase.Columns("LOCCURRENCYRATE")
            Me.columnLOCVALUEEGYPTION = MyBase.Columns("LOCVALUEEGYPTION")
            Me.columnLOCCHARGEBANK = MyBase.Columns("LOCCHARGEBANK")
            Me.columnLOCCHARGECUSTOMS = MyBase.Columns("LOCCHARGECUSTOMS")
            Me.columnLOCCHARGETRANSPORT = MyBase.Columns("LOCCHARGETRANSPORT")
            Me.columnLOCCHARGESENDDOCUMENTS = MyBase.Columns("LOCCHARGESENDDOCUMENTS")
            Me.columnLOCENVIRONMENT = MyBase.Columns("LOCENVIRONMENT")
            Me.columnLOCOTHERCHARGE = MyBase.Columns("LOCOTHERCHARGE")
            Me.columnLOCPCOMINDS = MyBase.Columns("LOCPCOMINDS")
            Me.columnLOCCOMINDSTAX = MyBase.Columns("LOCCOMINDSTAX")
            Me.columnLOCTOTAL = MyBase.Columns("LOCTOTAL")
            Me.columnLOCPSALES = MyBase.Columns("LOCPSALES")
            Me.columnLOCSALESTAX = MyBase.Columns("LOCSALESTAX")
            Me.columnLOCSUMTOTAL = MyBase.Columns("LOCSUMTOTAL")
            Me.columnLOCPURCHASESINVOICENUMBER = MyBase.Columns("LOCPURCHASESINVOICENUMBER")
            Me.columnLOCBILLOFLADING = MyBase.Columns("LOCBILLOFLADING")
            Me.columnVENDERNAME = MyBase.Columns("VENDERNAME")
            Me.columnUSERNAME = MyBase.Columns("USERNAME")
            Me.columnREVIEWERNAME = MyBase.Columns("REVIEWERNAME")
            Me.columnREVIEWDATE = MyBase.Columns("REVIEWDATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnLOCNUMBER = New Global.System.Data.DataColumn("LOCNUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCNUMBER)
            Me.columnLOCDATE = New Global.System.Data.DataColumn("LOCDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCDATE)
            Me.columnSUBTOTAL = New Global.System.Data.DataColumn("SUBTOTAL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBTOTAL)
            Me.columnLOCBANKNAME = New Global.System.Data.DataColumn("LOCBANKNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCBANKNAME)
            Me.columnLOCBANKADDRESS = New Global.System.Data.DataColumn("LOCBANKADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCBANKADDRESS)
            Me.columnLOCCURRENCY = New Global.System.Data.DataColumn("LOCCURRENCY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCCURRENCY)
            Me.columnLOCCURRENCYRATE = New Global.System.Data.DataColumn("LOCCURRENCYRATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCCURRENCYRATE)
            Me.columnLOCVALUEEGYPTION = New Global.System.Data.DataColumn("LOCVALUEEGYPTION", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCVALUEEGYPTION)
            Me.columnLOCCHARGEBANK = New Global.System.Data.DataColumn("LOCCHARGEBANK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCCHARGEBANK)
            Me.columnLOCCHARGECUSTOMS = New Global.System.Data.DataColumn("LOCCHARGECUSTOMS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCCHARGECUSTOMS)
            Me.columnLOCCHARGETRANSPORT = New Global.System.Data.DataColumn("LOCCHARGETRANSPORT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCCHARGETRANSPORT)
            Me.columnLOCCHARGESENDDOCUMENTS = New Global.System.Data.DataColumn("LOCCHARGESENDDOCUMENTS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCCHARGESENDDOCUMENTS)
            Me.columnLOCENVIRONMENT = New Global.System.Data.DataColumn("LOCENVIRONMENT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCENVIRONMENT)
            Me.columnLOCOTHERCHARGE = New Global.System.Data.DataColumn("LOCOTHERCHARGE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCOTHERCHARGE)
            Me.columnLOCPCOMINDS = New Global.System.Data.DataColumn("LOCPCOMINDS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCPCOMINDS)
            Me.columnLOCCOMINDSTAX = New Global.System.Data.DataColumn("LOCCOMINDSTAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCCOMINDSTAX)
            Me.columnLOCTOTAL = New Global.System.Data.DataColumn("LOCTOTAL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCTOTAL)
            Me.columnLOCPSALES = New Global.System.Data.DataColumn("LOCPSALES", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCPSALES)
            Me.columnLOCSALESTAX = New Global.System.Data.DataColumn("LOCSALESTAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCSALESTAX)
            Me.columnLOCSUMTOTAL = New Global.System.Data.DataColumn("LOCSUMTOTAL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCSUMTOTAL)
            Me.columnLOCPURCHASESINVOICENUMBER = New Global.System.Data.DataColumn("LOCPURCHASESINVOICENUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCPURCHASESINVOICENUMBER)
            Me.columnLOCBILLOFLADING = New Global.System.Data.DataColumn("LOCBILLOFLADING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCBILLOFLADING)
            Me.columnVENDERNAME = New Global.System.Data.DataColumn("VENDERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDERNAME)
            Me.columnUSERNAME = New Global.System.Data.DataColumn("USERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERNAME)
            Me.columnREVIEWERNAME = New Global.System.Data.DataColumn("REVIEWERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREVIEWERNAME)
            Me.columnREVIEWDATE = New Global.System.Data.DataColumn("REVIEWDATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREVIEWDATE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCODE, Me.columnLOCNUMBER}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnLOCNUMBER}, false))
            Me.columnCODE.AllowDBNull = false
            Me.columnLOCNUMBER.AllowDBNull = false
            Me.columnLOCNUMBER.Unique = true
            Me.columnLOCNUMBER.MaxLength = 255
            Me.columnLOCBANKNAME.MaxLength = 255
            Me.columnLOCBANKADDRESS.MaxLength = 255
            Me.columnLOCCURRENCY.MaxLength = 255
            Me.columnLOCPURCHASESINVOICENUMBER.MaxLength = 255
            Me.columnLOCBILLOFLADING.MaxLength = 255
            Me.columnVENDERNAME.MaxLength = 255
            Me.columnUSERNAME.MaxLength = 255
            Me.columnREVIEWERNAME.MaxLength = 255
            Me.columnREVIEWDATE.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLETTEROFCREDITSRow() As LETTEROFCREDITSRow
            Return CType(Me.NewRow,LETTEROFCREDITSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LETTEROFCREDITSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LETTEROFCREDITSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LETTEROFCREDITSRowChangedEvent) Is Nothing) Then
                RaiseEvent LETTEROFCREDITSRowChanged(Me, New LETTEROFCREDITSRowChangeEvent(CType(e.Row,LETTEROFCREDITSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LETTEROFCREDITSRowChangingEvent) Is Nothing) Then
                RaiseEvent LETTEROFCREDITSRowChanging(Me, New LETTEROFCREDITSRowChangeEvent(CType(e.Row,LETTEROFCREDITSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LETTEROFCREDITSRowDeletedEvent) Is Nothing) Then
                RaiseEvent LETTEROFCREDITSRowDeleted(Me, New LETTEROFCREDITSRowChangeEvent(CType(e.Row,LETTEROFCREDITSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LETTEROFCREDITSRowDeletingEvent) Is Nothing) Then
                RaiseEvent LETTEROFCREDITSRowDeleting(Me, New LETTEROFCREDITSRowChangeEvent(CType(e.Row,LETTEROFCREDITSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLETTEROFCREDITSRow(ByVal row As LETTEROFCREDITSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EgyDataSet5 = New EgyDataSet5()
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
            attribute2.FixedValue = "LETTEROFCREDITSDataTable"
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
    Public Class LETTEROFCREDITSCATEGORIESDataTable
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
        
        Private columnLOCNUMBER As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LETTEROFCREDITSCATEGORIES"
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
        Public ReadOnly Property LOCNUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCNUMBER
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LETTEROFCREDITSCATEGORIESRow
            Get
                Return CType(Me.Rows(index),LETTEROFCREDITSCATEGORIESRow)
            End Get
        End Property
        
        Public Event LETTEROFCREDITSCATEGORIESRowChanging As LETTEROFCREDITSCATEGORIESRowChangeEventHandler
        
        Public Event LETTEROFCREDITSCATEGORIESRowChanged As LETTEROFCREDITSCATEGORIESRowChangeEventHandler
        
        Public Event LETTEROFCREDITSCATEGORIESRowDeleting As LETTEROFCREDITSCATEGORIESRowChangeEventHandler
        
        Public Event LETTEROFCREDITSCATEGORIESRowDeleted As LETTEROFCREDITSCATEGORIESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLETTEROFCREDITSCATEGORIESRow(ByVal row As LETTEROFCREDITSCATEGORIESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLETTEROFCREDITSCATEGORIESRow( _
                    ByVal CODESERIAL As String,  _
                    ByVal CATEGORYCODE As Double,  _
                    ByVal CATEGORYNAME As String,  _
                    ByVal UNITPRICE As Double,  _
                    ByVal QUANTITY As Double,  _
                    ByVal DISCOUNT As Double,  _
                    ByVal SUBTOTALS As Double,  _
                    ByVal parentLETTEROFCREDITSRowByLETTEROFCREDITSLOCCATEGORIES As LETTEROFCREDITSRow) As LETTEROFCREDITSCATEGORIESRow
            Dim rowLETTEROFCREDITSCATEGORIESRow As LETTEROFCREDITSCATEGORIESRow = CType(Me.NewRow,LETTEROFCREDITSCATEGORIESRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CODESERIAL, CATEGORYCODE, CATEGORYNAME, UNITPRICE, QUANTITY, DISCOUNT, SUBTOTALS, parentLETTEROFCREDITSRowByLETTEROFCREDITSLOCCATEGORIES(1)}
            rowLETTEROFCREDITSCATEGORIESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLETTEROFCREDITSCATEGORIESRow)
            Return rowLETTEROFCREDITSCATEGORIESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCODE(ByVal CODE As Integer) As LETTEROFCREDITSCATEGORIESRow
            Return CType(Me.Rows.Find(New Object() {CODE}),LETTEROFCREDITSCATEGORIESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LETTEROFCREDITSCATEGORIESDataTable = CType(MyBase.Clone,LETTEROFCREDITSCATEGORIESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LETTEROFCREDITSCATEGORIESDataTable()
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
            Me.columnLOCNUMBER = MyBase.Columns("LOCNUMBER")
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
            Me.columnLOCNUMBER = New Global.System.Data.DataColumn("LOCNUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCNUMBER)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCODE}, true))
            Me.columnCODE.AutoIncrement = true
            Me.columnCODE.AllowDBNull = false
            Me.columnCODE.Unique = true
            Me.columnCODESERIAL.MaxLength = 255
            Me.columnCATEGORYNAME.MaxLength = 255
            Me.columnLOCNUMBER.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLETTEROFCREDITSCATEGORIESRow() As LETTEROFCREDITSCATEGORIESRow
            Return CType(Me.NewRow,LETTEROFCREDITSCATEGORIESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LETTEROFCREDITSCATEGORIESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LETTEROFCREDITSCATEGORIESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LETTEROFCREDITSCATEGORIESRowChangedEvent) Is Nothing) Then
                RaiseEvent LETTEROFCREDITSCATEGORIESRowChanged(Me, New LETTEROFCREDITSCATEGORIESRowChangeEvent(CType(e.Row,LETTEROFCREDITSCATEGORIESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LETTEROFCREDITSCATEGORIESRowChangingEvent) Is Nothing) Then
                RaiseEvent LETTEROFCREDITSCATEGORIESRowChanging(Me, New LETTEROFCREDITSCATEGORIESRowChangeEvent(CType(e.Row,LETTEROFCREDITSCATEGORIESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LETTEROFCREDITSCATEGORIESRowDeletedEvent) Is Nothing) Then
                RaiseEvent LETTEROFCREDITSCATEGORIESRowDeleted(Me, New LETTEROFCREDITSCATEGORIESRowChangeEvent(CType(e.Row,LETTEROFCREDITSCATEGORIESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LETTEROFCREDITSCATEGORIESRowDeletingEvent) Is Nothing) Then
                RaiseEvent LETTEROFCREDITSCATEGORIESRowDeleting(Me, New LETTEROFCREDITSCATEGORIESRowChangeEvent(CType(e.Row,LETTEROFCREDITSCATEGORIESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLETTEROFCREDITSCATEGORIESRow(ByVal row As LETTEROFCREDITSCATEGORIESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EgyDataSet5 = New EgyDataSet5()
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
            attribute2.FixedValue = "LETTEROFCREDITSCATEGORIESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LETTEROFCREDITSRow
        Inherits Global.System.Data.DataRow
        
        Private tableLETTEROFCREDITS As LETTEROFCREDITSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLETTEROFCREDITS = CType(Me.Table,LETTEROFCREDITSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As Double
            Get
                Return CType(Me(Me.tableLETTEROFCREDITS.CODEColumn),Double)
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCNUMBER() As String
            Get
                Return CType(Me(Me.tableLETTEROFCREDITS.LOCNUMBERColumn),String)
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCNUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCDATE' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBTOTAL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.SUBTOTALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBTOTAL' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.SUBTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCBANKNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCBANKNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCBANKNAME' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCBANKNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCBANKADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCBANKADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCBANKADDRESS' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCBANKADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCCURRENCY() As String
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCCURRENCYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCCURRENCY' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCCURRENCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCCURRENCYRATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCCURRENCYRATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCCURRENCYRATE' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCCURRENCYRATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCVALUEEGYPTION() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCVALUEEGYPTIONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCVALUEEGYPTION' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCVALUEEGYPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCCHARGEBANK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCCHARGEBANKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCCHARGEBANK' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCCHARGEBANKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCCHARGECUSTOMS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCCHARGECUSTOMSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCCHARGECUSTOMS' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCCHARGECUSTOMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCCHARGETRANSPORT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCCHARGETRANSPORTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCCHARGETRANSPORT' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCCHARGETRANSPORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCCHARGESENDDOCUMENTS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCCHARGESENDDOCUMENTSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCCHARGESENDDOCUMENTS' in table 'LETTEROFCREDITS' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCCHARGESENDDOCUMENTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCENVIRONMENT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCENVIRONMENTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCENVIRONMENT' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCENVIRONMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCOTHERCHARGE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCOTHERCHARGEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCOTHERCHARGE' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCOTHERCHARGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCPCOMINDS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCPCOMINDSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCPCOMINDS' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCPCOMINDSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCCOMINDSTAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCCOMINDSTAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCCOMINDSTAX' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCCOMINDSTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCTOTAL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCTOTALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCTOTAL' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCPSALES() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCPSALESColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCPSALES' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCPSALESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCSALESTAX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCSALESTAXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCSALESTAX' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCSALESTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCSUMTOTAL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCSUMTOTALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCSUMTOTAL' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCSUMTOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCPURCHASESINVOICENUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCPURCHASESINVOICENUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCPURCHASESINVOICENUMBER' in table 'LETTEROFCREDITS' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCPURCHASESINVOICENUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCBILLOFLADING() As String
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.LOCBILLOFLADINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCBILLOFLADING' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.LOCBILLOFLADINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.VENDERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDERNAME' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.VENDERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.USERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USERNAME' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.USERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.REVIEWERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWERNAME' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.REVIEWERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITS.REVIEWDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWDATE' in table 'LETTEROFCREDITS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITS.REVIEWDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCDATENull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCDATENull()
            Me(Me.tableLETTEROFCREDITS.LOCDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBTOTALNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.SUBTOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBTOTALNull()
            Me(Me.tableLETTEROFCREDITS.SUBTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCBANKNAMENull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCBANKNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCBANKNAMENull()
            Me(Me.tableLETTEROFCREDITS.LOCBANKNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCBANKADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCBANKADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCBANKADDRESSNull()
            Me(Me.tableLETTEROFCREDITS.LOCBANKADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCCURRENCYNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCCURRENCYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCCURRENCYNull()
            Me(Me.tableLETTEROFCREDITS.LOCCURRENCYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCCURRENCYRATENull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCCURRENCYRATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCCURRENCYRATENull()
            Me(Me.tableLETTEROFCREDITS.LOCCURRENCYRATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCVALUEEGYPTIONNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCVALUEEGYPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCVALUEEGYPTIONNull()
            Me(Me.tableLETTEROFCREDITS.LOCVALUEEGYPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCCHARGEBANKNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCCHARGEBANKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCCHARGEBANKNull()
            Me(Me.tableLETTEROFCREDITS.LOCCHARGEBANKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCCHARGECUSTOMSNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCCHARGECUSTOMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCCHARGECUSTOMSNull()
            Me(Me.tableLETTEROFCREDITS.LOCCHARGECUSTOMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCCHARGETRANSPORTNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCCHARGETRANSPORTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCCHARGETRANSPORTNull()
            Me(Me.tableLETTEROFCREDITS.LOCCHARGETRANSPORTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCCHARGESENDDOCUMENTSNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCCHARGESENDDOCUMENTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCCHARGESENDDOCUMENTSNull()
            Me(Me.tableLETTEROFCREDITS.LOCCHARGESENDDOCUMENTSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCENVIRONMENTNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCENVIRONMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCENVIRONMENTNull()
            Me(Me.tableLETTEROFCREDITS.LOCENVIRONMENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCOTHERCHARGENull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCOTHERCHARGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCOTHERCHARGENull()
            Me(Me.tableLETTEROFCREDITS.LOCOTHERCHARGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCPCOMINDSNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCPCOMINDSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCPCOMINDSNull()
            Me(Me.tableLETTEROFCREDITS.LOCPCOMINDSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCCOMINDSTAXNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCCOMINDSTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCCOMINDSTAXNull()
            Me(Me.tableLETTEROFCREDITS.LOCCOMINDSTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCTOTALNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCTOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCTOTALNull()
            Me(Me.tableLETTEROFCREDITS.LOCTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCPSALESNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCPSALESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCPSALESNull()
            Me(Me.tableLETTEROFCREDITS.LOCPSALESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCSALESTAXNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCSALESTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCSALESTAXNull()
            Me(Me.tableLETTEROFCREDITS.LOCSALESTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCSUMTOTALNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCSUMTOTALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCSUMTOTALNull()
            Me(Me.tableLETTEROFCREDITS.LOCSUMTOTALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCPURCHASESINVOICENUMBERNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCPURCHASESINVOICENUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCPURCHASESINVOICENUMBERNull()
            Me(Me.tableLETTEROFCREDITS.LOCPURCHASESINVOICENUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCBILLOFLADINGNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.LOCBILLOFLADINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCBILLOFLADINGNull()
            Me(Me.tableLETTEROFCREDITS.LOCBILLOFLADINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVENDERNAMENull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.VENDERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVENDERNAMENull()
            Me(Me.tableLETTEROFCREDITS.VENDERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSERNAMENull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.USERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSERNAMENull()
            Me(Me.tableLETTEROFCREDITS.USERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWERNAMENull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.REVIEWERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWERNAMENull()
            Me(Me.tableLETTEROFCREDITS.REVIEWERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWDATENull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITS.REVIEWDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWDATENull()
            Me(Me.tableLETTEROFCREDITS.REVIEWDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLETTEROFCREDITSCATEGORIESRows() As LETTEROFCREDITSCATEGORIESRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LETTEROFCREDITSLOCCATEGORIES")),LETTEROFCREDITSCATEGORIESRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LETTEROFCREDITSCATEGORIESRow
        Inherits Global.System.Data.DataRow
        
        Private tableLETTEROFCREDITSCATEGORIES As LETTEROFCREDITSCATEGORIESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLETTEROFCREDITSCATEGORIES = CType(Me.Table,LETTEROFCREDITSCATEGORIESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As Integer
            Get
                Return CType(Me(Me.tableLETTEROFCREDITSCATEGORIES.CODEColumn),Integer)
            End Get
            Set
                Me(Me.tableLETTEROFCREDITSCATEGORIES.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODESERIAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITSCATEGORIES.CODESERIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODESERIAL' in table 'LETTEROFCREDITSCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITSCATEGORIES.CODESERIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORYCODE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITSCATEGORIES.CATEGORYCODEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORYCODE' in table 'LETTEROFCREDITSCATEGORIES' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITSCATEGORIES.CATEGORYCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORYNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITSCATEGORIES.CATEGORYNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORYNAME' in table 'LETTEROFCREDITSCATEGORIES' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITSCATEGORIES.CATEGORYNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNITPRICE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITSCATEGORIES.UNITPRICEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNITPRICE' in table 'LETTEROFCREDITSCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITSCATEGORIES.UNITPRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITSCATEGORIES.QUANTITYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUANTITY' in table 'LETTEROFCREDITSCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITSCATEGORIES.QUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITSCATEGORIES.DISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT' in table 'LETTEROFCREDITSCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITSCATEGORIES.DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBTOTALS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITSCATEGORIES.SUBTOTALSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBTOTALS' in table 'LETTEROFCREDITSCATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITSCATEGORIES.SUBTOTALSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCNUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableLETTEROFCREDITSCATEGORIES.LOCNUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCNUMBER' in table 'LETTEROFCREDITSCATEGORIES' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableLETTEROFCREDITSCATEGORIES.LOCNUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LETTEROFCREDITSRow() As LETTEROFCREDITSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LETTEROFCREDITSLOCCATEGORIES")),LETTEROFCREDITSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LETTEROFCREDITSLOCCATEGORIES"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODESERIALNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITSCATEGORIES.CODESERIALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODESERIALNull()
            Me(Me.tableLETTEROFCREDITSCATEGORIES.CODESERIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCATEGORYCODENull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITSCATEGORIES.CATEGORYCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCATEGORYCODENull()
            Me(Me.tableLETTEROFCREDITSCATEGORIES.CATEGORYCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCATEGORYNAMENull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITSCATEGORIES.CATEGORYNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCATEGORYNAMENull()
            Me(Me.tableLETTEROFCREDITSCATEGORIES.CATEGORYNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUNITPRICENull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITSCATEGORIES.UNITPRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUNITPRICENull()
            Me(Me.tableLETTEROFCREDITSCATEGORIES.UNITPRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQUANTITYNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITSCATEGORIES.QUANTITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQUANTITYNull()
            Me(Me.tableLETTEROFCREDITSCATEGORIES.QUANTITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITSCATEGORIES.DISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCOUNTNull()
            Me(Me.tableLETTEROFCREDITSCATEGORIES.DISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBTOTALSNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITSCATEGORIES.SUBTOTALSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBTOTALSNull()
            Me(Me.tableLETTEROFCREDITSCATEGORIES.SUBTOTALSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCNUMBERNull() As Boolean
            Return Me.IsNull(Me.tableLETTEROFCREDITSCATEGORIES.LOCNUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCNUMBERNull()
            Me(Me.tableLETTEROFCREDITSCATEGORIES.LOCNUMBERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LETTEROFCREDITSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LETTEROFCREDITSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LETTEROFCREDITSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LETTEROFCREDITSRow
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
    Public Class LETTEROFCREDITSCATEGORIESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LETTEROFCREDITSCATEGORIESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LETTEROFCREDITSCATEGORIESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LETTEROFCREDITSCATEGORIESRow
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
