Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "EgyDataset1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EgyDataset1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSTOCKS = New STOCKSDataTable()
        MyBase.Tables.Add(Me.tableSTOCKS)
        Me.tableSTOCKSITEMS = New STOCKSITEMSDataTable()
        MyBase.Tables.Add(Me.tableSTOCKSITEMS)
        Me.tableACCOUNTTREE = New ACCOUNTTREEDataTable()
        MyBase.Tables.Add(Me.tableACCOUNTTREE)
        Me.tableASSETS = New ASSETSDataTable()
        MyBase.Tables.Add(Me.tableASSETS)
        Me.tableBANKS = New BANKSDataTable()
        MyBase.Tables.Add(Me.tableBANKS)
        Me.tableCASHIER = New CASHIERDataTable()
        MyBase.Tables.Add(Me.tableCASHIER)
        Me.tableCOMPANY = New COMPANYDataTable()
        MyBase.Tables.Add(Me.tableCOMPANY)
        Me.tableCUSTOMERS = New CUSTOMERSDataTable()
        MyBase.Tables.Add(Me.tableCUSTOMERS)
        Me.tableEMPLOYEES = New EMPLOYEESDataTable()
        MyBase.Tables.Add(Me.tableEMPLOYEES)
        Me.tableEXTRAWORK = New EXTRAWORKDataTable()
        MyBase.Tables.Add(Me.tableEXTRAWORK)
        Me.tableGENERALBALANCE = New GENERALBALANCEDataTable()
        MyBase.Tables.Add(Me.tableGENERALBALANCE)
        Me.tableINCOMEMENU = New INCOMEMENUDataTable()
        MyBase.Tables.Add(Me.tableINCOMEMENU)
        Me.tableSALARIES = New SALARIESDataTable()
        MyBase.Tables.Add(Me.tableSALARIES)
        Me.tableSALESEMPLOYEES = New SALESEMPLOYEESDataTable()
        MyBase.Tables.Add(Me.tableSALESEMPLOYEES)
        Me.tableTELEPHONE = New TELEPHONEDataTable()
        MyBase.Tables.Add(Me.tableTELEPHONE)
        Me.tableUSERS = New USERSDataTable()
        MyBase.Tables.Add(Me.tableUSERS)
        Me.tableVENDERS = New VENDERSDataTable()
        MyBase.Tables.Add(Me.tableVENDERS)
        Me.tableTRANSACTIONCUSTOMERS = New TRANSACTIONCUSTOMERSDataTable()
        MyBase.Tables.Add(Me.tableTRANSACTIONCUSTOMERS)
        Me.tableTRANSACTIONVENDERS = New TRANSACTIONVENDERSDataTable()
        MyBase.Tables.Add(Me.tableTRANSACTIONVENDERS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSTOCKS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSTOCKSITEMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeACCOUNTTREE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeASSETS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBANKS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCASHIER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCOMPANY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCUSTOMERS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEMPLOYEES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEXTRAWORK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGENERALBALANCE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeINCOMEMENU() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSALARIES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSALESEMPLOYEES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTELEPHONE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUSERS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVENDERS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRANSACTIONCUSTOMERS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTRANSACTIONVENDERS() As Boolean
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
        Dim ds As EgyDataset1 = New EgyDataset1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class STOCKSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnSTOCK As Global.System.Data.DataColumn
        
        Private columnORDERNUMBER As Global.System.Data.DataColumn
        
        Private columnORDERDATE As Global.System.Data.DataColumn
        
        Private columnORDERTYPE As Global.System.Data.DataColumn
        
        Private columnINVOICENUMBER As Global.System.Data.DataColumn
        
        Private columnGROUPNAME As Global.System.Data.DataColumn
        
        Private columnCATEGORYNAME As Global.System.Data.DataColumn
        
        Private columnSTOCKPREVIOUSBALANCE As Global.System.Data.DataColumn
        
        Private columnEXPORTQUNATITY As Global.System.Data.DataColumn
        
        Private columnIMPORTQUANTITY As Global.System.Data.DataColumn
        
        Private columnSTOCKNOWBALANCE As Global.System.Data.DataColumn
        
        Private columnLIMIT As Global.System.Data.DataColumn
        
        Private columnUNIT As Global.System.Data.DataColumn
        
        Private columnAMOUNT As Global.System.Data.DataColumn
        
        Private columnUSERNAME As Global.System.Data.DataColumn
        
        Private columnREVIEWERNAME As Global.System.Data.DataColumn
        
        Private columnREVIEWDATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "STOCKS"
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
        Public ReadOnly Property STOCKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTOCK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORDERNUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERNUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORDERDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORDERTYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERTYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVOICENUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICENUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GROUPNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGROUPNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CATEGORYNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORYNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STOCKPREVIOUSBALANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTOCKPREVIOUSBALANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXPORTQUNATITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPORTQUNATITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMPORTQUANTITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPORTQUANTITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STOCKNOWBALANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTOCKNOWBALANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIMITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIMIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMOUNT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As STOCKSRow
            Get
                Return CType(Me.Rows(index),STOCKSRow)
            End Get
        End Property
        
        Public Event STOCKSRowChanging As STOCKSRowChangeEventHandler
        
        Public Event STOCKSRowChanged As STOCKSRowChangeEventHandler
        
        Public Event STOCKSRowDeleting As STOCKSRowChangeEventHandler
        
        Public Event STOCKSRowDeleted As STOCKSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSTOCKSRow(ByVal row As STOCKSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSTOCKSRow( _
                    ByVal CODE As String,  _
                    ByVal STOCK As String,  _
                    ByVal ORDERNUMBER As Double,  _
                    ByVal ORDERDATE As Date,  _
                    ByVal ORDERTYPE As String,  _
                    ByVal INVOICENUMBER As String,  _
                    ByVal GROUPNAME As String,  _
                    ByVal CATEGORYNAME As String,  _
                    ByVal STOCKPREVIOUSBALANCE As Double,  _
                    ByVal EXPORTQUNATITY As Double,  _
                    ByVal IMPORTQUANTITY As Double,  _
                    ByVal STOCKNOWBALANCE As Double,  _
                    ByVal LIMIT As Double,  _
                    ByVal UNIT As String,  _
                    ByVal AMOUNT As Double,  _
                    ByVal USERNAME As String,  _
                    ByVal REVIEWERNAME As String,  _
                    ByVal REVIEWDATE As String) As STOCKSRow
            Dim rowSTOCKSRow As STOCKSRow = CType(Me.NewRow,STOCKSRow)
            Dim columnValuesArray() As Object = New Object() {CODE, STOCK, ORDERNUMBER, ORDERDATE, ORDERTYPE, INVOICENUMBER, GROUPNAME, CATEGORYNAME, STOCKPREVIOUSBALANCE, EXPORTQUNATITY, IMPORTQUANTITY, STOCKNOWBALANCE, LIMIT, UNIT, AMOUNT, USERNAME, REVIEWERNAME, REVIEWDATE}
            rowSTOCKSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSTOCKSRow)
            Return rowSTOCKSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCODE(ByVal CODE As String) As STOCKSRow
            Return CType(Me.Rows.Find(New Object() {CODE}),STOCKSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As STOCKSDataTable = CType(MyBase.Clone,STOCKSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New STOCKSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnSTOCK = MyBase.Columns("STOCK")
            Me.columnORDERNUMBER = MyBase.Columns("ORDERNUMBER")
            Me.columnORDERDATE = MyBase.Columns("ORDERDATE")
            Me.columnORDERTYPE = MyBase.Columns("ORDERTYPE")
            Me.columnINVOICENUMBER = MyBase.Columns("INVOICENUMBER")
            Me.columnGROUPNAME = MyBase.Columns("GROUPNAME")
            Me.columnCATEGORYNAME = MyBase.Columns("CATEGORYNAME")
            Me.columnSTOCKPREVIOUSBALANCE = MyBase.Columns("STOCKPREVIOUSBALANCE")
            Me.columnEXPORTQUNATITY = MyBase.Columns("EXPORTQUNATITY")
            Me.columnIMPORTQUANTITY = MyBase.Columns("IMPORTQUANTITY")
            Me.columnSTOCKNOWBALANCE = MyBase.Columns("STOCKNOWBALANCE")
            Me.columnLIMIT = MyBase.Columns("LIMIT")
            Me.columnUNIT = MyBase.Columns("UNIT")
            Me.columnAMOUNT = MyBase.Columns("AMOUNT")
            Me.columnUSERNAME = MyBase.Columns("USERNAME")
            Me.columnREVIEWERNAME = MyBase.Columns("REVIEWERNAME")
            Me.columnREVIEWDATE = MyBase.Columns("REVIEWDATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnSTOCK = New Global.System.Data.DataColumn("STOCK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTOCK)
            Me.columnORDERNUMBER = New Global.System.Data.DataColumn("ORDERNUMBER", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORDERNUMBER)
            Me.columnORDERDATE = New Global.System.Data.DataColumn("ORDERDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORDERDATE)
            Me.columnORDERTYPE = New Global.System.Data.DataColumn("ORDERTYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORDERTYPE)
            Me.columnINVOICENUMBER = New Global.System.Data.DataColumn("INVOICENUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICENUMBER)
            Me.columnGROUPNAME = New Global.System.Data.DataColumn("GROUPNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGROUPNAME)
            Me.columnCATEGORYNAME = New Global.System.Data.DataColumn("CATEGORYNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORYNAME)
            Me.columnSTOCKPREVIOUSBALANCE = New Global.System.Data.DataColumn("STOCKPREVIOUSBALANCE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTOCKPREVIOUSBALANCE)
            Me.columnEXPORTQUNATITY = New Global.System.Data.DataColumn("EXPORTQUNATITY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPORTQUNATITY)
            Me.columnIMPORTQUANTITY = New Global.System.Data.DataColumn("IMPORTQUANTITY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMPORTQUANTITY)
            Me.columnSTOCKNOWBALANCE = New Global.System.Data.DataColumn("STOCKNOWBALANCE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTOCKNOWBALANCE)
            Me.columnLIMIT = New Global.System.Data.DataColumn("LIMIT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIMIT)
            Me.columnUNIT = New Global.System.Data.DataColumn("UNIT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT)
            Me.columnAMOUNT = New Global.System.Data.DataColumn("AMOUNT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMOUNT)
            Me.columnUSERNAME = New Global.System.Data.DataColumn("USERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERNAME)
            Me.columnREVIEWERNAME = New Global.System.Data.DataColumn("REVIEWERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREVIEWERNAME)
            Me.columnREVIEWDATE = New Global.System.Data.DataColumn("REVIEWDATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREVIEWDATE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCODE}, true))
            Me.columnCODE.AllowDBNull = false
            Me.columnCODE.Unique = true
            Me.columnCODE.MaxLength = 255
            Me.columnSTOCK.MaxLength = 255
            Me.columnORDERTYPE.MaxLength = 255
            Me.columnINVOICENUMBER.MaxLength = 255
            Me.columnGROUPNAME.MaxLength = 255
            Me.columnCATEGORYNAME.MaxLength = 255
            Me.columnUNIT.MaxLength = 255
            Me.columnUSERNAME.MaxLength = 255
            Me.columnREVIEWERNAME.MaxLength = 255
            Me.columnREVIEWDATE.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSTOCKSRow() As STOCKSRow
            Return CType(Me.NewRow,STOCKSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New STOCKSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(STOCKSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.STOCKSRowChangedEvent) Is Nothing) Then
                RaiseEvent STOCKSRowChanged(Me, New STOCKSRowChangeEvent(CType(e.Row,STOCKSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.STOCKSRowChangingEvent) Is Nothing) Then
                RaiseEvent STOCKSRowChanging(Me, New STOCKSRowChangeEvent(CType(e.Row,STOCKSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.STOCKSRowDeletedEvent) Is Nothing) Then
                RaiseEvent STOCKSRowDeleted(Me, New STOCKSRowChangeEvent(CType(e.Row,STOCKSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.STOCKSRowDeletingEvent) Is Nothing) Then
                RaiseEvent STOCKSRowDeleting(Me, New STOCKSRowChangeEvent(CType(e.Row,STOCKSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSTOCKSRow(ByVal row As STOCKSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EgyDataset1 = New EgyDataset1()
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
            attribute2.FixedValue = "STOCKSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
