Option Strict Off
Option Explicit On

Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TELEPHONEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTES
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TELEPHONERow
            Get
                Return CType(Me.Rows(index),TELEPHONERow)
            End Get
        End Property
        
        Public Event TELEPHONERowChanging As TELEPHONERowChangeEventHandler
        
        Public Event TELEPHONERowChanged As TELEPHONERowChangeEventHandler
        
        Public Event TELEPHONERowDeleting As TELEPHONERowChangeEventHandler
        
        Public Event TELEPHONERowDeleted As TELEPHONERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTELEPHONERow(ByVal row As TELEPHONERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTELEPHONERow(ByVal CODE As String, ByVal NAME As String, ByVal TELEPHONENO As String, ByVal ADDRESS As String, ByVal TYPE As String, ByVal NOTES As String) As TELEPHONERow
            Dim rowTELEPHONERow As TELEPHONERow = CType(Me.NewRow,TELEPHONERow)
            Dim columnValuesArray() As Object = New Object() {CODE, NAME, TELEPHONENO, ADDRESS, TYPE, NOTES}
            rowTELEPHONERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTELEPHONERow)
            Return rowTELEPHONERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCODE(ByVal CODE As String) As TELEPHONERow
            Return CType(Me.Rows.Find(New Object() {CODE}),TELEPHONERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TELEPHONEDataTable = CType(MyBase.Clone,TELEPHONEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TELEPHONEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnTELEPHONENO = MyBase.Columns("TELEPHONENO")
            Me.columnADDRESS = MyBase.Columns("ADDRESS")
            Me.columnTYPE = MyBase.Columns("TYPE")
            Me.columnNOTES = MyBase.Columns("NOTES")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnTELEPHONENO = New Global.System.Data.DataColumn("TELEPHONENO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELEPHONENO)
            Me.columnADDRESS = New Global.System.Data.DataColumn("ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS)
            Me.columnTYPE = New Global.System.Data.DataColumn("TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE)
            Me.columnNOTES = New Global.System.Data.DataColumn("NOTES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTES)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCODE}, true))
            Me.columnCODE.AllowDBNull = false
            Me.columnCODE.Unique = true
            Me.columnCODE.MaxLength = 255
            Me.columnNAME.MaxLength = 255
            Me.columnTELEPHONENO.MaxLength = 255
            Me.columnADDRESS.MaxLength = 255
            Me.columnTYPE.MaxLength = 255
            Me.columnNOTES.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTELEPHONERow() As TELEPHONERow
            Return CType(Me.NewRow,TELEPHONERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TELEPHONERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TELEPHONERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TELEPHONERowChangedEvent) Is Nothing) Then
                RaiseEvent TELEPHONERowChanged(Me, New TELEPHONERowChangeEvent(CType(e.Row,TELEPHONERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TELEPHONERowChangingEvent) Is Nothing) Then
                RaiseEvent TELEPHONERowChanging(Me, New TELEPHONERowChangeEvent(CType(e.Row,TELEPHONERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TELEPHONERowDeletedEvent) Is Nothing) Then
                RaiseEvent TELEPHONERowDeleted(Me, New TELEPHONERowChangeEvent(CType(e.Row,TELEPHONERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TELEPHONERowDeletingEvent) Is Nothing) Then
                RaiseEvent TELEPHONERowDeleting(Me, New TELEPHONERowChangeEvent(CType(e.Row,TELEPHONERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTELEPHONERow(ByVal row As TELEPHONERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As EgyDataset1 = New EgyDataset1
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TELEPHONEDataTable"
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
    Partial Public Class USERSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMOHASEBCODE As Global.System.Data.DataColumn
        
        Private columnMOHASEBUSERNAME As Global.System.Data.DataColumn
        
        Private columnMOHASEBPASSWORD As Global.System.Data.DataColumn
        
        Private columnMOHASEBADD As Global.System.Data.DataColumn
        
        Private columnMOHASEBEDIT As Global.System.Data.DataColumn
        
        Private columnMOHASEBDELETE As Global.System.Data.DataColumn
        
        Private columnMOHASEBMENU1 As Global.System.Data.DataColumn
        
        Private columnMOHASEBMENU2 As Global.System.Data.DataColumn
        
        Private columnMOHASEBMENU3 As Global.System.Data.DataColumn
        
        Private columnMOHASEBMENU4 As Global.System.Data.DataColumn
        
        Private columnMOHASEBMENU5 As Global.System.Data.DataColumn
        
        Private columnMOHASEBMENU6 As Global.System.Data.DataColumn
        
        Private columnMOHASEBMENU7 As Global.System.Data.DataColumn
        
        Private columnMOHASEBMENU8 As Global.System.Data.DataColumn
        
        Private columnMOHASEBREVIEWER As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "USERS"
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
        Public ReadOnly Property MOHASEBCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEBCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEBUSERNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEBUSERNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEBPASSWORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEBPASSWORD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEBADDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEBADD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEBEDITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEBEDIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEBDELETEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEBDELETE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEBMENU1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEBMENU1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEBMENU2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEBMENU2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEBMENU3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEBMENU3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEBMENU4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEBMENU4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEBMENU5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEBMENU5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEBMENU6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEBMENU6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEBMENU7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEBMENU7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEBMENU8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEBMENU8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEBREVIEWERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEBREVIEWER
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As USERSRow
            Get
                Return CType(Me.Rows(index),USERSRow)
            End Get
        End Property
        
        Public Event USERSRowChanging As USERSRowChangeEventHandler
        
        Public Event USERSRowChanged As USERSRowChangeEventHandler
        
        Public Event USERSRowDeleting As USERSRowChangeEventHandler
        
        Public Event USERSRowDeleted As USERSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUSERSRow(ByVal row As USERSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUSERSRow( _
                    ByVal MOHASEBCODE As String,  _
                    ByVal MOHASEBUSERNAME As String,  _
                    ByVal MOHASEBPASSWORD As String,  _
                    ByVal MOHASEBADD As Boolean,  _
                    ByVal MOHASEBEDIT As Boolean,  _
                    ByVal MOHASEBDELETE As Boolean,  _
                    ByVal MOHASEBMENU1 As Boolean,  _
                    ByVal MOHASEBMENU2 As Boolean,  _
                    ByVal MOHASEBMENU3 As Boolean,  _
                    ByVal MOHASEBMENU4 As Boolean,  _
                    ByVal MOHASEBMENU5 As Boolean,  _
                    ByVal MOHASEBMENU6 As Boolean,  _
                    ByVal MOHASEBMENU7 As Boolean,  _
                    ByVal MOHASEBMENU8 As Boolean,  _
                    ByVal MOHASEBREVIEWER As Boolean) As USERSRow
            Dim rowUSERSRow As USERSRow = CType(Me.NewRow,USERSRow)
            Dim columnValuesArray() As Object = New Object() {MOHASEBCODE, MOHASEBUSERNAME, MOHASEBPASSWORD, MOHASEBADD, MOHASEBEDIT, MOHASEBDELETE, MOHASEBMENU1, MOHASEBMENU2, MOHASEBMENU3, MOHASEBMENU4, MOHASEBMENU5, MOHASEBMENU6, MOHASEBMENU7, MOHASEBMENU8, MOHASEBREVIEWER}
            rowUSERSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUSERSRow)
            Return rowUSERSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMOHASEBCODE(ByVal MOHASEBCODE As String) As USERSRow
            Return CType(Me.Rows.Find(New Object() {MOHASEBCODE}),USERSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As USERSDataTable = CType(MyBase.Clone,USERSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New USERSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMOHASEBCODE = MyBase.Columns("MOHASEBCODE")
            Me.columnMOHASEBUSERNAME = MyBase.Columns("MOHASEBUSERNAME")
            Me.columnMOHASEBPASSWORD = MyBase.Columns("MOHASEBPASSWORD")
            Me.columnMOHASEBADD = MyBase.Columns("MOHASEBADD")
            Me.columnMOHASEBEDIT = MyBase.Columns("MOHASEBEDIT")
            Me.columnMOHASEBDELETE = MyBase.Columns("MOHASEBDELETE")
            Me.columnMOHASEBMENU1 = MyBase.Columns("MOHASEBMENU1")
            Me.columnMOHASEBMENU2 = MyBase.Columns("MOHASEBMENU2")
            Me.columnMOHASEBMENU3 = MyBase.Columns("MOHASEBMENU3")
            Me.columnMOHASEBMENU4 = MyBase.Columns("MOHASEBMENU4")
            Me.columnMOHASEBMENU5 = MyBase.Columns("MOHASEBMENU5")
            Me.columnMOHASEBMENU6 = MyBase.Columns("MOHASEBMENU6")
            Me.columnMOHASEBMENU7 = MyBase.Columns("MOHASEBMENU7")
            Me.columnMOHASEBMENU8 = MyBase.Columns("MOHASEBMENU8")
            Me.columnMOHASEBREVIEWER = MyBase.Columns("MOHASEBREVIEWER")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMOHASEBCODE = New Global.System.Data.DataColumn("MOHASEBCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEBCODE)
            Me.columnMOHASEBUSERNAME = New Global.System.Data.DataColumn("MOHASEBUSERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEBUSERNAME)
            Me.columnMOHASEBPASSWORD = New Global.System.Data.DataColumn("MOHASEBPASSWORD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEBPASSWORD)
            Me.columnMOHASEBADD = New Global.System.Data.DataColumn("MOHASEBADD", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEBADD)
            Me.columnMOHASEBEDIT = New Global.System.Data.DataColumn("MOHASEBEDIT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEBEDIT)
            Me.columnMOHASEBDELETE = New Global.System.Data.DataColumn("MOHASEBDELETE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEBDELETE)
            Me.columnMOHASEBMENU1 = New Global.System.Data.DataColumn("MOHASEBMENU1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEBMENU1)
            Me.columnMOHASEBMENU2 = New Global.System.Data.DataColumn("MOHASEBMENU2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEBMENU2)
            Me.columnMOHASEBMENU3 = New Global.System.Data.DataColumn("MOHASEBMENU3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEBMENU3)
            Me.columnMOHASEBMENU4 = New Global.System.Data.DataColumn("MOHASEBMENU4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEBMENU4)
            Me.columnMOHASEBMENU5 = New Global.System.Data.DataColumn("MOHASEBMENU5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEBMENU5)
            Me.columnMOHASEBMENU6 = New Global.System.Data.DataColumn("MOHASEBMENU6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEBMENU6)
            Me.columnMOHASEBMENU7 = New Global.System.Data.DataColumn("MOHASEBMENU7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEBMENU7)
            Me.columnMOHASEBMENU8 = New Global.System.Data.DataColumn("MOHASEBMENU8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEBMENU8)
            Me.columnMOHASEBREVIEWER = New Global.System.Data.DataColumn("MOHASEBREVIEWER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEBREVIEWER)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMOHASEBCODE}, true))
            Me.columnMOHASEBCODE.AllowDBNull = false
            Me.columnMOHASEBCODE.Unique = true
            Me.columnMOHASEBCODE.MaxLength = 255
            Me.columnMOHASEBUSERNAME.MaxLength = 255
            Me.columnMOHASEBPASSWORD.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUSERSRow() As USERSRow
            Return CType(Me.NewRow,USERSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New USERSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(USERSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.USERSRowChangedEvent) Is Nothing) Then
                RaiseEvent USERSRowChanged(Me, New USERSRowChangeEvent(CType(e.Row,USERSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.USERSRowChangingEvent) Is Nothing) Then
                RaiseEvent USERSRowChanging(Me, New USERSRowChangeEvent(CType(e.Row,USERSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.USERSRowDeletedEvent) Is Nothing) Then
                RaiseEvent USERSRowDeleted(Me, New USERSRowChangeEvent(CType(e.Row,USERSRow), e.Action))
            End If
        End Sub
    End Class
    
End Class
