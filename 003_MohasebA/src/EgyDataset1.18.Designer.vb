Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class USERSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEBMENU8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSERS.MOHASEBMENU8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEBMENU8' in table 'USERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSERS.MOHASEBMENU8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOHASEBREVIEWER() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUSERS.MOHASEBREVIEWERColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOHASEBREVIEWER' in table 'USERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUSERS.MOHASEBREVIEWERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEBUSERNAMENull() As Boolean
            Return Me.IsNull(Me.tableUSERS.MOHASEBUSERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEBUSERNAMENull()
            Me(Me.tableUSERS.MOHASEBUSERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEBPASSWORDNull() As Boolean
            Return Me.IsNull(Me.tableUSERS.MOHASEBPASSWORDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEBPASSWORDNull()
            Me(Me.tableUSERS.MOHASEBPASSWORDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEBADDNull() As Boolean
            Return Me.IsNull(Me.tableUSERS.MOHASEBADDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEBADDNull()
            Me(Me.tableUSERS.MOHASEBADDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEBEDITNull() As Boolean
            Return Me.IsNull(Me.tableUSERS.MOHASEBEDITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEBEDITNull()
            Me(Me.tableUSERS.MOHASEBEDITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEBDELETENull() As Boolean
            Return Me.IsNull(Me.tableUSERS.MOHASEBDELETEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEBDELETENull()
            Me(Me.tableUSERS.MOHASEBDELETEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEBMENU1Null() As Boolean
            Return Me.IsNull(Me.tableUSERS.MOHASEBMENU1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEBMENU1Null()
            Me(Me.tableUSERS.MOHASEBMENU1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEBMENU2Null() As Boolean
            Return Me.IsNull(Me.tableUSERS.MOHASEBMENU2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEBMENU2Null()
            Me(Me.tableUSERS.MOHASEBMENU2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEBMENU3Null() As Boolean
            Return Me.IsNull(Me.tableUSERS.MOHASEBMENU3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEBMENU3Null()
            Me(Me.tableUSERS.MOHASEBMENU3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEBMENU4Null() As Boolean
            Return Me.IsNull(Me.tableUSERS.MOHASEBMENU4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEBMENU4Null()
            Me(Me.tableUSERS.MOHASEBMENU4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEBMENU5Null() As Boolean
            Return Me.IsNull(Me.tableUSERS.MOHASEBMENU5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEBMENU5Null()
            Me(Me.tableUSERS.MOHASEBMENU5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEBMENU6Null() As Boolean
            Return Me.IsNull(Me.tableUSERS.MOHASEBMENU6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEBMENU6Null()
            Me(Me.tableUSERS.MOHASEBMENU6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEBMENU7Null() As Boolean
            Return Me.IsNull(Me.tableUSERS.MOHASEBMENU7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEBMENU7Null()
            Me(Me.tableUSERS.MOHASEBMENU7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEBMENU8Null() As Boolean
            Return Me.IsNull(Me.tableUSERS.MOHASEBMENU8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEBMENU8Null()
            Me(Me.tableUSERS.MOHASEBMENU8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOHASEBREVIEWERNull() As Boolean
            Return Me.IsNull(Me.tableUSERS.MOHASEBREVIEWERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOHASEBREVIEWERNull()
            Me(Me.tableUSERS.MOHASEBREVIEWERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VENDERSRow
        Inherits Global.System.Data.DataRow
        
        Private tableVENDERS As VENDERSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVENDERS = CType(Me.Table,VENDERSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableVENDERS.CODEColumn),String)
            End Get
            Set
                Me(Me.tableVENDERS.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDERS.VENDERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDERNAME' in table 'VENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDERS.VENDERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACTNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDERS.CONTACTNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACTNAME' in table 'VENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDERS.CONTACTNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACTTITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDERS.CONTACTTITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACTTITLE' in table 'VENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDERS.CONTACTTITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDERS.ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDRESS' in table 'VENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDERS.ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDERS.PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE' in table 'VENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDERS.PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDERS.FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAX' in table 'VENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDERS.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOBILE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDERS.MOBILEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOBILE' in table 'VENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDERS.MOBILEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDERS.EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMAIL' in table 'VENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDERS.EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDARNOWBALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVENDERS.VENDARNOWBALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDARNOWBALANCE' in table 'VENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDERS.VENDARNOWBALANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVENDERNAMENull() As Boolean
            Return Me.IsNull(Me.tableVENDERS.VENDERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVENDERNAMENull()
            Me(Me.tableVENDERS.VENDERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACTNAMENull() As Boolean
            Return Me.IsNull(Me.tableVENDERS.CONTACTNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACTNAMENull()
            Me(Me.tableVENDERS.CONTACTNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONTACTTITLENull() As Boolean
            Return Me.IsNull(Me.tableVENDERS.CONTACTTITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONTACTTITLENull()
            Me(Me.tableVENDERS.CONTACTTITLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDRESSNull() As Boolean
            Return Me.IsNull(Me.tableVENDERS.ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDRESSNull()
            Me(Me.tableVENDERS.ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONENull() As Boolean
            Return Me.IsNull(Me.tableVENDERS.PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONENull()
            Me(Me.tableVENDERS.PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tableVENDERS.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            Me(Me.tableVENDERS.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOBILENull() As Boolean
            Return Me.IsNull(Me.tableVENDERS.MOBILEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOBILENull()
            Me(Me.tableVENDERS.MOBILEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMAILNull() As Boolean
            Return Me.IsNull(Me.tableVENDERS.EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMAILNull()
            Me(Me.tableVENDERS.EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVENDARNOWBALANCENull() As Boolean
            Return Me.IsNull(Me.tableVENDERS.VENDARNOWBALANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVENDARNOWBALANCENull()
            Me(Me.tableVENDERS.VENDARNOWBALANCEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRANSACTIONCUSTOMERSRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRANSACTIONCUSTOMERS As TRANSACTIONCUSTOMERSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRANSACTIONCUSTOMERS = CType(Me.Table,TRANSACTIONCUSTOMERSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableTRANSACTIONCUSTOMERS.CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRANSACTIONCUSTOMERS.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONCUSTOMERS.CUSTOMERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMERNAME' in table 'TRANSACTIONCUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONCUSTOMERS.CUSTOMERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOCNUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONCUSTOMERS.DOCNUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOCNUMBER' in table 'TRANSACTIONCUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONCUSTOMERS.DOCNUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOCDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONCUSTOMERS.DOCDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOCDATE' in table 'TRANSACTIONCUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONCUSTOMERS.DOCDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOCTYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONCUSTOMERS.DOCTYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOCTYPE' in table 'TRANSACTIONCUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONCUSTOMERS.DOCTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEBIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONCUSTOMERS.DEBITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBIT' in table 'TRANSACTIONCUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONCUSTOMERS.DEBITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREDIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONCUSTOMERS.CREDITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT' in table 'TRANSACTIONCUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONCUSTOMERS.CREDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYMENTBY() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONCUSTOMERS.PAYMENTBYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENTBY' in table 'TRANSACTIONCUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONCUSTOMERS.PAYMENTBYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONCUSTOMERS.BANKNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANKNAME' in table 'TRANSACTIONCUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONCUSTOMERS.BANKNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLLECTDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONCUSTOMERS.COLLECTDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLECTDATE' in table 'TRANSACTIONCUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONCUSTOMERS.COLLECTDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMERPREVIOUSBALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONCUSTOMERS.CUSTOMERPREVIOUSBALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMERPREVIOUSBALANCE' in table 'TRANSACTIONCUSTOMERS' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONCUSTOMERS.CUSTOMERPREVIOUSBALANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOMERNOWBALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONCUSTOMERS.CUSTOMERNOWBALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMERNOWBALANCE' in table 'TRANSACTIONCUSTOMERS' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONCUSTOMERS.CUSTOMERNOWBALANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONCUSTOMERS.USERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USERNAME' in table 'TRANSACTIONCUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONCUSTOMERS.USERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONCUSTOMERS.REVIEWERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWERNAME' in table 'TRANSACTIONCUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONCUSTOMERS.REVIEWERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONCUSTOMERS.REVIEWDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWDATE' in table 'TRANSACTIONCUSTOMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONCUSTOMERS.REVIEWDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTOMERNAMENull() As Boolean
            Return Me.IsNull(Me.tableTRANSACTIONCUSTOMERS.CUSTOMERNAMEColumn)
        End Function
        
    End Class
    
End Class
