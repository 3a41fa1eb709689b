'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EgyDataset1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Private tableSTOCKS As STOCKSDataTable
    
    Private tableSTOCKSITEMS As STOCKSITEMSDataTable
    
    Private tableACCOUNTTREE As ACCOUNTTREEDataTable
    
    Private tableASSETS As ASSETSDataTable
    
    Private tableBANKS As BANKSDataTable
    
    Private tableCASHIER As CASHIERDataTable
    
    Private tableCOMPANY As COMPANYDataTable
    
    Private tableCUSTOMERS As CUSTOMERSDataTable
    
    Private tableEMPLOYEES As EMPLOYEESDataTable
    
    Private tableEXTRAWORK As EXTRAWORKDataTable
    
    Private tableGENERALBALANCE As GENERALBALANCEDataTable
    
    Private tableINCOMEMENU As INCOMEMENUDataTable
    
    Private tableSALARIES As SALARIESDataTable
    
    Private tableSALESEMPLOYEES As SALESEMPLOYEESDataTable
    
    Private tableTELEPHONE As TELEPHONEDataTable
    
    Private tableUSERS As USERSDataTable
    
    Private tableVENDERS As VENDERSDataTable
    
    Private tableTRANSACTIONCUSTOMERS As TRANSACTIONCUSTOMERSDataTable
    
    Private tableTRANSACTIONVENDERS As TRANSACTIONVENDERSDataTable
    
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
            If (Not (ds.Tables("STOCKS")) Is Nothing) Then
                MyBase.Tables.Add(New STOCKSDataTable(ds.Tables("STOCKS")))
            End If
            If (Not (ds.Tables("STOCKSITEMS")) Is Nothing) Then
                MyBase.Tables.Add(New STOCKSITEMSDataTable(ds.Tables("STOCKSITEMS")))
            End If
            If (Not (ds.Tables("ACCOUNTTREE")) Is Nothing) Then
                MyBase.Tables.Add(New ACCOUNTTREEDataTable(ds.Tables("ACCOUNTTREE")))
            End If
            If (Not (ds.Tables("ASSETS")) Is Nothing) Then
                MyBase.Tables.Add(New ASSETSDataTable(ds.Tables("ASSETS")))
            End If
            If (Not (ds.Tables("BANKS")) Is Nothing) Then
                MyBase.Tables.Add(New BANKSDataTable(ds.Tables("BANKS")))
            End If
            If (Not (ds.Tables("CASHIER")) Is Nothing) Then
                MyBase.Tables.Add(New CASHIERDataTable(ds.Tables("CASHIER")))
            End If
            If (Not (ds.Tables("COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New COMPANYDataTable(ds.Tables("COMPANY")))
            End If
            If (Not (ds.Tables("CUSTOMERS")) Is Nothing) Then
                MyBase.Tables.Add(New CUSTOMERSDataTable(ds.Tables("CUSTOMERS")))
            End If
            If (Not (ds.Tables("EMPLOYEES")) Is Nothing) Then
                MyBase.Tables.Add(New EMPLOYEESDataTable(ds.Tables("EMPLOYEES")))
            End If
            If (Not (ds.Tables("EXTRAWORK")) Is Nothing) Then
                MyBase.Tables.Add(New EXTRAWORKDataTable(ds.Tables("EXTRAWORK")))
            End If
            If (Not (ds.Tables("GENERALBALANCE")) Is Nothing) Then
                MyBase.Tables.Add(New GENERALBALANCEDataTable(ds.Tables("GENERALBALANCE")))
            End If
            If (Not (ds.Tables("INCOMEMENU")) Is Nothing) Then
                MyBase.Tables.Add(New INCOMEMENUDataTable(ds.Tables("INCOMEMENU")))
            End If
            If (Not (ds.Tables("SALARIES")) Is Nothing) Then
                MyBase.Tables.Add(New SALARIESDataTable(ds.Tables("SALARIES")))
            End If
            If (Not (ds.Tables("SALESEMPLOYEES")) Is Nothing) Then
                MyBase.Tables.Add(New SALESEMPLOYEESDataTable(ds.Tables("SALESEMPLOYEES")))
            End If
            If (Not (ds.Tables("TELEPHONE")) Is Nothing) Then
                MyBase.Tables.Add(New TELEPHONEDataTable(ds.Tables("TELEPHONE")))
            End If
            If (Not (ds.Tables("USERS")) Is Nothing) Then
                MyBase.Tables.Add(New USERSDataTable(ds.Tables("USERS")))
            End If
            If (Not (ds.Tables("VENDERS")) Is Nothing) Then
                MyBase.Tables.Add(New VENDERSDataTable(ds.Tables("VENDERS")))
            End If
            If (Not (ds.Tables("TRANSACTIONCUSTOMERS")) Is Nothing) Then
                MyBase.Tables.Add(New TRANSACTIONCUSTOMERSDataTable(ds.Tables("TRANSACTIONCUSTOMERS")))
            End If
            If (Not (ds.Tables("TRANSACTIONVENDERS")) Is Nothing) Then
                MyBase.Tables.Add(New TRANSACTIONVENDERSDataTable(ds.Tables("TRANSACTIONVENDERS")))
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
    Public ReadOnly Property STOCKS() As STOCKSDataTable
        Get
            Return Me.tableSTOCKS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property STOCKSITEMS() As STOCKSITEMSDataTable
        Get
            Return Me.tableSTOCKSITEMS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ACCOUNTTREE() As ACCOUNTTREEDataTable
        Get
            Return Me.tableACCOUNTTREE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ASSETS() As ASSETSDataTable
        Get
            Return Me.tableASSETS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BANKS() As BANKSDataTable
        Get
            Return Me.tableBANKS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CASHIER() As CASHIERDataTable
        Get
            Return Me.tableCASHIER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property COMPANY() As COMPANYDataTable
        Get
            Return Me.tableCOMPANY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CUSTOMERS() As CUSTOMERSDataTable
        Get
            Return Me.tableCUSTOMERS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EMPLOYEES() As EMPLOYEESDataTable
        Get
            Return Me.tableEMPLOYEES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EXTRAWORK() As EXTRAWORKDataTable
        Get
            Return Me.tableEXTRAWORK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GENERALBALANCE() As GENERALBALANCEDataTable
        Get
            Return Me.tableGENERALBALANCE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property INCOMEMENU() As INCOMEMENUDataTable
        Get
            Return Me.tableINCOMEMENU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SALARIES() As SALARIESDataTable
        Get
            Return Me.tableSALARIES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SALESEMPLOYEES() As SALESEMPLOYEESDataTable
        Get
            Return Me.tableSALESEMPLOYEES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TELEPHONE() As TELEPHONEDataTable
        Get
            Return Me.tableTELEPHONE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property USERS() As USERSDataTable
        Get
            Return Me.tableUSERS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VENDERS() As VENDERSDataTable
        Get
            Return Me.tableVENDERS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRANSACTIONCUSTOMERS() As TRANSACTIONCUSTOMERSDataTable
        Get
            Return Me.tableTRANSACTIONCUSTOMERS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRANSACTIONVENDERS() As TRANSACTIONVENDERSDataTable
        Get
            Return Me.tableTRANSACTIONVENDERS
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
        Dim cln As EgyDataset1 = CType(MyBase.Clone,EgyDataset1)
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
            If (Not (ds.Tables("STOCKS")) Is Nothing) Then
                MyBase.Tables.Add(New STOCKSDataTable(ds.Tables("STOCKS")))
            End If
            If (Not (ds.Tables("STOCKSITEMS")) Is Nothing) Then
                MyBase.Tables.Add(New STOCKSITEMSDataTable(ds.Tables("STOCKSITEMS")))
            End If
            If (Not (ds.Tables("ACCOUNTTREE")) Is Nothing) Then
                MyBase.Tables.Add(New ACCOUNTTREEDataTable(ds.Tables("ACCOUNTTREE")))
            End If
            If (Not (ds.Tables("ASSETS")) Is Nothing) Then
                MyBase.Tables.Add(New ASSETSDataTable(ds.Tables("ASSETS")))
            End If
            If (Not (ds.Tables("BANKS")) Is Nothing) Then
                MyBase.Tables.Add(New BANKSDataTable(ds.Tables("BANKS")))
            End If
            If (Not (ds.Tables("CASHIER")) Is Nothing) Then
                MyBase.Tables.Add(New CASHIERDataTable(ds.Tables("CASHIER")))
            End If
            If (Not (ds.Tables("COMPANY")) Is Nothing) Then
                MyBase.Tables.Add(New COMPANYDataTable(ds.Tables("COMPANY")))
            End If
            If (Not (ds.Tables("CUSTOMERS")) Is Nothing) Then
                MyBase.Tables.Add(New CUSTOMERSDataTable(ds.Tables("CUSTOMERS")))
            End If
            If (Not (ds.Tables("EMPLOYEES")) Is Nothing) Then
                MyBase.Tables.Add(New EMPLOYEESDataTable(ds.Tables("EMPLOYEES")))
            End If
            If (Not (ds.Tables("EXTRAWORK")) Is Nothing) Then
                MyBase.Tables.Add(New EXTRAWORKDataTable(ds.Tables("EXTRAWORK")))
            End If
            If (Not (ds.Tables("GENERALBALANCE")) Is Nothing) Then
                MyBase.Tables.Add(New GENERALBALANCEDataTable(ds.Tables("GENERALBALANCE")))
            End If
            If (Not (ds.Tables("INCOMEMENU")) Is Nothing) Then
                MyBase.Tables.Add(New INCOMEMENUDataTable(ds.Tables("INCOMEMENU")))
            End If
            If (Not (ds.Tables("SALARIES")) Is Nothing) Then
                MyBase.Tables.Add(New SALARIESDataTable(ds.Tables("SALARIES")))
            End If
            If (Not (ds.Tables("SALESEMPLOYEES")) Is Nothing) Then
                MyBase.Tables.Add(New SALESEMPLOYEESDataTable(ds.Tables("SALESEMPLOYEES")))
            End If
            If (Not (ds.Tables("TELEPHONE")) Is Nothing) Then
                MyBase.Tables.Add(New TELEPHONEDataTable(ds.Tables("TELEPHONE")))
            End If
            If (Not (ds.Tables("USERS")) Is Nothing) Then
                MyBase.Tables.Add(New USERSDataTable(ds.Tables("USERS")))
            End If
            If (Not (ds.Tables("VENDERS")) Is Nothing) Then
                MyBase.Tables.Add(New VENDERSDataTable(ds.Tables("VENDERS")))
            End If
            If (Not (ds.Tables("TRANSACTIONCUSTOMERS")) Is Nothing) Then
                MyBase.Tables.Add(New TRANSACTIONCUSTOMERSDataTable(ds.Tables("TRANSACTIONCUSTOMERS")))
            End If
            If (Not (ds.Tables("TRANSACTIONVENDERS")) Is Nothing) Then
                MyBase.Tables.Add(New TRANSACTIONVENDERSDataTable(ds.Tables("TRANSACTIONVENDERS")))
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
        Me.tableSTOCKS = CType(MyBase.Tables("STOCKS"),STOCKSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSTOCKS) Is Nothing) Then
                Me.tableSTOCKS.InitVars
            End If
        End If
        Me.tableSTOCKSITEMS = CType(MyBase.Tables("STOCKSITEMS"),STOCKSITEMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSTOCKSITEMS) Is Nothing) Then
                Me.tableSTOCKSITEMS.InitVars
            End If
        End If
        Me.tableACCOUNTTREE = CType(MyBase.Tables("ACCOUNTTREE"),ACCOUNTTREEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCOUNTTREE) Is Nothing) Then
                Me.tableACCOUNTTREE.InitVars
            End If
        End If
        Me.tableASSETS = CType(MyBase.Tables("ASSETS"),ASSETSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableASSETS) Is Nothing) Then
                Me.tableASSETS.InitVars
            End If
        End If
        Me.tableBANKS = CType(MyBase.Tables("BANKS"),BANKSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBANKS) Is Nothing) Then
                Me.tableBANKS.InitVars
            End If
        End If
        Me.tableCASHIER = CType(MyBase.Tables("CASHIER"),CASHIERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCASHIER) Is Nothing) Then
                Me.tableCASHIER.InitVars
            End If
        End If
        Me.tableCOMPANY = CType(MyBase.Tables("COMPANY"),COMPANYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOMPANY) Is Nothing) Then
                Me.tableCOMPANY.InitVars
            End If
        End If
        Me.tableCUSTOMERS = CType(MyBase.Tables("CUSTOMERS"),CUSTOMERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCUSTOMERS) Is Nothing) Then
                Me.tableCUSTOMERS.InitVars
            End If
        End If
        Me.tableEMPLOYEES = CType(MyBase.Tables("EMPLOYEES"),EMPLOYEESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEMPLOYEES) Is Nothing) Then
                Me.tableEMPLOYEES.InitVars
            End If
        End If
        Me.tableEXTRAWORK = CType(MyBase.Tables("EXTRAWORK"),EXTRAWORKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEXTRAWORK) Is Nothing) Then
                Me.tableEXTRAWORK.InitVars
            End If
        End If
        Me.tableGENERALBALANCE = CType(MyBase.Tables("GENERALBALANCE"),GENERALBALANCEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGENERALBALANCE) Is Nothing) Then
                Me.tableGENERALBALANCE.InitVars
            End If
        End If
        Me.tableINCOMEMENU = CType(MyBase.Tables("INCOMEMENU"),INCOMEMENUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableINCOMEMENU) Is Nothing) Then
                Me.tableINCOMEMENU.InitVars
            End If
        End If
        Me.tableSALARIES = CType(MyBase.Tables("SALARIES"),SALARIESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSALARIES) Is Nothing) Then
                Me.tableSALARIES.InitVars
            End If
        End If
        Me.tableSALESEMPLOYEES = CType(MyBase.Tables("SALESEMPLOYEES"),SALESEMPLOYEESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSALESEMPLOYEES) Is Nothing) Then
                Me.tableSALESEMPLOYEES.InitVars
            End If
        End If
        Me.tableTELEPHONE = CType(MyBase.Tables("TELEPHONE"),TELEPHONEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTELEPHONE) Is Nothing) Then
                Me.tableTELEPHONE.InitVars
            End If
        End If
        Me.tableUSERS = CType(MyBase.Tables("USERS"),USERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUSERS) Is Nothing) Then
                Me.tableUSERS.InitVars
            End If
        End If
        Me.tableVENDERS = CType(MyBase.Tables("VENDERS"),VENDERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVENDERS) Is Nothing) Then
                Me.tableVENDERS.InitVars
            End If
        End If
        Me.tableTRANSACTIONCUSTOMERS = CType(MyBase.Tables("TRANSACTIONCUSTOMERS"),TRANSACTIONCUSTOMERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRANSACTIONCUSTOMERS) Is Nothing) Then
                Me.tableTRANSACTIONCUSTOMERS.InitVars
            End If
        End If
        Me.tableTRANSACTIONVENDERS = CType(MyBase.Tables("TRANSACTIONVENDERS"),TRANSACTIONVENDERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRANSACTIONVENDERS) Is Nothing) Then
                Me.tableTRANSACTIONVENDERS.InitVars
            End If
        End If
    End Sub
    
End Class
