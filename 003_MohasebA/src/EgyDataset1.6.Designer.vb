Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CUSTOMERSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event CUSTOMERSRowChanging As CUSTOMERSRowChangeEventHandler
        
        Public Event CUSTOMERSRowChanged As CUSTOMERSRowChangeEventHandler
        
        Public Event CUSTOMERSRowDeleting As CUSTOMERSRowChangeEventHandler
        
        Public Event CUSTOMERSRowDeleted As CUSTOMERSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCUSTOMERSRow(ByVal row As CUSTOMERSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCUSTOMERSRow( _
                    ByVal CODE As String,  _
                    ByVal CUSTOMERNAME As String,  _
                    ByVal CONTACTNAME As String,  _
                    ByVal CONTACTTITLE As String,  _
                    ByVal ADDRESS As String,  _
                    ByVal PHONE As String,  _
                    ByVal FAX As String,  _
                    ByVal MOBILE As String,  _
                    ByVal EMAIL As String,  _
                    ByVal CUSTOMERNOWBALANCE As Double) As CUSTOMERSRow
            Dim rowCUSTOMERSRow As CUSTOMERSRow = CType(Me.NewRow,CUSTOMERSRow)
            Dim columnValuesArray() As Object = New Object() {CODE, CUSTOMERNAME, CONTACTNAME, CONTACTTITLE, ADDRESS, PHONE, FAX, MOBILE, EMAIL, CUSTOMERNOWBALANCE}
            rowCUSTOMERSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCUSTOMERSRow)
            Return rowCUSTOMERSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCODE(ByVal CODE As String) As CUSTOMERSRow
            Return CType(Me.Rows.Find(New Object() {CODE}),CUSTOMERSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CUSTOMERSDataTable = CType(MyBase.Clone,CUSTOMERSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CUSTOMERSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnCUSTOMERNAME = MyBase.Columns("CUSTOMERNAME")
            Me.columnCONTACTNAME = MyBase.Columns("CONTACTNAME")
            Me.columnCONTACTTITLE = MyBase.Columns("CONTACTTITLE")
            Me.columnADDRESS = MyBase.Columns("ADDRESS")
            Me.columnPHONE = MyBase.Columns("PHONE")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnMOBILE = MyBase.Columns("MOBILE")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnCUSTOMERNOWBALANCE = MyBase.Columns("CUSTOMERNOWBALANCE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnCUSTOMERNAME = New Global.System.Data.DataColumn("CUSTOMERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMERNAME)
            Me.columnCONTACTNAME = New Global.System.Data.DataColumn("CONTACTNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACTNAME)
            Me.columnCONTACTTITLE = New Global.System.Data.DataColumn("CONTACTTITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACTTITLE)
            Me.columnADDRESS = New Global.System.Data.DataColumn("ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS)
            Me.columnPHONE = New Global.System.Data.DataColumn("PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnMOBILE = New Global.System.Data.DataColumn("MOBILE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOBILE)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL)
            Me.columnCUSTOMERNOWBALANCE = New Global.System.Data.DataColumn("CUSTOMERNOWBALANCE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMERNOWBALANCE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCODE}, true))
            Me.columnCODE.AllowDBNull = false
            Me.columnCODE.Unique = true
            Me.columnCODE.MaxLength = 255
            Me.columnCUSTOMERNAME.MaxLength = 255
            Me.columnCONTACTNAME.MaxLength = 255
            Me.columnCONTACTTITLE.MaxLength = 255
            Me.columnADDRESS.MaxLength = 255
            Me.columnPHONE.MaxLength = 255
            Me.columnFAX.MaxLength = 255
            Me.columnMOBILE.MaxLength = 255
            Me.columnEMAIL.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCUSTOMERSRow() As CUSTOMERSRow
            Return CType(Me.NewRow,CUSTOMERSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CUSTOMERSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CUSTOMERSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CUSTOMERSRowChanged(Me, New CUSTOMERSRowChangeEvent(CType(e.Row,CUSTOMERSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CUSTOMERSRowChanging(Me, New CUSTOMERSRowChangeEvent(CType(e.Row,CUSTOMERSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CUSTOMERSRowDeleted(Me, New CUSTOMERSRowChangeEvent(CType(e.Row,CUSTOMERSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CUSTOMERSRowDeleting(Me, New CUSTOMERSRowChangeEvent(CType(e.Row,CUSTOMERSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCUSTOMERSRow(ByVal row As CUSTOMERSRow)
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
            attribute2.FixedValue = "CUSTOMERSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EMPLOYEESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnOFFICERCODE As Global.System.Data.DataColumn
        
        Private columnOFFICERNAME As Global.System.Data.DataColumn
        
        Private columnOFFICERNATION As Global.System.Data.DataColumn
        
        Private columnOFFICERBIRTH As Global.System.Data.DataColumn
        
        Private columnOFFICERSOCIAL As Global.System.Data.DataColumn
        
        Private columnOFFICERADDRESS As Global.System.Data.DataColumn
        
        Private columnOFFICERPHONE As Global.System.Data.DataColumn
        
        Private columnOFFICERCRTIFICATE As Global.System.Data.DataColumn
        
        Private columnOFFICERDEPARTMENT As Global.System.Data.DataColumn
        
        Private columnOFFICERWORKBEGIN As Global.System.Data.DataColumn
        
        Private columnOFFICERWORKFINISH As Global.System.Data.DataColumn
        
        Private columnOFFICERPOSITION As Global.System.Data.DataColumn
        
        Private columnOFFICERINSURANCE As Global.System.Data.DataColumn
        
        Private columnOFFICERWAR As Global.System.Data.DataColumn
        
        Private columnOFFICERHPREVIOUS As Global.System.Data.DataColumn
        
        Private columnOFFICERHYEAR As Global.System.Data.DataColumn
        
        Private columnOFFICERHTOTAL As Global.System.Data.DataColumn
        
        Private columnOFFICERHABSENCE As Global.System.Data.DataColumn
        
        Private columnOFFICERHDISCOUNT As Global.System.Data.DataColumn
        
        Private columnOFFICERHWITHOUTSALARY As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EMPLOYEES"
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
        Public ReadOnly Property OFFICERCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERNATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERNATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERBIRTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERBIRTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERSOCIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERSOCIAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERPHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERPHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERCRTIFICATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERCRTIFICATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERDEPARTMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERDEPARTMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERWORKBEGINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERWORKBEGIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERWORKFINISHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERWORKFINISH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERPOSITIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERPOSITION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERINSURANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERINSURANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERWARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERWAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERHPREVIOUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERHPREVIOUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERHYEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERHYEAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERHTOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERHTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERHABSENCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERHABSENCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERHDISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERHDISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICERHWITHOUTSALARYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICERHWITHOUTSALARY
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EMPLOYEESRow
            Get
                Return CType(Me.Rows(index),EMPLOYEESRow)
            End Get
        End Property
        
        Public Event EMPLOYEESRowChanging As EMPLOYEESRowChangeEventHandler
        
        Public Event EMPLOYEESRowChanged As EMPLOYEESRowChangeEventHandler
        
        Public Event EMPLOYEESRowDeleting As EMPLOYEESRowChangeEventHandler
        
        Public Event EMPLOYEESRowDeleted As EMPLOYEESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEMPLOYEESRow(ByVal row As EMPLOYEESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEMPLOYEESRow( _
                    ByVal OFFICERCODE As String,  _
                    ByVal OFFICERNAME As String,  _
                    ByVal OFFICERNATION As String,  _
                    ByVal OFFICERBIRTH As Date,  _
                    ByVal OFFICERSOCIAL As String,  _
                    ByVal OFFICERADDRESS As String,  _
                    ByVal OFFICERPHONE As String,  _
                    ByVal OFFICERCRTIFICATE As String,  _
                    ByVal OFFICERDEPARTMENT As String,  _
                    ByVal OFFICERWORKBEGIN As Date,  _
                    ByVal OFFICERWORKFINISH As Date,  _
                    ByVal OFFICERPOSITION As String,  _
                    ByVal OFFICERINSURANCE As String,  _
                    ByVal OFFICERWAR As String,  _
                    ByVal OFFICERHPREVIOUS As String,  _
                    ByVal OFFICERHYEAR As String,  _
                    ByVal OFFICERHTOTAL As String,  _
                    ByVal OFFICERHABSENCE As String,  _
                    ByVal OFFICERHDISCOUNT As String,  _
                    ByVal OFFICERHWITHOUTSALARY As String) As EMPLOYEESRow
            Dim rowEMPLOYEESRow As EMPLOYEESRow = CType(Me.NewRow,EMPLOYEESRow)
            Dim columnValuesArray() As Object = New Object() {OFFICERCODE, OFFICERNAME, OFFICERNATION, OFFICERBIRTH, OFFICERSOCIAL, OFFICERADDRESS, OFFICERPHONE, OFFICERCRTIFICATE, OFFICERDEPARTMENT, OFFICERWORKBEGIN, OFFICERWORKFINISH, OFFICERPOSITION, OFFICERINSURANCE, OFFICERWAR, OFFICERHPREVIOUS, OFFICERHYEAR, OFFICERHTOTAL, OFFICERHABSENCE, OFFICERHDISCOUNT, OFFICERHWITHOUTSALARY}
            rowEMPLOYEESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEMPLOYEESRow)
            Return rowEMPLOYEESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByOFFICERCODE(ByVal OFFICERCODE As String) As EMPLOYEESRow
            Return CType(Me.Rows.Find(New Object() {OFFICERCODE}),EMPLOYEESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EMPLOYEESDataTable = CType(MyBase.Clone,EMPLOYEESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EMPLOYEESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOFFICERCODE = MyBase.Columns("OFFICERCODE")
            Me.columnOFFICERNAME = MyBase.Columns("OFFICERNAME")
            Me.columnOFFICERNATION = MyBase.Columns("OFFICERNATION")
            Me.columnOFFICERBIRTH = MyBase.Columns("OFFICERBIRTH")
            Me.columnOFFICERSOCIAL = MyBase.Columns("OFFICERSOCIAL")
            Me.columnOFFICERADDRESS = MyBase.Columns("OFFICERADDRESS")
            Me.columnOFFICERPHONE = MyBase.Columns("OFFICERPHONE")
            Me.columnOFFICERCRTIFICATE = MyBase.Columns("OFFICERCRTIFICATE")
            Me.columnOFFICERDEPARTMENT = MyBase.Columns("OFFICERDEPARTMENT")
            Me.columnOFFICERWORKBEGIN = MyBase.Columns("OFFICERWORKBEGIN")
            Me.columnOFFICERWORKFINISH = MyBase.Columns("OFFICERWORKFINISH")
            Me.columnOFFICERPOSITION = MyBase.Columns("OFFICERPOSITION")
            Me.columnOFFICERINSURANCE = MyBase.Columns("OFFICERINSURANCE")
            Me.columnOFFICERWAR = MyBase.Columns("OFFICERWAR")
            Me.columnOFFICERHPREVIOUS = MyBase.Columns("OFFICERHPREVIOUS")
            Me.columnOFFICERHYEAR = MyBase.Columns("OFFICERHYEAR")
            Me.columnOFFICERHTOTAL = MyBase.Columns("OFFICERHTOTAL")
            Me.columnOFFICERHABSENCE = MyBase.Columns("OFFICERHABSENCE")
            Me.columnOFFICERHDISCOUNT = MyBase.Columns("OFFICERHDISCOUNT")
            Me.columnOFFICERHWITHOUTSALARY = MyBase.Columns("OFFICERHWITHOUTSALARY")
        End Sub
        
    End Class
    
End Class
