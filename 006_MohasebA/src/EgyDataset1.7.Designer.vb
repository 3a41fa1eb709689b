Option Strict Off
Option Explicit On

Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EMPLOYEESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOFFICERCODE = New Global.System.Data.DataColumn("OFFICERCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERCODE)
            Me.columnOFFICERNAME = New Global.System.Data.DataColumn("OFFICERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERNAME)
            Me.columnOFFICERNATION = New Global.System.Data.DataColumn("OFFICERNATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERNATION)
            Me.columnOFFICERBIRTH = New Global.System.Data.DataColumn("OFFICERBIRTH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERBIRTH)
            Me.columnOFFICERSOCIAL = New Global.System.Data.DataColumn("OFFICERSOCIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERSOCIAL)
            Me.columnOFFICERADDRESS = New Global.System.Data.DataColumn("OFFICERADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERADDRESS)
            Me.columnOFFICERPHONE = New Global.System.Data.DataColumn("OFFICERPHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERPHONE)
            Me.columnOFFICERCRTIFICATE = New Global.System.Data.DataColumn("OFFICERCRTIFICATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERCRTIFICATE)
            Me.columnOFFICERDEPARTMENT = New Global.System.Data.DataColumn("OFFICERDEPARTMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERDEPARTMENT)
            Me.columnOFFICERWORKBEGIN = New Global.System.Data.DataColumn("OFFICERWORKBEGIN", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERWORKBEGIN)
            Me.columnOFFICERWORKFINISH = New Global.System.Data.DataColumn("OFFICERWORKFINISH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERWORKFINISH)
            Me.columnOFFICERPOSITION = New Global.System.Data.DataColumn("OFFICERPOSITION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERPOSITION)
            Me.columnOFFICERINSURANCE = New Global.System.Data.DataColumn("OFFICERINSURANCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERINSURANCE)
            Me.columnOFFICERWAR = New Global.System.Data.DataColumn("OFFICERWAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERWAR)
            Me.columnOFFICERHPREVIOUS = New Global.System.Data.DataColumn("OFFICERHPREVIOUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERHPREVIOUS)
            Me.columnOFFICERHYEAR = New Global.System.Data.DataColumn("OFFICERHYEAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERHYEAR)
            Me.columnOFFICERHTOTAL = New Global.System.Data.DataColumn("OFFICERHTOTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERHTOTAL)
            Me.columnOFFICERHABSENCE = New Global.System.Data.DataColumn("OFFICERHABSENCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERHABSENCE)
            Me.columnOFFICERHDISCOUNT = New Global.System.Data.DataColumn("OFFICERHDISCOUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERHDISCOUNT)
            Me.columnOFFICERHWITHOUTSALARY = New Global.System.Data.DataColumn("OFFICERHWITHOUTSALARY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERHWITHOUTSALARY)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOFFICERCODE}, true))
            Me.columnOFFICERCODE.AllowDBNull = false
            Me.columnOFFICERCODE.Unique = true
            Me.columnOFFICERCODE.MaxLength = 255
            Me.columnOFFICERNAME.MaxLength = 255
            Me.columnOFFICERNATION.MaxLength = 255
            Me.columnOFFICERSOCIAL.MaxLength = 255
            Me.columnOFFICERADDRESS.MaxLength = 255
            Me.columnOFFICERPHONE.MaxLength = 255
            Me.columnOFFICERCRTIFICATE.MaxLength = 255
            Me.columnOFFICERDEPARTMENT.MaxLength = 255
            Me.columnOFFICERPOSITION.MaxLength = 255
            Me.columnOFFICERINSURANCE.MaxLength = 255
            Me.columnOFFICERWAR.MaxLength = 255
            Me.columnOFFICERHPREVIOUS.MaxLength = 255
            Me.columnOFFICERHYEAR.MaxLength = 255
            Me.columnOFFICERHTOTAL.MaxLength = 255
            Me.columnOFFICERHABSENCE.MaxLength = 255
            Me.columnOFFICERHDISCOUNT.MaxLength = 255
            Me.columnOFFICERHWITHOUTSALARY.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEMPLOYEESRow() As EMPLOYEESRow
            Return CType(Me.NewRow,EMPLOYEESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EMPLOYEESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EMPLOYEESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EMPLOYEESRowChangedEvent) Is Nothing) Then
                RaiseEvent EMPLOYEESRowChanged(Me, New EMPLOYEESRowChangeEvent(CType(e.Row,EMPLOYEESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EMPLOYEESRowChangingEvent) Is Nothing) Then
                RaiseEvent EMPLOYEESRowChanging(Me, New EMPLOYEESRowChangeEvent(CType(e.Row,EMPLOYEESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EMPLOYEESRowDeletedEvent) Is Nothing) Then
                RaiseEvent EMPLOYEESRowDeleted(Me, New EMPLOYEESRowChangeEvent(CType(e.Row,EMPLOYEESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EMPLOYEESRowDeletingEvent) Is Nothing) Then
                RaiseEvent EMPLOYEESRowDeleting(Me, New EMPLOYEESRowChangeEvent(CType(e.Row,EMPLOYEESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEMPLOYEESRow(ByVal row As EMPLOYEESRow)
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
            attribute2.FixedValue = "EMPLOYEESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EXTRAWORKDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnOFFICERNAME As Global.System.Data.DataColumn
        
        Private columnOFFICERMONTH As Global.System.Data.DataColumn
        
        Private columnOFFICERTIMEIN As Global.System.Data.DataColumn
        
        Private columnOFFICERTIMEOUT As Global.System.Data.DataColumn
        
        Private columnWORKHOURS As Global.System.Data.DataColumn
        
        Private columnEXTRAHOURS As Global.System.Data.DataColumn
        
        Private columnUSERNAME As Global.System.Data.DataColumn
        
        Private columnREVIEWERNAME As Global.System.Data.DataColumn
        
        Private columnREVIEWDATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EXTRAWORK"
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
        Public ReadOnly Property OFFICERNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERMONTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERMONTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERTIMEINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERTIMEIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERTIMEOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERTIMEOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WORKHOURSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWORKHOURS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRAHOURSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRAHOURS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EXTRAWORKRow
            Get
                Return  CType(Me.Rows(index),EXTRAWORKRow)
            End Get
        End Property
        
        Public Event EXTRAWORKRowChanging As EXTRAWORKRowChangeEventHandler
        
        Public Event EXTRAWORKRowChanged As EXTRAWORKRowChangeEventHandler
        
        Public Event EXTRAWORKRowDeleting As EXTRAWORKRowChangeEventHandler
        
        Public Event EXTRAWORKRowDeleted As EXTRAWORKRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEXTRAWORKRow(ByVal row As EXTRAWORKRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEXTRAWORKRow(ByVal CODE As String, ByVal OFFICERNAME As String, ByVal OFFICERMONTH As String, ByVal OFFICERTIMEIN As Date, ByVal OFFICERTIMEOUT As Date, ByVal WORKHOURS As Double, ByVal EXTRAHOURS As Double, ByVal USERNAME As String, ByVal REVIEWERNAME As String, ByVal REVIEWDATE As String) As EXTRAWORKRow
            Dim rowEXTRAWORKRow As EXTRAWORKRow = CType(Me.NewRow,EXTRAWORKRow)
            Dim columnValuesArray() As Object = New Object() {CODE, OFFICERNAME, OFFICERMONTH, OFFICERTIMEIN, OFFICERTIMEOUT, WORKHOURS, EXTRAHOURS, USERNAME, REVIEWERNAME, REVIEWDATE}
            rowEXTRAWORKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEXTRAWORKRow)
            Return rowEXTRAWORKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCODE(ByVal CODE As String) As EXTRAWORKRow
            Return CType(Me.Rows.Find(New Object() {CODE}),EXTRAWORKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EXTRAWORKDataTable = CType(MyBase.Clone,EXTRAWORKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EXTRAWORKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnOFFICERNAME = MyBase.Columns("OFFICERNAME")
            Me.columnOFFICERMONTH = MyBase.Columns("OFFICERMONTH")
            Me.columnOFFICERTIMEIN = MyBase.Columns("OFFICERTIMEIN")
            Me.columnOFFICERTIMEOUT = MyBase.Columns("OFFICERTIMEOUT")
            Me.columnWORKHOURS = MyBase.Columns("WORKHOURS")
            Me.columnEXTRAHOURS = MyBase.Columns("EXTRAHOURS")
            Me.columnUSERNAME = MyBase.Columns("USERNAME")
            Me.columnREVIEWERNAME = MyBase.Columns("REVIEWERNAME")
            Me.columnREVIEWDATE = MyBase.Columns("REVIEWDATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnOFFICERNAME = New Global.System.Data.DataColumn("OFFICERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERNAME)
            Me.columnOFFICERMONTH = New Global.System.Data.DataColumn("OFFICERMONTH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERMONTH)
            Me.columnOFFICERTIMEIN = New Global.System.Data.DataColumn("OFFICERTIMEIN", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERTIMEIN)
            Me.columnOFFICERTIMEOUT = New Global.System.Data.DataColumn("OFFICERTIMEOUT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICERTIMEOUT)
            Me.columnWORKHOURS = New Global.System.Data.DataColumn("WORKHOURS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWORKHOURS)
            Me.columnEXTRAHOURS = New Global.System.Data.DataColumn("EXTRAHOURS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRAHOURS)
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
            Me.columnOFFICERNAME.MaxLength = 255
            Me.columnOFFICERMONTH.MaxLength = 255
            Me.columnUSERNAME.MaxLength = 255
            Me.columnREVIEWERNAME.MaxLength = 255
            Me.columnREVIEWDATE.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEXTRAWORKRow() As EXTRAWORKRow
            Return CType(Me.NewRow,EXTRAWORKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EXTRAWORKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EXTRAWORKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EXTRAWORKRowChangedEvent) Is Nothing) Then
                RaiseEvent EXTRAWORKRowChanged(Me, New EXTRAWORKRowChangeEvent(CType(e.Row,EXTRAWORKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EXTRAWORKRowChangingEvent) Is Nothing) Then
                RaiseEvent EXTRAWORKRowChanging(Me, New EXTRAWORKRowChangeEvent(CType(e.Row,EXTRAWORKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EXTRAWORKRowDeletedEvent) Is Nothing) Then
                RaiseEvent EXTRAWORKRowDeleted(Me, New EXTRAWORKRowChangeEvent(CType(e.Row,EXTRAWORKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EXTRAWORKRowDeletingEvent) Is Nothing) Then
                RaiseEvent EXTRAWORKRowDeleting(Me, New EXTRAWORKRowChangeEvent(CType(e.Row,EXTRAWORKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEXTRAWORKRow(ByVal row As EXTRAWORKRow)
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
            attribute2.FixedValue = "EXTRAWORKDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
