Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRANSACTIONVENDERSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRANSACTIONVENDERSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TRANSACTIONVENDERSRowChanged(Me, New TRANSACTIONVENDERSRowChangeEvent(CType(e.Row,TRANSACTIONVENDERSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TRANSACTIONVENDERSRowChanging(Me, New TRANSACTIONVENDERSRowChangeEvent(CType(e.Row,TRANSACTIONVENDERSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TRANSACTIONVENDERSRowDeleted(Me, New TRANSACTIONVENDERSRowChangeEvent(CType(e.Row,TRANSACTIONVENDERSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TRANSACTIONVENDERSRowDeleting(Me, New TRANSACTIONVENDERSRowChangeEvent(CType(e.Row,TRANSACTIONVENDERSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRANSACTIONVENDERSRow(ByVal row As TRANSACTIONVENDERSRow)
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
            attribute2.FixedValue = "TRANSACTIONVENDERSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class STOCKSRow
        Inherits Global.System.Data.DataRow
        
        Private tableSTOCKS As STOCKSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSTOCKS = CType(Me.Table,STOCKSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableSTOCKS.CODEColumn),String)
            End Get
            Set
                Me(Me.tableSTOCKS.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STOCK() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.STOCKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STOCK' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.STOCKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORDERNUMBER() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.ORDERNUMBERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERNUMBER' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.ORDERNUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORDERDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.ORDERDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERDATE' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.ORDERDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORDERTYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.ORDERTYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERTYPE' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.ORDERTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVOICENUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.INVOICENUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICENUMBER' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.INVOICENUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GROUPNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.GROUPNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GROUPNAME' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.GROUPNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORYNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.CATEGORYNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORYNAME' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.CATEGORYNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STOCKPREVIOUSBALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.STOCKPREVIOUSBALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STOCKPREVIOUSBALANCE' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.STOCKPREVIOUSBALANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXPORTQUNATITY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.EXPORTQUNATITYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPORTQUNATITY' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.EXPORTQUNATITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPORTQUANTITY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.IMPORTQUANTITYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMPORTQUANTITY' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.IMPORTQUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STOCKNOWBALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.STOCKNOWBALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STOCKNOWBALANCE' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.STOCKNOWBALANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIMIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.LIMITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LIMIT' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.LIMITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.UNITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNIT' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.UNITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AMOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.AMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMOUNT' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.USERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USERNAME' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.USERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.REVIEWERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWERNAME' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.REVIEWERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKS.REVIEWDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWDATE' in table 'STOCKS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKS.REVIEWDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTOCKNull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.STOCKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTOCKNull()
            Me(Me.tableSTOCKS.STOCKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsORDERNUMBERNull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.ORDERNUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetORDERNUMBERNull()
            Me(Me.tableSTOCKS.ORDERNUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsORDERDATENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.ORDERDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetORDERDATENull()
            Me(Me.tableSTOCKS.ORDERDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsORDERTYPENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.ORDERTYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetORDERTYPENull()
            Me(Me.tableSTOCKS.ORDERTYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINVOICENUMBERNull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.INVOICENUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINVOICENUMBERNull()
            Me(Me.tableSTOCKS.INVOICENUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGROUPNAMENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.GROUPNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGROUPNAMENull()
            Me(Me.tableSTOCKS.GROUPNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCATEGORYNAMENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.CATEGORYNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCATEGORYNAMENull()
            Me(Me.tableSTOCKS.CATEGORYNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTOCKPREVIOUSBALANCENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.STOCKPREVIOUSBALANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTOCKPREVIOUSBALANCENull()
            Me(Me.tableSTOCKS.STOCKPREVIOUSBALANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXPORTQUNATITYNull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.EXPORTQUNATITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXPORTQUNATITYNull()
            Me(Me.tableSTOCKS.EXPORTQUNATITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMPORTQUANTITYNull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.IMPORTQUANTITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMPORTQUANTITYNull()
            Me(Me.tableSTOCKS.IMPORTQUANTITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTOCKNOWBALANCENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.STOCKNOWBALANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTOCKNOWBALANCENull()
            Me(Me.tableSTOCKS.STOCKNOWBALANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIMITNull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.LIMITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIMITNull()
            Me(Me.tableSTOCKS.LIMITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUNITNull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.UNITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUNITNull()
            Me(Me.tableSTOCKS.UNITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAMOUNTNull()
            Me(Me.tableSTOCKS.AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSERNAMENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.USERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSERNAMENull()
            Me(Me.tableSTOCKS.USERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWERNAMENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.REVIEWERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWERNAMENull()
            Me(Me.tableSTOCKS.REVIEWERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWDATENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKS.REVIEWDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWDATENull()
            Me(Me.tableSTOCKS.REVIEWDATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class STOCKSITEMSRow
        Inherits Global.System.Data.DataRow
        
        Private tableSTOCKSITEMS As STOCKSITEMSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSTOCKSITEMS = CType(Me.Table,STOCKSITEMSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableSTOCKSITEMS.CODEColumn),String)
            End Get
            Set
                Me(Me.tableSTOCKSITEMS.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GROUPCODE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKSITEMS.GROUPCODEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GROUPCODE' in table 'STOCKSITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKSITEMS.GROUPCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GROUPNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKSITEMS.GROUPNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GROUPNAME' in table 'STOCKSITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKSITEMS.GROUPNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEMCODE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKSITEMS.ITEMCODEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEMCODE' in table 'STOCKSITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKSITEMS.ITEMCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEMNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKSITEMS.ITEMNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEMNAME' in table 'STOCKSITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKSITEMS.ITEMNAMEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
