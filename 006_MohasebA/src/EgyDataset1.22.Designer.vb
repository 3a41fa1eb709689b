Option Strict Off
Option Explicit On

Partial Public Class EgyDataset1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRANSACTIONCUSTOMERSRow
        Inherits Global.System.Data.DataRow
        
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMERPREVIOUSBALANCE' in table 'TRANSACTIONCUSTOMERS' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMERNOWBALANCE' in table 'TRANSACTIONCUSTOMERS' is DBNull.", e)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMERNAMENull()
            Me(Me.tableTRANSACTIONCUSTOMERS.CUSTOMERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOCNUMBERNull() As Boolean
            Return Me.IsNull(Me.tableTRANSACTIONCUSTOMERS.DOCNUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOCNUMBERNull()
            Me(Me.tableTRANSACTIONCUSTOMERS.DOCNUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOCDATENull() As Boolean
            Return Me.IsNull(Me.tableTRANSACTIONCUSTOMERS.DOCDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOCDATENull()
            Me(Me.tableTRANSACTIONCUSTOMERS.DOCDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOCTYPENull() As Boolean
            Return Me.IsNull(Me.tableTRANSACTIONCUSTOMERS.DOCTYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOCTYPENull()
            Me(Me.tableTRANSACTIONCUSTOMERS.DOCTYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEBITNull() As Boolean
            Return Me.IsNull(Me.tableTRANSACTIONCUSTOMERS.DEBITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEBITNull()
            Me(Me.tableTRANSACTIONCUSTOMERS.DEBITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREDITNull() As Boolean
            Return Me.IsNull(Me.tableTRANSACTIONCUSTOMERS.CREDITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREDITNull()
            Me(Me.tableTRANSACTIONCUSTOMERS.CREDITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAYMENTBYNull() As Boolean
            Return Me.IsNull(Me.tableTRANSACTIONCUSTOMERS.PAYMENTBYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAYMENTBYNull()
            Me(Me.tableTRANSACTIONCUSTOMERS.PAYMENTBYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANKNAMENull() As Boolean
            Return Me.IsNull(Me.tableTRANSACTIONCUSTOMERS.BANKNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANKNAMENull()
            Me(Me.tableTRANSACTIONCUSTOMERS.BANKNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLLECTDATENull() As Boolean
            Return Me.IsNull(Me.tableTRANSACTIONCUSTOMERS.COLLECTDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLLECTDATENull()
            Me(Me.tableTRANSACTIONCUSTOMERS.COLLECTDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTOMERPREVIOUSBALANCENull() As Boolean
            Return Me.IsNull(Me.tableTRANSACTIONCUSTOMERS.CUSTOMERPREVIOUSBALANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMERPREVIOUSBALANCENull()
            Me(Me.tableTRANSACTIONCUSTOMERS.CUSTOMERPREVIOUSBALANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCUSTOMERNOWBALANCENull() As Boolean
            Return Me.IsNull(Me.tableTRANSACTIONCUSTOMERS.CUSTOMERNOWBALANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCUSTOMERNOWBALANCENull()
            Me(Me.tableTRANSACTIONCUSTOMERS.CUSTOMERNOWBALANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSERNAMENull() As Boolean
            Return Me.IsNull(Me.tableTRANSACTIONCUSTOMERS.USERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSERNAMENull()
            Me(Me.tableTRANSACTIONCUSTOMERS.USERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWERNAMENull() As Boolean
            Return Me.IsNull(Me.tableTRANSACTIONCUSTOMERS.REVIEWERNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWERNAMENull()
            Me(Me.tableTRANSACTIONCUSTOMERS.REVIEWERNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREVIEWDATENull() As Boolean
            Return Me.IsNull(Me.tableTRANSACTIONCUSTOMERS.REVIEWDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREVIEWDATENull()
            Me(Me.tableTRANSACTIONCUSTOMERS.REVIEWDATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRANSACTIONVENDERSRow
        Inherits Global.System.Data.DataRow
        
        Private tableTRANSACTIONVENDERS As TRANSACTIONVENDERSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRANSACTIONVENDERS = CType(Me.Table,TRANSACTIONVENDERSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableTRANSACTIONVENDERS.CODEColumn),String)
            End Get
            Set
                Me(Me.tableTRANSACTIONVENDERS.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONVENDERS.VENDERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDERNAME' in table 'TRANSACTIONVENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONVENDERS.VENDERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOCNUMBER() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONVENDERS.DOCNUMBERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOCNUMBER' in table 'TRANSACTIONVENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONVENDERS.DOCNUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOCDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONVENDERS.DOCDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOCDATE' in table 'TRANSACTIONVENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONVENDERS.DOCDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOCTYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONVENDERS.DOCTYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOCTYPE' in table 'TRANSACTIONVENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONVENDERS.DOCTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEBIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONVENDERS.DEBITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBIT' in table 'TRANSACTIONVENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONVENDERS.DEBITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREDIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONVENDERS.CREDITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT' in table 'TRANSACTIONVENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONVENDERS.CREDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYMENTBY() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONVENDERS.PAYMENTBYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYMENTBY' in table 'TRANSACTIONVENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONVENDERS.PAYMENTBYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONVENDERS.BANKNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANKNAME' in table 'TRANSACTIONVENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONVENDERS.BANKNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLLECTDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONVENDERS.COLLECTDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLECTDATE' in table 'TRANSACTIONVENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONVENDERS.COLLECTDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDERPREVIOUSBALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONVENDERS.VENDERPREVIOUSBALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDERPREVIOUSBALANCE' in table 'TRANSACTIONVENDERS' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONVENDERS.VENDERPREVIOUSBALANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDERNOWBALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONVENDERS.VENDERNOWBALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDERNOWBALANCE' in table 'TRANSACTIONVENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONVENDERS.VENDERNOWBALANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONVENDERS.USERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USERNAME' in table 'TRANSACTIONVENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONVENDERS.USERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REVIEWERNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRANSACTIONVENDERS.REVIEWERNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVIEWERNAME' in table 'TRANSACTIONVENDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRANSACTIONVENDERS.REVIEWERNAMEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
