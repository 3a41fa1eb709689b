Option Strict Off
Option Explicit On

Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class INCOMEMENUDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            Me.columnMOHASEB13 = MyBase.Columns("MOHASEB13")
            Me.columnMOHASEB14 = MyBase.Columns("MOHASEB14")
            Me.columnMOHASEB15 = MyBase.Columns("MOHASEB15")
            Me.columnMOHASEB16 = MyBase.Columns("MOHASEB16")
            Me.columnMOHASEB17 = MyBase.Columns("MOHASEB17")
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
            Me.columnMOHASEB13 = New Global.System.Data.DataColumn("MOHASEB13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB13)
            Me.columnMOHASEB14 = New Global.System.Data.DataColumn("MOHASEB14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB14)
            Me.columnMOHASEB15 = New Global.System.Data.DataColumn("MOHASEB15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB15)
            Me.columnMOHASEB16 = New Global.System.Data.DataColumn("MOHASEB16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB16)
            Me.columnMOHASEB17 = New Global.System.Data.DataColumn("MOHASEB17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOHASEB17)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMOHASEB1}, true))
            Me.columnMOHASEB1.AutoIncrement = true
            Me.columnMOHASEB1.AllowDBNull = false
            Me.columnMOHASEB1.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewINCOMEMENURow() As INCOMEMENURow
            Return CType(Me.NewRow,INCOMEMENURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New INCOMEMENURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(INCOMEMENURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.INCOMEMENURowChangedEvent) Is Nothing) Then
                RaiseEvent INCOMEMENURowChanged(Me, New INCOMEMENURowChangeEvent(CType(e.Row,INCOMEMENURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.INCOMEMENURowChangingEvent) Is Nothing) Then
                RaiseEvent INCOMEMENURowChanging(Me, New INCOMEMENURowChangeEvent(CType(e.Row,INCOMEMENURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.INCOMEMENURowDeletedEvent) Is Nothing) Then
                RaiseEvent INCOMEMENURowDeleted(Me, New INCOMEMENURowChangeEvent(CType(e.Row,INCOMEMENURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.INCOMEMENURowDeletingEvent) Is Nothing) Then
                RaiseEvent INCOMEMENURowDeleting(Me, New INCOMEMENURowChangeEvent(CType(e.Row,INCOMEMENURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveINCOMEMENURow(ByVal row As INCOMEMENURow)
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
            attribute2.FixedValue = "INCOMEMENUDataTable"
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
    Partial Public Class SALARIESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnOFFICERNAME As Global.System.Data.DataColumn
        
        Private columnSALARYMONTH As Global.System.Data.DataColumn
        
        Private columnBASICSALARY As Global.System.Data.DataColumn
        
        Private columnBONUSPECENT As Global.System.Data.DataColumn
        
        Private columnBONUSAMOUNT As Global.System.Data.DataColumn
        
        Private columnINDUCEMENTPERCENT As Global.System.Data.DataColumn
        
        Private columnINDUCEMENTAMOUNT As Global.System.Data.DataColumn
        
        Private columnEXTRAHOURS As Global.System.Data.DataColumn
        
        Private columnEXTRAAMOUNT As Global.System.Data.DataColumn
        
        Private columnRECOMPENSE As Global.System.Data.DataColumn
        
        Private columnWORKBENEFIT As Global.System.Data.DataColumn
        
        Private columnTRANSPORTBENEFIT As Global.System.Data.DataColumn
        
        Private columnHOUSEBENEFIT As Global.System.Data.DataColumn
        
        Private columnOTHERBENEFIT As Global.System.Data.DataColumn
        
        Private columnCHANGEDSALARY As Global.System.Data.DataColumn
        
        Private columnINSURANCEAMOUNT As Global.System.Data.DataColumn
        
        Private columnWORKTAX As Global.System.Data.DataColumn
        
        Private columnADVANCEDPAYMENT As Global.System.Data.DataColumn
        
        Private columnPUNISHMENTAMOUNT As Global.System.Data.DataColumn
        
        Private columnABSENCEAMOUNT As Global.System.Data.DataColumn
        
        Private columnSALARYDELAYAMOUNT As Global.System.Data.DataColumn
        
        Private columnOTHERDISCOUNT As Global.System.Data.DataColumn
        
        Private columnNETSALARY As Global.System.Data.DataColumn
        
        Private columnUSERNAME As Global.System.Data.DataColumn
        
        Private columnREVIEWERNAME As Global.System.Data.DataColumn
        
        Private columnREVIEWDATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SALARIES"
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
        Public ReadOnly Property SALARYMONTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALARYMONTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BASICSALARYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASICSALARY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BONUSPECENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBONUSPECENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BONUSAMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBONUSAMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INDUCEMENTPERCENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINDUCEMENTPERCENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INDUCEMENTAMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINDUCEMENTAMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRAHOURSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRAHOURS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRAAMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRAAMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECOMPENSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECOMPENSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WORKBENEFITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWORKBENEFIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRANSPORTBENEFITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANSPORTBENEFIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HOUSEBENEFITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHOUSEBENEFIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTHERBENEFITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHERBENEFIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHANGEDSALARYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHANGEDSALARY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INSURANCEAMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSURANCEAMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WORKTAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWORKTAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADVANCEDPAYMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADVANCEDPAYMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUNISHMENTAMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUNISHMENTAMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ABSENCEAMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnABSENCEAMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SALARYDELAYAMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALARYDELAYAMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTHERDISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHERDISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NETSALARYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNETSALARY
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SALARIESRow
            Get
                Return CType(Me.Rows(index),SALARIESRow)
            End Get
        End Property
        
        Public Event SALARIESRowChanging As SALARIESRowChangeEventHandler
        
        Public Event SALARIESRowChanged As SALARIESRowChangeEventHandler
        
        Public Event SALARIESRowDeleting As SALARIESRowChangeEventHandler
        
        Public Event SALARIESRowDeleted As SALARIESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSALARIESRow(ByVal row As SALARIESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSALARIESRow( _
                    ByVal CODE As String,  _
                    ByVal OFFICERNAME As String,  _
                    ByVal SALARYMONTH As String,  _
                    ByVal BASICSALARY As Double,  _
                    ByVal BONUSPECENT As Double,  _
                    ByVal BONUSAMOUNT As Double,  _
                    ByVal INDUCEMENTPERCENT As Double,  _
                    ByVal INDUCEMENTAMOUNT As Double,  _
                    ByVal EXTRAHOURS As Double,  _
                    ByVal EXTRAAMOUNT As Double,  _
                    ByVal RECOMPENSE As Double,  _
                    ByVal WORKBENEFIT As Double,  _
                    ByVal TRANSPORTBENEFIT As Double,  _
                    ByVal HOUSEBENEFIT As Double,  _
                    ByVal OTHERBENEFIT As Double,  _
                    ByVal CHANGEDSALARY As Double,  _
                    ByVal INSURANCEAMOUNT As Double,  _
                    ByVal WORKTAX As Double,  _
                    ByVal ADVANCEDPAYMENT As Double,  _
                    ByVal PUNISHMENTAMOUNT As Double,  _
                    ByVal ABSENCEAMOUNT As Double,  _
                    ByVal SALARYDELAYAMOUNT As Double,  _
                    ByVal OTHERDISCOUNT As Double,  _
                    ByVal NETSALARY As Double,  _
                    ByVal USERNAME As String,  _
                    ByVal REVIEWERNAME As String,  _
                    ByVal REVIEWDATE As String) As SALARIESRow
            Dim rowSALARIESRow As SALARIESRow = CType(Me.NewRow,SALARIESRow)
            Dim columnValuesArray() As Object = New Object() {CODE, OFFICERNAME, SALARYMONTH, BASICSALARY, BONUSPECENT, BONUSAMOUNT, INDUCEMENTPERCENT, INDUCEMENTAMOUNT, EXTRAHOURS, EXTRAAMOUNT, RECOMPENSE, WORKBENEFIT, TRANSPORTBENEFIT, HOUSEBENEFIT, OTHERBENEFIT, CHANGEDSALARY, INSURANCEAMOUNT, WORKTAX, ADVANCEDPAYMENT, PUNISHMENTAMOUNT, ABSENCEAMOUNT, SALARYDELAYAMOUNT, OTHERDISCOUNT, NETSALARY, USERNAME, REVIEWERNAME, REVIEWDATE}
            rowSALARIESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSALARIESRow)
            Return rowSALARIESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCODE(ByVal CODE As String) As SALARIESRow
            Return CType(Me.Rows.Find(New Object() {CODE}),SALARIESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SALARIESDataTable = CType(MyBase.Clone,SALARIESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SALARIESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnOFFICERNAME = MyBase.Columns("OFFICERNAME")
            Me.columnSALARYMONTH = MyBase.Columns("SALARYMONTH")
            Me.columnBASICSALARY = MyBase.Columns("BASICSALARY")
            Me.columnBONUSPECENT = MyBase.Columns("BONUSPECENT")
            Me.columnBONUSAMOUNT = MyBase.Columns("BONUSAMOUNT")
            Me.columnINDUCEMENTPERCENT = MyBase.Columns("INDUCEMENTPERCENT")
            Me.columnINDUCEMENTAMOUNT = MyBase.Columns("INDUCEMENTAMOUNT")
            Me.columnEXTRAHOURS = MyBase.Columns("EXTRAHOURS")
            Me.columnEXTRAAMOUNT = MyBase.Columns("EXTRAAMOUNT")
            Me.columnRECOMPENSE = MyBase.Columns("RECOMPENSE")
            Me.columnWORKBENEFIT = MyBase.Columns("WORKBENEFIT")
            Me.columnTRANSPORTBENEFIT = MyBase.Columns("TRANSPORTBENEFIT")
            Me.columnHOUSEBENEFIT = MyBase.Columns("HOUSEBENEFIT")
            Me.columnOTHERBENEFIT = MyBase.Columns("OTHERBENEFIT")
            Me.columnCHANGEDSALARY = MyBase.Columns("CHANGEDSALARY")
            Me.columnINSURANCEAMOUNT = MyBase.Columns("INSURANCEAMOUNT")
            Me.columnWORKTAX = MyBase.Columns("WORKTAX")
            Me.columnADVANCEDPAYMENT = MyBase.Columns("ADVANCEDPAYMENT")
            Me.columnPUNISHMENTAMOUNT = MyBase.Columns("PUNISHMENTAMOUNT")
            Me.columnABSENCEAMOUNT = MyBase.Columns("ABSENCEAMOUNT")
            Me.columnSALARYDELAYAMOUNT = MyBase.Columns("SALARYDELAYAMOUNT")
            Me.columnOTHERDISCOUNT = MyBase.Columns("OTHERDISCOUNT")
            Me.columnNETSALARY = MyBase.Columns("NETSALARY")
            Me.columnUSERNAME = MyBase.Columns("USERNAME")
            Me.columnREVIEWERNAME = MyBase.Columns("REVIEWERNAME")
            Me.columnREVIEWDATE = MyBase.Columns("REVIEWDATE")
        End Sub
        
    End Class
    
End Class
