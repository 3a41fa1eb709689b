Option Strict Off
Option Explicit On

Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class STOCKSITEMSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKSITEMS.DISCOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT' in table 'STOCKSITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKSITEMS.DISCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AMOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKSITEMS.AMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMOUNT' in table 'STOCKSITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKSITEMS.AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIMIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKSITEMS.LIMITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LIMIT' in table 'STOCKSITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKSITEMS.LIMITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKSITEMS.UNITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNIT' in table 'STOCKSITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKSITEMS.UNITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKSITEMS.USERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USERNAME' in table 'STOCKSITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKSITEMS.USERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKSITEMS.REVIEWERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWERNAME' in table 'STOCKSITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKSITEMS.REVIEWERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTOCKSITEMS.REVIEWDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWDATE' in table 'STOCKSITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTOCKSITEMS.REVIEWDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGROUPCODENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKSITEMS.GROUPCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGROUPCODENull()
            Me(Me.tableSTOCKSITEMS.GROUPCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGROUPNAMENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKSITEMS.GROUPNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGROUPNAMENull()
            Me(Me.tableSTOCKSITEMS.GROUPNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITEMCODENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKSITEMS.ITEMCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITEMCODENull()
            Me(Me.tableSTOCKSITEMS.ITEMCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITEMNAMENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKSITEMS.ITEMNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITEMNAMENull()
            Me(Me.tableSTOCKSITEMS.ITEMNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQUANTITYNull() As Boolean
            Return Me.IsNull(Me.tableSTOCKSITEMS.QUANTITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQUANTITYNull()
            Me(Me.tableSTOCKSITEMS.QUANTITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRICENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKSITEMS.PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRICENull()
            Me(Me.tableSTOCKSITEMS.PRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSTOCKSITEMS.DISCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCOUNTNull()
            Me(Me.tableSTOCKSITEMS.DISCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableSTOCKSITEMS.AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAMOUNTNull()
            Me(Me.tableSTOCKSITEMS.AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIMITNull() As Boolean
            Return Me.IsNull(Me.tableSTOCKSITEMS.LIMITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIMITNull()
            Me(Me.tableSTOCKSITEMS.LIMITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUNITNull() As Boolean
            Return Me.IsNull(Me.tableSTOCKSITEMS.UNITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUNITNull()
            Me(Me.tableSTOCKSITEMS.UNITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSERNAMENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKSITEMS.USERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSERNAMENull()
            Me(Me.tableSTOCKSITEMS.USERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWERNAMENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKSITEMS.REVIEWERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWERNAMENull()
            Me(Me.tableSTOCKSITEMS.REVIEWERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWDATENull() As Boolean
            Return Me.IsNull(Me.tableSTOCKSITEMS.REVIEWDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWDATENull()
            Me(Me.tableSTOCKSITEMS.REVIEWDATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ACCOUNTTREERow
        Inherits Global.System.Data.DataRow
        
        Private tableACCOUNTTREE As ACCOUNTTREEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableACCOUNTTREE = CType(Me.Table,ACCOUNTTREEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableACCOUNTTREE.CODEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODE' in table 'ACCOUNTTREE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCOUNTTREE.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNTNUMBER() As Double
            Get
                Return CType(Me(Me.tableACCOUNTTREE.ACCOUNTNUMBERColumn),Double)
            End Get
            Set
                Me(Me.tableACCOUNTTREE.ACCOUNTNUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNTNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableACCOUNTTREE.ACCOUNTNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNTNAME' in table 'ACCOUNTTREE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCOUNTTREE.ACCOUNTNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GROUPACCOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableACCOUNTTREE.GROUPACCOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GROUPACCOUNT' in table 'ACCOUNTTREE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCOUNTTREE.GROUPACCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARENTACCOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableACCOUNTTREE.PARENTACCOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENTACCOUNT' in table 'ACCOUNTTREE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCOUNTTREE.PARENTACCOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACCOUNTTYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableACCOUNTTREE.ACCOUNTTYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCOUNTTYPE' in table 'ACCOUNTTREE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCOUNTTREE.ACCOUNTTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRSTDEBIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableACCOUNTTREE.FIRSTDEBITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRSTDEBIT' in table 'ACCOUNTTREE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCOUNTTREE.FIRSTDEBITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRSTCREDIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableACCOUNTTREE.FIRSTCREDITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRSTCREDIT' in table 'ACCOUNTTREE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCOUNTTREE.FIRSTCREDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURRENTDEBIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableACCOUNTTREE.CURRENTDEBITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURRENTDEBIT' in table 'ACCOUNTTREE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCOUNTTREE.CURRENTDEBITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURRENTCREDIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableACCOUNTTREE.CURRENTCREDITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURRENTCREDIT' in table 'ACCOUNTTREE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCOUNTTREE.CURRENTCREDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTES() As String
            Get
                Try 
                    Return CType(Me(Me.tableACCOUNTTREE.NOTESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTES' in table 'ACCOUNTTREE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCOUNTTREE.NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableACCOUNTTREE.USERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USERNAME' in table 'ACCOUNTTREE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCOUNTTREE.USERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableACCOUNTTREE.REVIEWERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWERNAME' in table 'ACCOUNTTREE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCOUNTTREE.REVIEWERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableACCOUNTTREE.REVIEWDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWDATE' in table 'ACCOUNTTREE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCOUNTTREE.REVIEWDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODENull() As Boolean
            Return Me.IsNull(Me.tableACCOUNTTREE.CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODENull()
            Me(Me.tableACCOUNTTREE.CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCOUNTNAMENull() As Boolean
            Return Me.IsNull(Me.tableACCOUNTTREE.ACCOUNTNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCOUNTNAMENull()
            Me(Me.tableACCOUNTTREE.ACCOUNTNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGROUPACCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableACCOUNTTREE.GROUPACCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGROUPACCOUNTNull()
            Me(Me.tableACCOUNTTREE.GROUPACCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARENTACCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableACCOUNTTREE.PARENTACCOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARENTACCOUNTNull()
            Me(Me.tableACCOUNTTREE.PARENTACCOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACCOUNTTYPENull() As Boolean
            Return Me.IsNull(Me.tableACCOUNTTREE.ACCOUNTTYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACCOUNTTYPENull()
            Me(Me.tableACCOUNTTREE.ACCOUNTTYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRSTDEBITNull() As Boolean
            Return Me.IsNull(Me.tableACCOUNTTREE.FIRSTDEBITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRSTDEBITNull()
            Me(Me.tableACCOUNTTREE.FIRSTDEBITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRSTCREDITNull() As Boolean
            Return Me.IsNull(Me.tableACCOUNTTREE.FIRSTCREDITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRSTCREDITNull()
            Me(Me.tableACCOUNTTREE.FIRSTCREDITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURRENTDEBITNull() As Boolean
            Return Me.IsNull(Me.tableACCOUNTTREE.CURRENTDEBITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURRENTDEBITNull()
            Me(Me.tableACCOUNTTREE.CURRENTDEBITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURRENTCREDITNull() As Boolean
            Return Me.IsNull(Me.tableACCOUNTTREE.CURRENTCREDITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURRENTCREDITNull()
            Me(Me.tableACCOUNTTREE.CURRENTCREDITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTESNull() As Boolean
            Return Me.IsNull(Me.tableACCOUNTTREE.NOTESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTESNull()
            Me(Me.tableACCOUNTTREE.NOTESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSERNAMENull() As Boolean
            Return Me.IsNull(Me.tableACCOUNTTREE.USERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSERNAMENull()
            Me(Me.tableACCOUNTTREE.USERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWERNAMENull() As Boolean
            Return Me.IsNull(Me.tableACCOUNTTREE.REVIEWERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWERNAMENull()
            Me(Me.tableACCOUNTTREE.REVIEWERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWDATENull() As Boolean
            Return Me.IsNull(Me.tableACCOUNTTREE.REVIEWDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWDATENull()
            Me(Me.tableACCOUNTTREE.REVIEWDATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ASSETSRow
        Inherits Global.System.Data.DataRow
        
        Private tableASSETS As ASSETSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableASSETS = CType(Me.Table,ASSETSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableASSETS.CODEColumn),String)
            End Get
            Set
                Me(Me.tableASSETS.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSETNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSETS.ASSETNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSETNAME' in table 'ASSETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSETS.ASSETNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSETTYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSETS.ASSETTYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSETTYPE' in table 'ASSETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSETS.ASSETTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSETDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableASSETS.ASSETDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ASSETDATE' in table 'ASSETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSETS.ASSETDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AMOUNT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableASSETS.AMOUNTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMOUNT' in table 'ASSETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSETS.AMOUNTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
