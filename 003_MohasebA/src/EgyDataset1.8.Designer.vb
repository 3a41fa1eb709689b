Option Strict Off
Option Explicit On

Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GENERALBALANCEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMOHASEB1 As Global.System.Data.DataColumn
        
        Private columnMOHASEB2 As Global.System.Data.DataColumn
        
        Private columnMOHASEB3 As Global.System.Data.DataColumn
        
        Private columnMOHASEB4 As Global.System.Data.DataColumn
        
        Private columnMOHASEB5 As Global.System.Data.DataColumn
        
        Private columnMOHASEB6 As Global.System.Data.DataColumn
        
        Private columnMOHASEB7 As Global.System.Data.DataColumn
        
        Private columnMOHASEB8 As Global.System.Data.DataColumn
        
        Private columnMOHASEB9 As Global.System.Data.DataColumn
        
        Private columnMOHASEB10 As Global.System.Data.DataColumn
        
        Private columnMOHASEB11 As Global.System.Data.DataColumn
        
        Private columnMOHASEB12 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GENERALBALANCE"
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
        Public ReadOnly Property MOHASEB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB12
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GENERALBALANCERow
            Get
                Return CType(Me.Rows(index),GENERALBALANCERow)
            End Get
        End Property
        
        Public Event GENERALBALANCERowChanging As GENERALBALANCERowChangeEventHandler
        
        Public Event GENERALBALANCERowChanged As GENERALBALANCERowChangeEventHandler
        
        Public Event GENERALBALANCERowDeleting As GENERALBALANCERowChangeEventHandler
        
        Public Event GENERALBALANCERowDeleted As GENERALBALANCERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGENERALBALANCERow(ByVal row As GENERALBALANCERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGENERALBALANCERow( _
                    ByVal MOHASEB2 As Double,  _
                    ByVal MOHASEB3 As Double,  _
                    ByVal MOHASEB4 As Double,  _
                    ByVal MOHASEB5 As Double,  _
                    ByVal MOHASEB6 As Double,  _
                    ByVal MOHASEB7 As Double,  _
                    ByVal MOHASEB8 As Double,  _
                    ByVal MOHASEB9 As Double,  _
                    ByVal MOHASEB10 As Double,  _
                    ByVal MOHASEB11 As Double,  _
                    ByVal MOHASEB12 As Double) As GENERALBALANCERow
            Dim rowGENERALBALANCERow As GENERALBALANCERow = CType(Me.NewRow,GENERALBALANCERow)
            Dim columnValuesArray() As Object = New Object() {Nothing, MOHASEB2, MOHASEB3, MOHASEB4, MOHASEB5, MOHASEB6, MOHASEB7, MOHASEB8, MOHASEB9,  _
                    MOHASEB10, MOHASEB11, MOHASEB12}
            rowGENERALBALANCERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGENERALBALANCERow)
            Return rowGENERALBALANCERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMOHASEB1(ByVal MOHASEB1 As Integer) As GENERALBALANCERow
            Return CType(Me.Rows.Find(New Object() {MOHASEB1}),GENERALBALANCERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GENERALBALANCEDataTable = CType(MyBase.Clone,GENERALBALANCEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GENERALBALANCEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMOHASEB1 = MyBase.Columns("MOHASEB1")
            Me.columnMOHASEB2 = MyBase.Columns("MOHASEB2")
            Me.columnMOHASEB3 = MyBase.Columns("MOHASEB3")
            Me.columnMOHASEB4 = MyBase.Columns("MOHASEB4")
            Me.columnMOHASEB5 = MyBase.Columns("MOHASEB5")
            Me.columnMOHASEB6 = MyBase.Columns("MOHASEB6")
            Me.columnMOHASEB7 = MyBase.Columns("MOHASEB7")
            Me.columnMOHASEB8 = MyBase.Columns("MOHASEB8")
            Me.columnMOHASEB9 = MyBase.Columns("MOHASEB9")
            Me.columnMOHASEB10 = MyBase.Columns("MOHASEB10")
            Me.columnMOHASEB11 = MyBase.Columns("MOHASEB11")
            Me.columnMOHASEB12 = MyBase.Columns("MOHASEB12")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMOHASEB1 = New Global.System.Data.DataColumn("MOHASEB1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB1)
            Me.columnMOHASEB2 = New Global.System.Data.DataColumn("MOHASEB2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB2)
            Me.columnMOHASEB3 = New Global.System.Data.DataColumn("MOHASEB3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB3)
            Me.columnMOHASEB4 = New Global.System.Data.DataColumn("MOHASEB4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB4)
            Me.columnMOHASEB5 = New Global.System.Data.DataColumn("MOHASEB5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB5)
            Me.columnMOHASEB6 = New Global.System.Data.DataColumn("MOHASEB6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB6)
            Me.columnMOHASEB7 = New Global.System.Data.DataColumn("MOHASEB7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB7)
            Me.columnMOHASEB8 = New Global.System.Data.DataColumn("MOHASEB8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB8)
            Me.columnMOHASEB9 = New Global.System.Data.DataColumn("MOHASEB9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB9)
            Me.columnMOHASEB10 = New Global.System.Data.DataColumn("MOHASEB10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB10)
            Me.columnMOHASEB11 = New Global.System.Data.DataColumn("MOHASEB11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB11)
            Me.columnMOHASEB12 = New Global.System.Data.DataColumn("MOHASEB12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB12)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMOHASEB1}, true))
            Me.columnMOHASEB1.AutoIncrement = true
            Me.columnMOHASEB1.AllowDBNull = false
            Me.columnMOHASEB1.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGENERALBALANCERow() As GENERALBALANCERow
            Return CType(Me.NewRow,GENERALBALANCERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GENERALBALANCERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GENERALBALANCERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GENERALBALANCERowChangedEvent) Is Nothing) Then
                RaiseEvent GENERALBALANCERowChanged(Me, New GENERALBALANCERowChangeEvent(CType(e.Row,GENERALBALANCERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GENERALBALANCERowChangingEvent) Is Nothing) Then
                RaiseEvent GENERALBALANCERowChanging(Me, New GENERALBALANCERowChangeEvent(CType(e.Row,GENERALBALANCERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GENERALBALANCERowDeletedEvent) Is Nothing) Then
                RaiseEvent GENERALBALANCERowDeleted(Me, New GENERALBALANCERowChangeEvent(CType(e.Row,GENERALBALANCERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GENERALBALANCERowDeletingEvent) Is Nothing) Then
                RaiseEvent GENERALBALANCERowDeleting(Me, New GENERALBALANCERowChangeEvent(CType(e.Row,GENERALBALANCERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGENERALBALANCERow(ByVal row As GENERALBALANCERow)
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
            attribute2.FixedValue = "GENERALBALANCEDataTable"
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
    Partial Public Class INCOMEMENUDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMOHASEB1 As Global.System.Data.DataColumn
        
        Private columnMOHASEB2 As Global.System.Data.DataColumn
        
        Private columnMOHASEB3 As Global.System.Data.DataColumn
        
        Private columnMOHASEB4 As Global.System.Data.DataColumn
        
        Private columnMOHASEB5 As Global.System.Data.DataColumn
        
        Private columnMOHASEB6 As Global.System.Data.DataColumn
        
        Private columnMOHASEB7 As Global.System.Data.DataColumn
        
        Private columnMOHASEB8 As Global.System.Data.DataColumn
        
        Private columnMOHASEB9 As Global.System.Data.DataColumn
        
        Private columnMOHASEB10 As Global.System.Data.DataColumn
        
        Private columnMOHASEB11 As Global.System.Data.DataColumn
        
        Private columnMOHASEB12 As Global.System.Data.DataColumn
        
        Private columnMOHASEB13 As Global.System.Data.DataColumn
        
        Private columnMOHASEB14 As Global.System.Data.DataColumn
        
        Private columnMOHASEB15 As Global.System.Data.DataColumn
        
        Private columnMOHASEB16 As Global.System.Data.DataColumn
        
        Private columnMOHASEB17 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "INCOMEMENU"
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
        Public ReadOnly Property MOHASEB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOHASEB17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOHASEB17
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As INCOMEMENURow
            Get
                Return CType(Me.Rows(index),INCOMEMENURow)
            End Get
        End Property
        
        Public Event INCOMEMENURowChanging As INCOMEMENURowChangeEventHandler
        
        Public Event INCOMEMENURowChanged As INCOMEMENURowChangeEventHandler
        
        Public Event INCOMEMENURowDeleting As INCOMEMENURowChangeEventHandler
        
        Public Event INCOMEMENURowDeleted As INCOMEMENURowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddINCOMEMENURow(ByVal row As INCOMEMENURow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddINCOMEMENURow( _
                    ByVal MOHASEB2 As Double,  _
                    ByVal MOHASEB3 As Double,  _
                    ByVal MOHASEB4 As Double,  _
                    ByVal MOHASEB5 As Double,  _
                    ByVal MOHASEB6 As Double,  _
                    ByVal MOHASEB7 As Double,  _
                    ByVal MOHASEB8 As Double,  _
                    ByVal MOHASEB9 As Double,  _
                    ByVal MOHASEB10 As Double,  _
                    ByVal MOHASEB11 As Double,  _
                    ByVal MOHASEB12 As Double,  _
                    ByVal MOHASEB13 As Double,  _
                    ByVal MOHASEB14 As Double,  _
                    ByVal MOHASEB15 As Double,  _
                    ByVal MOHASEB16 As Double,  _
                    ByVal MOHASEB17 As Double) As INCOMEMENURow
            Dim rowINCOMEMENURow As INCOMEMENURow = CType(Me.NewRow,INCOMEMENURow)
            Dim columnValuesArray() As Object = New Object() {Nothing, MOHASEB2, MOHASEB3, MOHASEB4, MOHASEB5, MOHASEB6, MOHASEB7, MOHASEB8, MOHASEB9,  _
                    MOHASEB10, MOHASEB11, MOHASEB12, MOHASEB13, MOHASEB14, MOHASEB15, MOHASEB16, MOHASEB17}
            rowINCOMEMENURow.ItemArray = columnValuesArray
            Me.Rows.Add(rowINCOMEMENURow)
            Return rowINCOMEMENURow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMOHASEB1(ByVal MOHASEB1 As Integer) As INCOMEMENURow
            Return CType(Me.Rows.Find(New Object() {MOHASEB1}),INCOMEMENURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As INCOMEMENUDataTable = CType(MyBase.Clone,INCOMEMENUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New INCOMEMENUDataTable()
        End Function
        
    End Class
    
End Class
