Option Strict Off
Option Explicit On

Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CASHIERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPERATIONDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCASHIER.OPERATIONDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPERATIONDATE' in table 'CASHIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCASHIER.OPERATIONDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPERATIONTYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCASHIER.OPERATIONTYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPERATIONTYPE' in table 'CASHIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCASHIER.OPERATIONTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCASHIER.PAYMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENT' in table 'CASHIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCASHIER.PAYMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNTNUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableCASHIER.ACCOUNTNUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNTNUMBER' in table 'CASHIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCASHIER.ACCOUNTNUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLLECTDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCASHIER.COLLECTDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLECTDATE' in table 'CASHIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCASHIER.COLLECTDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCASHIER.BANKNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANKNAME' in table 'CASHIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCASHIER.BANKNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEBIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCASHIER.DEBITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBIT' in table 'CASHIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCASHIER.DEBITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREDIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCASHIER.CREDITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT' in table 'CASHIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCASHIER.CREDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PREVIOUSBALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCASHIER.PREVIOUSBALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PREVIOUSBALANCE' in table 'CASHIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCASHIER.PREVIOUSBALANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOWBALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCASHIER.NOWBALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOWBALANCE' in table 'CASHIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCASHIER.NOWBALANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTES() As String
            Get
                Try 
                    Return CType(Me(Me.tableCASHIER.NOTESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTES' in table 'CASHIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCASHIER.NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCASHIER.USERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USERNAME' in table 'CASHIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCASHIER.USERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCASHIER.REVIEWERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWERNAME' in table 'CASHIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCASHIER.REVIEWERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCASHIER.REVIEWDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWDATE' in table 'CASHIER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCASHIER.REVIEWDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPERATIONDATENull() As Boolean
            Return Me.IsNull(Me.tableCASHIER.OPERATIONDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPERATIONDATENull()
            Me(Me.tableCASHIER.OPERATIONDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPERATIONTYPENull() As Boolean
            Return Me.IsNull(Me.tableCASHIER.OPERATIONTYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPERATIONTYPENull()
            Me(Me.tableCASHIER.OPERATIONTYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAYMENTNull() As Boolean
            Return Me.IsNull(Me.tableCASHIER.PAYMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAYMENTNull()
            Me(Me.tableCASHIER.PAYMENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCOUNTNUMBERNull() As Boolean
            Return Me.IsNull(Me.tableCASHIER.ACCOUNTNUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCOUNTNUMBERNull()
            Me(Me.tableCASHIER.ACCOUNTNUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLLECTDATENull() As Boolean
            Return Me.IsNull(Me.tableCASHIER.COLLECTDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLLECTDATENull()
            Me(Me.tableCASHIER.COLLECTDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANKNAMENull() As Boolean
            Return Me.IsNull(Me.tableCASHIER.BANKNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANKNAMENull()
            Me(Me.tableCASHIER.BANKNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEBITNull() As Boolean
            Return Me.IsNull(Me.tableCASHIER.DEBITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEBITNull()
            Me(Me.tableCASHIER.DEBITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREDITNull() As Boolean
            Return Me.IsNull(Me.tableCASHIER.CREDITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREDITNull()
            Me(Me.tableCASHIER.CREDITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPREVIOUSBALANCENull() As Boolean
            Return Me.IsNull(Me.tableCASHIER.PREVIOUSBALANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPREVIOUSBALANCENull()
            Me(Me.tableCASHIER.PREVIOUSBALANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOWBALANCENull() As Boolean
            Return Me.IsNull(Me.tableCASHIER.NOWBALANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOWBALANCENull()
            Me(Me.tableCASHIER.NOWBALANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTESNull() As Boolean
            Return Me.IsNull(Me.tableCASHIER.NOTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTESNull()
            Me(Me.tableCASHIER.NOTESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSERNAMENull() As Boolean
            Return Me.IsNull(Me.tableCASHIER.USERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSERNAMENull()
            Me(Me.tableCASHIER.USERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWERNAMENull() As Boolean
            Return Me.IsNull(Me.tableCASHIER.REVIEWERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWERNAMENull()
            Me(Me.tableCASHIER.REVIEWERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWDATENull() As Boolean
            Return Me.IsNull(Me.tableCASHIER.REVIEWDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWDATENull()
            Me(Me.tableCASHIER.REVIEWDATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class COMPANYRow
        Inherits Global.System.Data.DataRow
        
        Private tableCOMPANY As COMPANYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCOMPANY = CType(Me.Table,COMPANYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMPANYCODE() As Double
            Get
                Return CType(Me(Me.tableCOMPANY.COMPANYCODEColumn),Double)
            End Get
            Set
                Me(Me.tableCOMPANY.COMPANYCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMPANYNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOMPANY.COMPANYNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPANYNAME' in table 'COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMPANY.COMPANYNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMPANYADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOMPANY.COMPANYADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPANYADDRESS' in table 'COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMPANY.COMPANYADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMPANYPHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOMPANY.COMPANYPHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPANYPHONE' in table 'COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMPANY.COMPANYPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMPANYFAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOMPANY.COMPANYFAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPANYFAX' in table 'COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMPANY.COMPANYFAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMPANYEMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOMPANY.COMPANYEMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPANYEMAIL' in table 'COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMPANY.COMPANYEMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMPANYLOGO() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCOMPANY.COMPANYLOGOColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPANYLOGO' in table 'COMPANY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMPANY.COMPANYLOGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOMPANYNAMENull() As Boolean
            Return Me.IsNull(Me.tableCOMPANY.COMPANYNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOMPANYNAMENull()
            Me(Me.tableCOMPANY.COMPANYNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOMPANYADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableCOMPANY.COMPANYADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOMPANYADDRESSNull()
            Me(Me.tableCOMPANY.COMPANYADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOMPANYPHONENull() As Boolean
            Return Me.IsNull(Me.tableCOMPANY.COMPANYPHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOMPANYPHONENull()
            Me(Me.tableCOMPANY.COMPANYPHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOMPANYFAXNull() As Boolean
            Return Me.IsNull(Me.tableCOMPANY.COMPANYFAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOMPANYFAXNull()
            Me(Me.tableCOMPANY.COMPANYFAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOMPANYEMAILNull() As Boolean
            Return Me.IsNull(Me.tableCOMPANY.COMPANYEMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOMPANYEMAILNull()
            Me(Me.tableCOMPANY.COMPANYEMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOMPANYLOGONull() As Boolean
            Return Me.IsNull(Me.tableCOMPANY.COMPANYLOGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOMPANYLOGONull()
            Me(Me.tableCOMPANY.COMPANYLOGOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CUSTOMERSRow
        Inherits Global.System.Data.DataRow
        
        Private tableCUSTOMERS As CUSTOMERSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCUSTOMERS = CType(Me.Table,CUSTOMERSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableCUSTOMERS.CODEColumn),String)
            End Get
            Set
                Me(Me.tableCUSTOMERS.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTOMERS.CUSTOMERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMERNAME' in table 'CUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTOMERS.CUSTOMERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACTNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTOMERS.CONTACTNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACTNAME' in table 'CUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTOMERS.CONTACTNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACTTITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTOMERS.CONTACTTITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACTTITLE' in table 'CUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTOMERS.CONTACTTITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTOMERS.ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDRESS' in table 'CUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTOMERS.ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTOMERS.PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE' in table 'CUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTOMERS.PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTOMERS.FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAX' in table 'CUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTOMERS.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOBILE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTOMERS.MOBILEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOBILE' in table 'CUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTOMERS.MOBILEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
